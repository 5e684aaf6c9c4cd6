' Main window of the program. Three menu items act as the language choice; their message texts
' show ToolStripMenuItem1 is English, mnuEsp is Spanish and ToolStripMenuItem2 is Portuguese. Each
' handler tests their Checked flags in turn to choose captions, prompts and label texts. Before
' exiting, by closing the window or through the exit menu, the handlers write a decimal separator
' through Form2.SetLocaleInfo and then ask the user to confirm. Other menus open a fresh Form2
' window or fill in and show Form5.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the Filtro property reads or writes this field in the code here.
    ''' </summary>
    Private sFiltro As String

    Public Property Filtro() As String
        Get
            Return sFiltro
        End Get
        Set(ByVal Value As String)
            sFiltro = Value
        End Set

    End Property


    ''' <summary>
    ''' Maps "0" to False and any other text, the empty string included, to True; for example, "1"
    ''' and "yes" both give True. The handler returns False if the comparison raises an error.
    ''' </summary>
    Private Function TrueFalse(ByRef Valor As String) As Boolean
        On Error GoTo Handler
        If Valor = "0" Then
            TrueFalse = False
        ElseIf Valor = "1" Then
            TrueFalse = True
        Else
            TrueFalse = True
        End If
        Exit Function
Handler:
        TrueFalse = False
    End Function

    ''' <summary>
    ''' Writes the separator again after the form has closed, chosen the same way as in FormClosing:
    ''' English gives ".", Spanish and Portuguese give ",". If no language item is checked, nothing
    ''' is written.
    ''' </summary>
    Private Sub MDIForm1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim Buffer As String
        Dim RetVal As Integer

        ' English is tested first, so if more than one item were checked, the period would win.
        If ToolStripMenuItem1.Checked = True Then
            Buffer = "."
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf ToolStripMenuItem2.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf mnuEsp.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        End If


    End Sub

    Private Sub MDIForm1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Starts from the incoming Cancel value, so a close already cancelled elsewhere stays
        ' cancelled; only a No answer sets it here.
        Dim eventArgs_Cancel As Boolean = eventArgs.Cancel
        Dim Buffer As String
        Dim RetVal As Integer
        Dim Msg As System.Object

        ' The separator is written before the question is asked, so it takes effect even when the
        ' user answers No and the form stays open.
        If ToolStripMenuItem1.Checked = True Then
            Buffer = "."
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf ToolStripMenuItem2.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf mnuEsp.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        End If

        If ToolStripMenuItem1.Checked = True Then
            Msg = "¿Do you wish EXIT of C.C.T...?"
        ElseIf (mnuEsp.Checked = True) Then
            Msg = "¿Desea abandonar C.C.T...?"
        ElseIf (ToolStripMenuItem2.Checked = True) Then
            Msg = "Vai embora do C.C.T...?"
        End If
        ' Form2's caption serves as the dialog title, so this also uses the default Form2
        ' instance.
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Form2.Text) = MsgBoxResult.No Then
            eventArgs_Cancel = True
        End If
        eventArgs.Cancel = eventArgs_Cancel
    End Sub

    Private Sub MDIForm1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Cascade arranges any MDI children already open; BoundsSpecified.Location then moves the
        ' window to the screen's top-left corner and leaves its size unchanged.
        LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
        Me.SetBounds(0, 0, 0, 0, BoundsSpecified.Location)
        ' Spanish is the starting language, so every later handler takes the mnuEsp branch until
        ' another item is checked.
        mnuEsp.Checked = True
        ' Shows the default Form2 instance, the same one whose SetLocaleInfo, constants and Text
        ' the other handlers use.
        Form2.Show()
    End Sub
    Private Sub mnuSalir2_Click(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSalir2.Click
        Dim Buffer As String
        Dim RetVal As Integer
        ' Stays 0 when no language item is checked; 0 is not MsgBoxResult.Yes, so the program
        ' keeps running.
        Dim lMsgBox As Short

        If ToolStripMenuItem1.Checked = True Then
            Buffer = "."
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf ToolStripMenuItem2.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        ElseIf mnuEsp.Checked = True Then
            Buffer = ","
            RetVal = Form2.SetLocaleInfo(Form2.LOCALE_USER_DEFAULT, Form2.LOCALE_SDECIMAL, Buffer)
        End If

        If ToolStripMenuItem1.Checked = True Then
            lMsgBox = MsgBox("Do you want to exit..", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit")
        ElseIf (mnuEsp.Checked = True) Then
            lMsgBox = MsgBox("Desea encerrar el programa?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Salída")
        ElseIf (ToolStripMenuItem2.Checked = True) Then
            lMsgBox = MsgBox("Tem certeza que deseja encerrar o programa?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Saída")
        End If
        ' End stops the program at once rather than closing the form, so the FormClosing prompt is
        ' not shown a second time.
        If lMsgBox = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub mnuEmCom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEmCom.Click
        ' Each click creates a new, independent Form2 window instead of reusing the default
        ' instance, so several can be open at the same time.
        Dim objNew As Form2
        objNew = New Form2
        ' From here on, any runtime error is skipped and the next line runs, so a failed placement
        ' or caption still leaves the window shown.
        On Error Resume Next
        objNew.Show()
        objNew.BringToFront()
        objNew.WindowState = FormWindowState.Normal
        ' Places the new window 40 pixels right of and 30 pixels below this form's corner; with
        ' the form at 0,0 after Load, that is 40,30.
        objNew.Left = Me.Left + 40
        objNew.Top = Me.Top + 30
        If ToolStripMenuItem1.Checked = True Then
            objNew.Text = "  Common Emitter, Feedback for Current"
        ElseIf mnuEsp.Checked = True Then
            objNew.Text = "  Emisor Común Realimentado por Corriente"
        ElseIf ToolStripMenuItem2.Checked = True Then
            objNew.Text = "  Emissor Común Realimentado na Corrente"
        End If
    End Sub

    Private Sub PotenciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PotenciaToolStripMenuItem.Click
        ' Fills the shared default Form5 instance on every click, so its text follows the language
        ' checked at that moment; Chr(10) breaks each label into lines.
        If ToolStripMenuItem1.Checked = True Then
            Form5.Text = "Power Amplifier Class B"
            Form5.Label1.Text = "Power Amplifier Class B " & Chr(10) & "Power: 168 Watts R.M.S. (480 Watts p.p.)" & Chr(10) & "Load : 1 Ohms, (8 baffles 8 ohms  )" & Chr(10) & " Gain = 103 db"
            Form5.Label2.Text = "Zin = 2 Megohms" & Chr(10) & "Vin: 200 milivolts (r.m.s.) - Vout: 21 V (r.m.s.)" & Chr(10) & " Power Suplies 60 Vc - 10 Amper"
            ' English has no assembly notes, so Label3 is emptied to clear any Spanish or
            ' Portuguese text left from an earlier click.
            Form5.Label3.Text = ""
        ElseIf mnuEsp.Checked = True Then
            Form5.Text = "Poténcia en Clase B"
            Form5.Label1.Text = "Amplificador de Potencia en Clase B - Caracteristicas principales: " & Chr(10) & "Potencia: 168 Watts Eficaces (480 Watts p.p.)" & Chr(10) & "Carga máxima: 1 Ohms, (8 cajas acusticas de 8 ohms c/u, conectadas en paralelo.)" & Chr(10) & " Ganancia = 103 decibeles"
            Form5.Label2.Text = "Impedancia de entrada = 2 Megohms" & Chr(10) & "Señal de entrada: 200 milivolts Eficaces (r.m.s.) - Señal de salida: 21 volts Eficaces (r.m.s.)" & Chr(10) & " Fuente de alimentación; 60 volts CC - 10 Amper" & Chr(10) & "Detalles y consideraciones en el armado del circuito; Click aqui..."
            Form5.Label3.Text = "Los Transistores 2N3055 deben llevar disipador de aluminio con aletas refrigerantes" & Chr(10) & "En los transistores Tip31 y Tip32 se colocan disipadores de aluminio de 5 mm de grosor" & Chr(10) & "Al transistor AC188 se le debe agregar un disipador de 3cm x 3cmm, 5 mm de espesor" & Chr(10) & "Todos ellos deben estar conectados a negativo del circuito y aislados electricamente de sus capsulas " & Chr(10) & "Puesta en funcionamiento: Click aqui..."
        ElseIf ToolStripMenuItem2.Checked = True Then
            Form5.Text = "Poténcia em Classe B"
            Form5.Label1.Text = "Amplificador de Potencia em Classe B - Características principais: " & Chr(10) & "Potencia: 168 Watts Eficazes (480 Watts p.p.)" & Chr(10) & "Carga máxima: 1 Ohms, (8 caixas acústicas de 8 ohms c/u, conectadas en paralelo.)" & Chr(10) & " Ganância = 103 decibéis"
            Form5.Label2.Text = "Impedância de entrada = 2 Meg ohms" & Chr(10) & "Sinal de entrada: 200 mili volts Eficazes (r.m.s.) - Sinal de saída: 21 volts Eficazes (r.m.s.)" & Chr(10) & " Fonte de alimentação; 60 volts CC - 10 Amper" & Chr(10) & "Detalhes e considerações no armado do circuito; Click aqui..."
            Form5.Label3.Text = "Os Transistores 2N3055 devem levar dissipador de alumínio com abas refrigerantes" & Chr(10) & "Nos transistores Tip31 y Tip32  colocam se dissipadores de alumínio de 5 mm de grosso" & Chr(10) & "No transistor AC188 deve se agregar um dissipador de 3cm x 3cmm, 5 mm de grossura" & Chr(10) & "Todos eles devem estar conectados ao negativo do circuito e isolados eletricamente de seus capsulas " & Chr(10) & "Para o funcionamento: Click aqui..."
        End If
        ' If no language item is checked, Form5 is shown with whatever text it already had.
        Form5.Show()
    End Sub
End Class
