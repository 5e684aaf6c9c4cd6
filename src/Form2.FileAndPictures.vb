' Form2's circuit file (open, save, clear), its own events, and the Image and Picture handlers
' that choose the layout.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
	'como el formulario se abre en modo ShowModal (modal),
	'el codigo que lo llama, qxue esta en la accion Click() del menu,
	'no se continuara procesando hasta que este formulario se cierre
	'Esto significa que, si el usuario quiere Cancelar la operación, 
	'podemos saberlo consultando el valor de esta función
	Public Property OperCancelo() As Boolean
		Get
			' Backed by fOperCancelo. Abrir sets it True when opening fails, and so does
			' CDL_AbrirDatos. CDL_AbrirDatos also clears it before each try, and Form2_Activated
			' clears it on every activation.
			OperCancelo = fOperCancelo
		End Get
		Set(ByVal Value As Boolean)
			fOperCancelo = Value
		End Set
	End Property
	'las siguientes son funciones de Acceso
	Public ReadOnly Property MiFiltro() As String
		Get
			'la usamos para setear la propiedad Filter del control Dialogo
            If fCastIng = True Then
                ' English mode offers only *.CEC and the other mode only *.RPC, so a dialog using
                ' this filter lists only the current language's extension. The line format Abrir
                ' and Guardar use is the same either way.
                MiFiltro = "Common Emitter Feedback Current (*.CEC)|*.CEC"
            Else
                MiFiltro = "Emisor Común Realimentado por Corriente (*.RPC)|*.RPC"
            End If
		End Get
	End Property
	''' <summary>
	''' Set False after a successful Abrir or Guardar and by Form2_Activated. Salida reads it to
	''' decide whether a named file needs the save prompt.
	''' </summary>
	Public Property modificado() As Boolean
		Get
			modificado = fModificado
		End Get
		Set(ByVal Value As Boolean)
			fModificado = Value
		End Set
	End Property
	''' <summary>
	''' Path used by both Abrir and Guardar. Form2_Activated resets it to empty on every activation,
	''' which makes Salida treat the circuit as never saved.
	''' </summary>
	Public Property NombreArchivo() As String
		Get
			NombreArchivo = sNombreArchivo
		End Get
		Set(ByVal Value As String)
			sNombreArchivo = value
		End Set
	End Property

	Public Sub Abrir()
        ' Any error, such as a missing file or fewer lines than are read below, jumps to L0, which
        ' closes the file and sets OperCancelo for the caller, with no message. Controls filled
        ' before the error keep their new text, and modificado keeps its previous value.
        On Error GoTo L0
        Dim j As Short
        ' FreeFile gives an unused file number, kept in j so that both the normal path and L0
        ' close the same file.
        j = FreeFile()
        FileOpen(j, NombreArchivo, OpenMode.Input)
        Dim linea As String
        ' Lines are read in the order Datos writes them, one control per line, so a new field must
        ' go at the same position in both methods.
        linea = LineInput(j)
        Text1.Text = linea
        linea = LineInput(j)
        Text2.Text = linea
        linea = LineInput(j)
        Text3.Text = linea
        linea = LineInput(j)
        Text4.Text = linea
        linea = LineInput(j)
        Voltaje.Text = linea
        linea = LineInput(j)
        Text5.Text = linea
        linea = LineInput(j)
        Text6.Text = linea
        linea = LineInput(j)
        Text7.Text = linea
        linea = LineInput(j)
        Text8.Text = linea
        linea = LineInput(j)
        Text9.Text = linea
        linea = LineInput(j)
        Text10.Text = linea
        linea = LineInput(j)
        Text11.Text = linea
        linea = LineInput(j)
        Text12.Text = linea
        linea = LineInput(j)
        Text13.Text = linea
        linea = LineInput(j)
        Text14.Text = linea
        linea = LineInput(j)
        Text15.Text = linea
        linea = LineInput(j)
        Text16.Text = linea
        linea = LineInput(j)
        Text17.Text = linea
        linea = LineInput(j)
        Text18.Text = linea
        linea = LineInput(j)
        Text19.Text = linea
        linea = LineInput(j)
        Text21.Text = linea
        linea = LineInput(j)
        ' From here each result control is made visible as it is filled, so a loaded circuit shows
        ' its stored results.
        res.Visible = True
        res.Text = linea
        linea = LineInput(j)
        statu25.Visible = True
        statu25.Text = linea
        linea = LineInput(j)
        statu22.Visible = True
        statu22.Text = linea

        linea = LineInput(j)
        VRes.Visible = True
        VRes.Text = linea
        linea = LineInput(j)
        ER.Visible = True
        ER.Text = linea
        linea = LineInput(j)
        Label24.Visible = True
        Label24.Text = linea
        linea = LineInput(j)
        statu32.Text = linea
        statu33.Visible = True
        linea = LineInput(j)
        statu33.Text = linea
        statu61.Visible = True
        linea = LineInput(j)
        statu61.Text = linea
        statu62.Visible = True
        linea = LineInput(j)
        statu62.Text = linea
        Text20.Visible = True
        linea = LineInput(j)
        Label24.Visible = True
        Label24.Text = linea
        statu32.Visible = True
        ' This test uses Text20 as the file gives it.
        linea = LineInput(j)
        Text20.Text = linea
        ' Datos writes Text20 twice in a row. When it was empty, both lines are empty and the read
        ' stops after the first. When it held a value, the first line is non-empty and the Else
        ' branch reads the second as well.
        If Text20.Text = "" Then
            If fCastIng = True Then
                SSPanel1.Text = "Archive Circuit : Common Emitter"
            Else
                SSPanel1.Text = "Circuito de Archivo : Emisor Común"
            End If
            ' The empty case hides image2 and Text21, the same pair that picture11_Click shows.
            image2.Visible = False
            Text21.Visible = False
        Else
            If fCastIng = True Then SSPanel1.Text = "Archive Circuit : Emmiter polarized" Else SSPanel1.Text = "Circuito de Archivo : Polarizado por Emisor "
            ' Text20 is written twice, and the second line overwrites the first, so this branch
            ' takes one more line from the file than the other branch.
            linea = LineInput(j)
            Text20.Text = linea
            image2.Visible = True
        End If

        FileClose(j)
        ' Cleared only after every line was read, so a failed load leaves modificado as it was.
        modificado = False
        Exit Sub
L0:
        FileClose(j)
        OperCancelo = True
    End Sub

	''' <summary>
	''' Datos is built before the file is opened because OpenMode.Output empties an existing file
	''' when it opens it. Datos already ends in vbCrLf and PrintLine adds another line break, so the
	''' file ends with an empty line. A caller that has built Datos already hands it in as d.
	''' </summary>
	Public Sub Guardar(Optional ByVal d As String = Nothing)
        ' On failure the message from Err is shown and modificado keeps its value, so Salida still
        ' treats the circuit as unsaved.
        On Error GoTo L0
        Dim linea As String
        Dim j As Short
        linea = NombreArchivo
        j = FreeFile()
        ' Only Nothing triggers the rebuild, so a Datos result that failed and came back as
        ' Nothing is built again here.
        If d Is Nothing Then d = Datos
        FileOpen(j, linea, OpenMode.Output)
        PrintLine(j, d)
        FileClose(j)
        modificado = False
        Exit Sub
L0:
        FileClose(j)
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub
	''' <summary>
	''' Builds the file text as one control value per line, each ending in vbCrLf, in the order
	''' Abrir reads them. Text20 goes out twice so that Abrir's one-or-two-line read of it stays
	''' aligned. On an error the handler falls through to End Function and the result is Nothing.
	''' </summary>
	Public Function Datos() As String
        On Error GoTo L0
        Dim l As String
        l = ""
        l = l & Text1.Text & vbCrLf
        l = l & Text2.Text & vbCrLf
        l = l & Text3.Text & vbCrLf
        l = l & Text4.Text & vbCrLf
        l = l & Voltaje.Text & vbCrLf
        l = l & Text5.Text & vbCrLf
        l = l & Text6.Text & vbCrLf
        l = l & Text7.Text & vbCrLf
        l = l & Text8.Text & vbCrLf
        l = l & Text9.Text & vbCrLf
        l = l & Text10.Text & vbCrLf
        l = l & Text11.Text & vbCrLf
        l = l & Text12.Text & vbCrLf
        l = l & Text13.Text & vbCrLf
        l = l & Text14.Text & vbCrLf
        l = l & Text15.Text & vbCrLf
        l = l & Text16.Text & vbCrLf
        l = l & Text17.Text & vbCrLf
        l = l & Text18.Text & vbCrLf
        l = l & Text19.Text & vbCrLf
        l = l & Text21.Text & vbCrLf
        l = l & res.Text & vbCrLf
        l = l & statu25.Text & vbCrLf
        l = l & statu22.Text & vbCrLf
        l = l & VRes.Text & vbCrLf
        l = l & ER.Text & vbCrLf
        l = l & Label24.Text & vbCrLf
        l = l & statu32.Text & vbCrLf
        l = l & statu33.Text & vbCrLf
        l = l & statu61.Text & vbCrLf
        l = l & statu62.Text & vbCrLf
        ' Label24 is written a second time because Abrir fills Label24 from two separate lines.
        l = l & Label24.Text & vbCrLf
        l = l & Text20.Text & vbCrLf
        l = l & Text20.Text & vbCrLf
        l = l & statu30.Text & vbCrLf

        Return l
L0:
    End Function
	Public Sub CDL_GuardarDatos()
        On Error GoTo L0
        ' Returns at once with no effect; in Salida the writing is done by the Guardar call that
        ' follows it.
        Exit Sub
L0:
    End Sub
    Public Sub CDL_AbrirDatos()
        On Error GoTo L0
        ' Cleared first so that a True seen by the caller comes from this attempt only. Abrir sets
        ' it on its own failures without raising.
        OperCancelo = False
        Abrir()
        Exit Sub
' Reached only for errors that Abrir's handler lets out, and in that case the form is closed as
' well.
L0:
        OperCancelo = True
        Close()
    End Sub
    Private Sub Salida()
        ' Preg puts the defaults back on Yes, so the circuit is read before it asks.
        Dim d As String = Datos()
        ' With no file name the prompt is always shown. With a name it is shown only when
        ' modificado is True, so a clean named file leaves with nothing asked.
        If NombreArchivo = "" Then
            If Preg() Then
                CDL_GuardarDatos()
                ' Writes d, the text read before Preg reset the controls, so the file keeps the
                ' user's values rather than the defaults.
                Guardar(d)
            Else
                Exit Sub
            End If

        Else
            If modificado = True Then
                If Preg() Then
                    Guardar(d)
                Else
                    Exit Sub
                End If

            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows a Yes/No prompt in the current language and returns True for Yes. Yes also refills the
    ''' circuit fields with fixed default values and empties others. ARREPENTIDO records False for
    ''' Yes and True for No, for other code to read.
    ''' </summary>
    Private Function Preg() As Boolean
        Dim l As String
        Dim rta As Short
        Dim Si As Boolean
        If fCastIng = True Then
            ' l starts as Nothing, and + with a string gives just that string.
            l = l + "does you want clean ...?"

        Else
            If portu = True Then
                l = "Deseja limpar os datos do circuito...?"

            Else
                l = l + "¿Desea limpiar datos del circuito?  "
            End If
        End If

        ' MsgBox returns a MsgBoxResult that is stored in a Short, and the Select compares it back
        ' against the MsgBoxResult values.
        rta = MsgBox(l, MsgBoxStyle.Information Or MsgBoxStyle.YesNo, Me.Text)
        Select Case rta

            Case MsgBoxResult.No
                Si = False
                ARREPENTIDO = True


            Case MsgBoxResult.Yes
                ARREPENTIDO = False
                Si = True
                Text1.Enabled = True
                Text1.Focus()
                Text2.Text = "80"
                Text3.Text = "75"
                Text4.Text = "2.5"
                Voltaje.Text = ""
                Text8.Text = "1"
                Text15.Text = ""
                Text9.Text = "10"
                Text10.Text = "10"
                Text11.Text = "5"
                Text12.Text = "20"
                Text16.Text = ""
                Text13.Text = "1"
                Text14.Text = "0.07"
                Text5.Text = "25"
                Text6.Text = "100"
                Text7.Text = "0,6"
                Text21.Text = ""
                Text17.Text = ""
                Text18.Text = ""
                Text19.Text = ""
                Text15.Text = ""


        End Select
        ' Si keeps its default False for any answer other than Yes.
        Return Si

    End Function
	''' <summary>
	''' Runs each time the form becomes active. It closes Form21, sets labels for the language pair
	''' in fCastIng and portu, and resets the file state to no name, unmodified and not cancelled.
	''' Because of that reset, returning to this form after opening a file clears NombreArchivo.
	''' </summary>
	Private Sub Form2_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		Form21.Close()
		If portu = True And fCastIng = False Then
			Label25.Text = "O Formato decimal é Virgula"
			Label29.Text = "Desenho de Circuitos com Transistores"
			Label28.Text = "Amplificador Classe A, realimentado em corrente, polarizado na Base"
			Label27.Text = "Os desenhos feitos pelo  programa CCT foram provados em mais de mil circuitos práticos realizados por técnicos, alunos de nível médio  e superior, obtiveram-se precisão nos parâmetros pedidos ao programa  e os obtidos nos circuitos feitos ." & Chr(10) & "Os critérios  e fórmulas matemáticas estão a disposição do usuário deste programa..."
			Label6.Text = " Parâmetro do Transistor"
			Label11.Text = " Parâmetro do Circuito"
			status1.Text = " Comece com Click aqui...."
		End If
		If fCastIng = False And portu = False Then
			Label29.Text = "Diseño de Circuitos con Transistores"
			Label28.Text = "Amplificador Clase A, realimentado por corriente, polarizado por Base"
			Label27.Text = "Los diseños realizados por el programa CCT fueron probados en mas de mil circuitos prácticos realizados por técnicos, alumnos secundarios y de nivel universitarios, obteniendose exactitud en los parámetros pedidos al programa  y los obtenidos en el circuito realizado." & Chr(10) & "Los criterios usados y fórmulas matemáticas están a dispocición del usuario del programa..."
            Label25.Text = "Formato decimal es Coma"


            status1.Text = " Para comenzar: " & Chr(10) & " CLICK Delta QIc..." & Chr(10) & _
            "Doble Click del Mouse da Ayuda"

        End If

        status1.Visible = True
		ARREPENTIDO = False
		OperCancelo = False
		NombreArchivo = ""
		modificado = False
		' The English texts are set last. When both flags are True, none of the three blocks runs
		' and the labels keep what they had.
		If fCastIng = True And portu = False Then
			Label22.Text = "Bottons"
			Label6.Text = "Transistor Parameters"
			Label11.Text = "Circuit Parameters"
			status1.Text = " Beginning with CLICK here...."
		End If

	End Sub
	''' <summary>
	''' Same reset as at the end of Form2_Activated, putting the file state back to a fresh, unsaved
	''' circuit.
	''' </summary>
	Private Sub Form_Initialize_Renamed()
		ARREPENTIDO = False
		OperCancelo = False
		NombreArchivo = ""
		modificado = False
	End Sub
	Private Sub Form2_AutoSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged

	End Sub
    Private Sub Form2_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Starting from the incoming Cancel keeps an earlier cancellation in place when the user
        ' answers Yes; only No sets it.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim mens As Object
        ' When both fCastIng and portu are True, no branch assigns mens.
        If fCastIng = True And portu = False Then
            mens = "¿Do you wish EXIT of circuit..?"


        ElseIf fCastIng = False And portu = False Then
            mens = "¿Desea abandonar el circuito...?"

        ElseIf portu = True And fCastIng = False Then
            mens = "¿Deseja abandonar o circuito...?"

        End If

        If MsgBox(mens, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.No Then Cancel = True
        eventArgs.Cancel = Cancel

    End Sub
	''' <summary>
	''' Maximizes the form and labels it by language, then sets fCastIng and portu both False.
	''' Handlers that run afterwards see both flags False until other code sets them.
	''' </summary>
	Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Form1.CheckBox2.Checked = True
		' Calls the Enter handler directly with a new EventArgs, as if Text1 had received focus.
		Text1_Enter(Text1, New System.EventArgs())

		Label26.Visible = True
		Label22.Text = "Botones Inactivos..."
		MDIForm1.mnuSalir2.Text = "Salir sin Salvar.."
		MDIForm1.PotenciaToolStripMenuItem.Text = "Poténcia en Clase B"
		Form5.Text = "Amplificador de Poténcia Clase B"
		If fCastIng = False And portu = False Then
			Label26.Text = "Arte y Diseño:" & Chr(10) & "Julio Ramos Vega" & Chr(10) & "Gracias por tu fuerza creadora"
			Label11.Text = "Parámetros del Circuito"
			Label6.Text = "Parámetros del transistor"
			status1.Text = " Para comenzar: " & Chr(10) & " CLICK aqui..."
		ElseIf portu = True And fCastIng = False Then 
			Label26.Text = "Arte e Desenho:" & Chr(10) & "Julio Ramos Vega" & Chr(10) & "Obrigado  a tua força criativa"

		ElseIf fCastIng = True And portu = False Then
			Label26.Text = "Art and Desing:" & Chr(10) & "Julio Ramos Vega" & Chr(10) & "Thank  for your  force... "
			Label6.Text = "Transistor Parameters"
			Label11.Text = "Circuit Parameters"
			status1.Text = " Beginning with CLICK here...."
		End If

		' Option Strict Off lets the number be converted to the text "1000".
		statu31.Text = 1000
		status1.Visible = False
		statu17.Visible = False
		statu18.Visible = False
		fCastIng = False
		portu = False
        PictureBox6.Visible = True
        ' Timer1 is started last, after all labels and flags are set.
        Timer1.Enabled = True
    End Sub
	Private Sub Form2_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged

	End Sub
	''' <summary>
	''' Moving over the bare form clears the hint panel and hides the hover labels that the picture
	''' and image handlers show.
	''' </summary>
	Private Sub Form2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		SSPanel1.Text = ""
		statu36.Visible = False
		sta5.Visible = False
		Boost.Visible = False
		Label21.Visible = False
		status1.Visible = False
	End Sub
	Private Sub Image1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image1.MouseMove
		Boost.Visible = False
		statu36.Visible = False
		sta5.Visible = False
		Label21.Visible = False
		SSPanel1.Text = ""
	End Sub
	Private Sub Label10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Label10.MouseMove
		Boost.Visible = False
	End Sub
	''' <summary>
	''' Hover text for the capacitor. The Spanish branch also fills STA70; the English one leaves
	''' STA70 as it is.
	''' </summary>
	Private Sub Image2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles image2.MouseMove
		If fCastIng = True Then
			SSPanel1.Text = "  The signal of A.C. is absorbed by this  capacitor, (Bypass) in consequence the voltage gain in  the circuit will depend exclusively on the relationship: Vg = Rlac / r´e" & Chr(10) & "RLac = Rl // RLw and r´e = 25 mV / QIc"

        Else
            SSPanel1.Text = " La señal de alterna es absorbida por este capacitor de desacople, (Bypass) en consecuencia la ganancia en tensión el circuito dependera exclusivamente de la relación: Vg = Rlac / r´e " & Chr(10) & "Siendo RLac = Rl // RLw y r´e = 25 mV / QIc"

            STA70.Text = "r´e es la resistencia interna entre la juntura Base-Emisor y depende de la tensión de shockley (25 mv) y la corriente de reposo (QIc)"
		End If

	End Sub
    Private Sub Image3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image3.Click
        ' Form1's CheckBox1 is ticked only when ToolStripMenuItem2 is checked; otherwise it keeps
        ' its state before Form1 is shown.
        If MDIForm1.ToolStripMenuItem2.Checked = True Then Form1.CheckBox1.Checked = True
        Form1.Show()
        Form1.BringToFront()

    End Sub
	Private Sub Image3_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image3.MouseMove
		If fCastIng = True Then
			SSPanel1.Text = " Calculator"
        Else
            SSPanel1.Text = " Calculadora"
		End If

	End Sub
	''' <summary>
	''' Only sets the hint text in SSPanel1 by language; nothing else changes.
	''' </summary>
	Private Sub Image34_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		If fCastIng = True Then
			SSPanel1.Text = " Click and go Help"
        Else
            SSPanel1.Text = " Click y Ayuda se va..."
		End If

	End Sub
	Private Sub Image35_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		If fCastIng = True Then
			SSPanel1.Text = " Click and Help"
        Else
            SSPanel1.Text = " Click para recibir ayuda ..."
		End If

	End Sub
	''' <summary>
	''' Image4 and Image5 swap visibility on each click, and each click on the visible one opens
	''' another Form2 instance offset from this one.
	''' </summary>
	Private Sub Image4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image4.Click
		Dim l As Form2
		If Image4.Visible = True Then
			Image5.Visible = True
			Image4.Visible = False
			l = New Form2()
			' From here on, errors while showing and placing the new form are skipped and the next
			' statement runs.
			On Error Resume Next
			l.Show()
			l.BringToFront()
			l.WindowState = System.Windows.Forms.FormWindowState.Normal
			' The new form's own Left and Top are added as well: Me.Left 100 and l.Left 20 give
			' 160. Image5_Click uses only the 40 and 30 offsets.
			l.Left = Me.Left + 40 + l.Left
			l.Top = Me.Top + 30 + l.Top
			' The title is set only when Image4 was visible; with both flags True, no branch
			' applies.
			If fCastIng = True And portu = False Then
				Me.Text = "  Common Emitter, Feedback for Current"
			ElseIf fCastIng = False And portu = False Then 
				Me.Text = "  Emisor Común Realimentado por Corriente"
			ElseIf fCastIng = False And portu = True Then 
				Me.Text = "  Emissor Común Realimentado na Corrente"

			End If
		End If
	End Sub
	Private Sub Image5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image5.Click
		If Image5.Visible = True Then
			Dim l As Form2
			Image4.Visible = True
			Image5.Visible = False
			l = New Form2()
			On Error Resume Next
			l.Show()
			l.BringToFront()
			l.WindowState = System.Windows.Forms.FormWindowState.Normal
			l.Left = Me.Left + 40
			l.Top = Me.Top + 30

		Else
		End If
		' Unlike in Image4_Click, the title here is set whether or not Image5 was visible.
		If fCastIng = True Then
			Me.Text = "  Common Emitter, Feedback for Current"
        Else
            If portu = False Then
                Me.Text = "  Emisor Común Realimentado por Corriente"
            ElseIf portu = True Then 
                Me.Text = "  Emissor Común Realimentado na Corrente"
            End If

        End If
	End Sub
	Private Sub Image5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Image5.MouseMove
		If fCastIng = True Then
			SSPanel1.Text = "Clon Circuit"
        Else
            If fCastIng = False Then
                SSPanel1.Text = "Abrir un nuevo circuito..."
            ElseIf portu = True And fCastIng = False Then 
                SSPanel1.Text = "Abrir um novo circuito ..."
            End If
		End If

	End Sub
	''' <summary>
	''' Picture6 replaces Picture1, and both Picture10 and Picture11 are hidden.
	''' </summary>
	Private Sub Picture1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture1.Click
		' The focus and hint change only if Picture1 was visible; the picture switch below always
		' runs.
		If Picture1.Visible = True Then
			Text1.Enabled = True
			Text1.Focus()
			If fCastIng = True Then
				STA70.Text = "Pressing Bypass, you will obtain more gain.."
            Else
                STA70.Text = " Pulsando DESACOPLADO, obtendra mas ganancia.."
			End If
		End If
		Picture6.Visible = True
		Picture1.Visible = False
		Picture10.Visible = False
		Picture11.Visible = False
	End Sub
	''' <summary>
	''' Hides image2 and hands focus back to Text1.
	''' </summary>
	Private Sub Picture1_LostFocus()
		image2.Visible = False
		Text1.Enabled = True
		Text1.Focus()
	End Sub
	Private Sub Picture1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture1.MouseMove
		Boost.Visible = True
		If fCastIng = True Then
			Boost.Text = "Bypass"
        Else
            Boost.Text = "Desacoplado"
		End If

	End Sub
	''' <summary>
	''' Picture10 and Picture11 take turns: a click on one shows the other.
	''' </summary>
	Private Sub picture10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture10.Click
		Picture10.Visible = False
		Picture11.Visible = True
	End Sub
	Private Sub picture10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture10.MouseMove
		If fCastIng = True Then
			Boost.Text = "Polarized by Emitter"
        Else
            Boost.Text = "Polarizado p/Emisor"
		End If

	End Sub
	''' <summary>
	''' Shows image2 and Text21, hides the other picture choices and tells the user in a box. It
	''' then puts 55 in Text11, which Option Strict Off turns into the text "55".
	''' </summary>
	Private Sub picture11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture11.Click
		Boost.Visible = True
		If fCastIng = True Then
			Boost.Text = "Polarized by Emitter"
        Else
            Boost.Text = "Polarizado p/Emisor"
        End If

		image2.Visible = True
		Text21.Visible = True
		Picture11.Visible = False
		Picture10.Visible = True
		Picture6.Visible = False
		Picture1.Visible = False
		If fCastIng = True Then
			MsgBox("The program assigned the condition  BYPASS..", MsgBoxStyle.OkOnly, "ATTENTION !!")
        Else
            MsgBox("El programa asignara la condicion DESACOPLADO..", MsgBoxStyle.OkOnly, "ATENCIÓN !!")
		End If
		Text1.Enabled = True
		Text1.Focus()
		Text11.Text = 55

	End Sub
	Private Sub picture11_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture11.MouseMove
		Boost.Visible = True
		If fCastIng = True Then
			Boost.Text = "Polarized by Emitter"
        Else
            Boost.Text = "Polarizado p/emisor"
		End If
	End Sub
	Private Sub Picture2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture2.Click

        Boost.Visible = True
        Boost.Text = "Bootstrapping"

        ' 6.28 approximates 2π. With Text12 "20" and Text19 "10", the divisor is 6.28 × 20 × 0.1 ×
        ' 10000 / 2 = 62800, and 1 / 62800 × 1000000 ≈ 15.9. Val returns 0 for empty or
        ' non-numeric text, and the Double division by zero then gives infinity rather than an
        ' error.
        Dim cbp As Single = CSng(1 / (6.28 * Val(Text12.Text) * 0.1 * (Val(Text19.Text) * 1000) / 2) * 1000000)
        statu72.Text = "Cbp2=" & Chr(10) & cbp
        image2.Visible = True
		Picture7.Visible = True
		Picture2.Visible = False
		statu61.Visible = True
		sta1.Visible = False
		Picture3.Visible = True
		statu32.Visible = False
		statu31.Visible = False
		Picture5.Visible = True
		statu62.Visible = True
		statu72.Visible = True
		statu71.Visible = True
		' Text19 and Text18 are disabled once this runs, so the value used for cbp can no longer
		' be edited here.
		Text19.Enabled = False
		Text18.Enabled = False
		' Form21 stays open with the explanation until Form2_Activated closes it the next time
		' this form is activated.
		Form21.Show()
		Form21.Height = 663
		Form21.Width = 1000
		Form21.Image1.Visible = True
		Form21.SSCommand1.Visible = True
		' The language here follows the MDIForm1 menu checks, not fCastIng and portu. With none
		' checked, Form21 keeps its previous text.
		If MDIForm1.mnuEsp.Checked = True Then
			Form21.SSCommand1.Text = "Mas información"
			Form21.Text22.Text = "Que es Bootstrap?" & Chr(10) & "Como se hace? " & Chr(10) & "Para que sirve...?" & Chr(10) & "La primer pregunta se responde si entendemos que al ingresar una parte de la señal de entrada por Emisor,(realimentación, entonces la corriente acompaña mas lentamente a la tensión y produce el efecto de aumentar la resistencia de entrada a la corriente alterna.  " & Chr(10) & "La segunda pregunta se responde conectando dos capacitores electroliticos de la siguiente manera: los extremos de los capacitores se conectan al Emisor del Transistor, luego cada extremo libre se conecta a Rb1 y Rb2 de la siguiente manera:" & Chr(10) & "Se divide Rb1 en tres partes y a las 2/3  partes comenzando de masa se conecta el capacitor Cbp1" & Chr(10) & "Ejemplo; si Rb2 vale 12 Kohms, entonces la reemplazo por un Presetde 10 Kohm y ajusto el mismo a el valor de 7,3 Kohm, luego agrego una resistencia de 4,7 Kohm la cual su otro extremo va conectado a la Base del Transistor; " & Chr(10) & "Pulse el boton.."
        ElseIf MDIForm1.ToolStripMenuItem2.Checked = True Then 
            Form21.SSCommand1.Text = "Mais informacção"
            Form21.Text22.Text = "Que é Bootstrap?" & Chr(10) & "Como fez? " & Chr(10) & "Para que serve...?" & Chr(10) & "A primeira pergunta  responde se sim entendemos que ao ingressar uma parte da sinal da entrada no Emissor, (realimentação, então a corrente vai junto mais lentamente á tensão e produze o efeito de aumentar a resistência da entrada á corrente alterna.  " & Chr(10) & "A segunda pergunta  responde se conectando dos capacitores eletrolíticos da seguinte maneira: os extremos dos capacitores conectam se ao Emissor do Transistor, logo cada extremo livre conecta se a Rb1 e Rb2 da seguinte maneira:" & Chr(10) & " Divide se Rb1 em três partes e á 2/3  partes visto de massa conecta se o capacitor Cbp1" & Chr(10) & "Exemplo; sim Rb2 vale 12 Kohms, então  troca se por um Prese de 10 Kohm e ajusto ao valor de 7,3 Kohm, logo agrego uma resistência de 4,7 Kohm e seu outro extremo  conecta se á Base do Transistor; " & Chr(10) & "Pulse o botou.."
        ElseIf MDIForm1.ToolStripMenuItem1.Checked = True Then
            Form21.Text22.Text = "No translate"
			Form21.SSCommand1.Text = "More...."
		End If

	End Sub
    Private Sub Picture2_KeyPress(ByRef KeyAscii As Short)
        Dim objeto As Object
        objeto.Visible = False
    End Sub
	''' <summary>
	''' Hover hint for this button in status1; Form2_MouseMove hides it again.
	''' </summary>
	Private Sub Picture2_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture2.MouseMove

		Boost.Visible = True
		Boost.Text = "Boots..."
		status1.Visible = True
		If fCastIng = False And portu = False Then
			status1.Text = "Click en el Boton y verá la conexión de Bootstrapping, podrá ver la diferencia de Impedancia (Zin) de entrada..."
		ElseIf fCastIng = False And portu = True Then 
			status1.Text = "Clica no Botou e olha a conexão de Bootstrapping, poderá ver a diferencia de Impedância (Zin) da entrada..."
		ElseIf fCastIng = True And portu = False Then 
			status1.Text = "Push in button and   Bootstrapping, view (Zin) input..."
		End If

	End Sub
	''' <summary>
	''' fCastIng is tested first, so English takes precedence over portu; the Spanish text shows
	''' only when both are False.
	''' </summary>
	Private Sub picture4_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture4.MouseMove
		Boost.Visible = True
		If fCastIng = True Then
			Boost.Text = "Osciloscope..."
        ElseIf portu = True Then
            Boost.Text = "Teste com Osciloscópio"
        ElseIf fCastIng = False Then
            Boost.Text = "Prueba de Osciloscopio"
		End If
	End Sub
	Private Sub Picture6_LostFocus()
		Text1.Enabled = True
		Text1.Focus()
	End Sub
	''' <summary>
	''' Same hover label as Picture1_MouseMove.
	''' </summary>
	Private Sub Picture6_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture6.MouseMove
		Boost.Visible = True
		If fCastIng = True Then
			Boost.Text = "Bypass"
        Else
            Boost.Text = "Desacoplado"
		End If

	End Sub
End Class
