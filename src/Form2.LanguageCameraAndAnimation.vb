' Form2's language buttons, camera, oscilloscope and link, its hints and the animation timers.
Imports System.Runtime.InteropServices

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Five consecutive values. Each hex literal has its top bit set, so as a 32-bit Integer every
    ''' member is negative, and CInt keeps that value.
    ''' </summary>
    Public Enum EErrScreenshot
        eESS_InvalidWindowHandle = CInt(&H80044665)
        eESS_InvalidCoordinates = CInt(&H80044666)
        eESS_CantGetWindowRect = CInt(&H80044667)
        eESS_NoActiveWindow = CInt(&H80044668)
        eESS_ComponentFailure = CInt(&H80044669)
    End Enum

    ''' <summary>
    ''' Four Integers laid out in declared order, so reordering the fields changes what unmanaged
    ''' code reads in each slot.
    ''' </summary>
    Private Structure RECT
        Dim Left_Renamed As Integer
        Dim Top_Renamed As Integer
        Dim Right_Renamed As Integer
        Dim Bottom_Renamed As Integer
    End Structure

    ''' <summary>
    ''' Fields are laid out sequentially in declared order, and the two name arrays are stored
    ''' inline. The unmanaged size and every offset therefore depend on each field here, and none
    ''' may be moved or retyped.
    ''' </summary>
    Private Structure DEVMODE

        ''' <summary>
        ''' ByValArray with SizeConst 32 embeds exactly 32 elements in the structure instead of a
        ''' pointer. VBFixedString(32) gives the same width for VB file I/O.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32), VBFixedString(32)> _
        Dim dmDeviceName() As Char
        Dim dmSpecVersion As Short
        Dim dmDriverVersion As Short
        Dim dmSize As Short
        Dim dmDriverExtra As Short
        Dim dmFields As Integer
        Dim dmOrientation As Short
        Dim dmPaperSize As Short
        Dim dmPaperLength As Short
        Dim dmPaperWidth As Short
        Dim dmScale As Short
        Dim dmCopies As Short
        Dim dmDefaultSource As Short
        Dim dmPrintQuality As Short
        Dim dmColor As Short
        Dim dmDuplex As Short
        Dim dmYResolution As Short
        Dim dmTTOption As Short
        Dim dmCollate As Short
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=32), VBFixedString(32)> _
        Dim dmFormName() As Char
        ''' <summary>
        ''' Holds its slot so the Integer fields after it stay at the offsets this layout gives
        ''' them.
        ''' </summary>
        Dim dmUnusedPadding As Short
        Dim dmBitsPerPel As Integer
        Dim dmPelsWidth As Integer
        Dim dmPelsHeight As Integer
        Dim dmDisplayFlags As Integer
        Dim dmDisplayFrequency As Integer
    End Structure


    ''' <summary>
    ''' MouseHover fires only after the pointer rests. In Spanish it overwrites the text that
    ''' MouseMove set.
    ''' </summary>
    Private Sub Text16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text16.MouseHover

        ' Shown in every language. English and Portuguese keep whatever Text16_MouseMove already
        ' wrote.
        status1.Visible = True
        If fCastIng = False And portu = False Then status1.Text = "Doble click para Ayuda"

    End Sub

    ''' <summary>
    ''' Writes the same three hints as Text19_MouseMove, picked from the two shared language flags.
    ''' </summary>
    Private Sub Text18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text18.MouseMove

        ' Each branch needs one exact pair of flags. If both flags are True, none matches and
        ' status1 keeps its previous text but is still made visible below.
        If fCastIng = False And portu = False Then

            status1.Text = "Coloque valores normalizados de resistencia ó un Preset" & vbLf & "Doble Click Ayuda"

        ElseIf fCastIng = True And portu = False Then
            status1.Text = "Put  normalizated  resistor or  Preset" & vbLf & "Doble Click help"

        ElseIf portu = True And fCastIng = False Then

            status1.Text = "Escreva valor normalizado do resistor ou trocar por um  Preset" & vbLf & "Duble Clica  Ajuda"

        End If

        status1.Visible = True

    End Sub

    Private Sub Text18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text18.TextChanged

    End Sub

    Private Sub Text19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text19.MouseMove

        ' Unlike Text18, status1 is shown before its text changes. With both flags True it shows
        ' whatever text it already had.
        status1.Visible = True

        If fCastIng = False And portu = False Then

            status1.Text = "Coloque valores normalizados de resistencia ó un Preset" & vbLf & "Doble Click Ayuda"

        ElseIf fCastIng = True And portu = False Then
            status1.Text = "Put  normalizated  resistor or  Preset" & vbLf & "Doble Click help"

        ElseIf portu = True And fCastIng = False Then

            status1.Text = "Escreva valor normalizado do resistor ou trocar por um  Preset" & vbLf & "Duble Clica  Ajuda"

        End If

    End Sub

    Private Sub statu36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles statu36.MouseMove
        SSPanel1.Text = ""
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' The click's whole effect comes from Preg. The hover hint in PictureBox1_MouseMove
        ' describes it as clearing the circuit data.
        Preg()
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        status1.Visible = True
        ' fCastIng is tested first, so English wins even if portu is also True. The last ElseIf is
        ' reached only with fCastIng False, so it always runs then and acts as an Else.
        If fCastIng = True Then
            status1.Text = "Clean the Box...?"

        ElseIf portu = True Then
            status1.Text = "Limpar os dados do Circuito ...?"
        ElseIf fCastIng = False Then
            status1.Text = "Limpiar los datos del circuito...?"
        End If
    End Sub

    ''' <summary>
    ''' No Handles clause binds this to a control, so it runs only when a handler is attached with
    ''' AddHandler.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Bmp As System.Drawing.Bitmap
        Dim FileNameJpeg As String = "c:\archivo.jpg"
        Dim FileNameBmp As String = "c:\archivo.bmp"
        ' Sizes the bitmap to the form's outer Width and Height, so DrawToBitmap copies the
        ' borders and caption too. A 700 by 500 form gives a 700 by 500 image.
        Bmp = New System.Drawing.Bitmap(Me.Width, Me.Height)
        Me.DrawToBitmap(Bmp, New Rectangle(0, 0, Me.Width, Me.Height))
        ' If a path cannot be written, Save throws. The error box is shown and the open step never
        ' runs.
        Try
            ' The JPEG is written first, so if it throws, the BMP is never attempted. The Finally
            ' block runs even on Exit Sub, so the bitmap is disposed on both paths.
            Bmp.Save(FileNameJpeg, System.Drawing.Imaging.ImageFormat.Jpeg)
            Bmp.Save(FileNameBmp, System.Drawing.Imaging.ImageFormat.Bmp)
        Catch ex As Exception
            MsgBox("Erro...", vbCritical)
            Exit Sub
        Finally
            Bmp.Dispose()
        End Try
        ' Runs after Dispose because only the saved file is needed here. Process.Start opens it
        ' with whatever program the shell associates with .bmp.
        System.Diagnostics.Process.Start(FileNameBmp)


    End Sub

    ''' <summary>
    ''' Not bound by Handles either. It chooses its hint in the same order as Button2_MouseMove.
    ''' </summary>
    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        status1.Visible = True
        If fCastIng = True Then
            status1.Text = "Save a copy of circuits..."

        ElseIf portu = True Then
            status1.Text = "Salva uma Imagen do circuito no diretorio C:/"
        Else
            status1.Text = "Salva una Imagen del circuito en C:/"
        End If
    End Sub

    Private Sub Picture4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Picture4.Click

        Picture7.Visible = True

        ' Language is read here from MDIForm1's three menu checks, not from fCastIng and portu;
        ' the language-picture handlers below set exactly one check. If none is checked, Form4
        ' keeps its current labels and is shown anyway.
        If MDIForm1.ToolStripMenuItem1.Checked = True Then

            Form4.Label6.Text = "Signal Generator"
            Form4.Label7.Text = "Source CC"
            Form4.Label12.Text = "Changed text value of Frecuency and Volts(rms) to the Signal Generator and view the Osciloscope.."

        ElseIf MDIForm1.mnuEsp.Checked = True Then

            Form4.Label6.Text = " Generador de Señales"
            Form4.Label7.Text = "Alimentación CC"
            Form4.Label12.Text = "Cambie los valores de Frecuencia de corte y Volts(rms) de el generador de Señales y observe el Osciloscopio.." 

        ElseIf MDIForm1.ToolStripMenuItem2.Checked = True Then
            Form4.Label6.Text = " Gerador de Sinal"
            Form4.Label7.Text = "Alimentação CC"
            Form4.Label12.Text = "Troque  os valores de Frequência  e Volts (rms) do gerador de Sinales  e olhe o Osciloscópio.."
        End If
        Form4.Show()

    End Sub

    Private Sub PictureBox4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox4.Click


        ' The flags are set first because every later If in this handler tests them. With fCastIng
        ' False and portu True, only the Portuguese branch of each test runs.
        fCastIng = False
        portu = True

        ' The menu checks and Form1's three check boxes mirror the choice. CheckBox3 and
        ' ToolStripMenuItem2 go with Portuguese here, CheckBox2 and mnuEsp with Spanish, and
        ' CheckBox1 and ToolStripMenuItem1 with English in the two handlers below.
        MDIForm1.ToolStripMenuItem2.Checked = True
        MDIForm1.mnuEsp.Checked = False
        MDIForm1.ToolStripMenuItem1.Checked = False
        Form1.CheckBox1.Checked = False
        Form1.CheckBox2.Checked = False
        Form1.CheckBox3.Checked = True

        Label22.Text = "Botoes sem atividade..."
        Form1.Visible = False

        MDIForm1.mnuArchivo.Text = "Arquivo"
        MDIForm1.mnuCirc.Text = "Novos.." 
        MDIForm1.mnuSalir2.Text = "Sair sem salvar.."
        MDIForm1.mnuEmCom.Text = "Emissor Comun"
        MDIForm1.PotenciaToolStripMenuItem.Text = "Poténcia em Classe B" : Form5.Text = "Poténcia em Classe B" 


        If fCastIng = False And portu = False Then
            Label26.Text = "Arte y Diseño:" & vbLf & "Ramiro Vega Solis" & vbLf & "Gracias por tu fuerza creadora"
        ElseIf portu = True And fCastIng = False Then
            Label26.Text = "Arte e Desenho:" & vbLf & "Ramiro Vega Solis" & vbLf & "Obrigado  a tua força criativa"
        ElseIf fCastIng = True And portu = False Then
            Label26.Text = "Art and Desing:" & vbLf & "Ramiro Vega Solis" & vbLf & "Thank  for your  force... "
        End If


        ' One of PictureBox5, 6 and 7 is visible per language: 5 for Portuguese, 6 for Spanish, 7
        ' for English.
        PictureBox5.Visible = True
        PictureBox6.Visible = False
        PictureBox7.Visible = False

        ' Label6, Label11 and status1 are reset only inside this test. The Spanish handler also
        ' wraps them in a test, while the English one sets them unconditionally.
        If portu = True And fCastIng = False Then

            Label25.Text = "O Formato decimal é Virgula"
            Label29.Text = "Desenho de Circuitos com Transistores"
            Label28.Text = "Amplificador Classe A, realimentado em corrente, polarizado na Base"
            Label27.Text = "Os desenhos feitos pelo  programa CCT foram provados em mais de mil circuitos práticos realizados por técnicos, alunos de nível médio  e superior, obtiveram-se precisão nos parâmetros pedidos ao programa  e os obtidos nos circuitos feitos ." & vbLf & "Os critérios  e fórmulas matemáticas estão a disposição do usuário deste programa..."
            Label6.Text = " Parâmetro do Transistor"
            Label11.Text = " Parâmetro do Circuito"
            status1.Text = " Comece com Click aqui...."
        End If
        If fCastIng = True And portu = False Then
            STA70.Text = "With Enter or Esc the design of an amplifier begins 'Class A', feedback for current, polarized by Base. In BOTTONS you found other options..."

        ElseIf fCastIng = False And portu = False Then
            STA70.Text = "Con Enter ó Esc comienza el diseño de un amplificador 'Clase A', realimentado por corriente, polarizado por base. En BOTONES encontrara otras opciones..."

        ElseIf fCastIng = False And portu = True Then
            STA70.Text = "Com Enter ou Esc começa o desenho de um amplificador 'Classe A', realimentado por corrente, polarizado por base. Em BOTONES encontrara outras opções..."
        End If

        ' Hiding rather than closing leaves these forms' contents in place until they are shown
        ' again.
        If Form4.Visible = True Then Form4.Visible = False
        If Form3.Visible = True Then Form3.Visible = False

        If Form21.Visible = True Then Form21.Visible = False

        ' Text here is Form2's own caption, set last after the other forms are hidden.
        Text = "  Emissor Común Realimentado na Corrente"

    End Sub

    Private Sub PictureBox3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox3.Click

        ' False and False select the Spanish branch of every later test. This handler ticks
        ' CheckBox2 and mnuEsp and clears the other two of each.
        fCastIng = False
        portu = False

        Form1.CheckBox1.Checked = False
        Form1.CheckBox2.Checked = True
        Form1.CheckBox3.Checked = False

        MDIForm1.ToolStripMenuItem2.Checked = False
        MDIForm1.mnuEsp.Checked = True
        MDIForm1.ToolStripMenuItem1.Checked = False

        MDIForm1.mnuArchivo.Text = "Archivo"
        MDIForm1.mnuCirc.Text = "Nuevos.."
        MDIForm1.mnuSalir2.Text = "Salir sin Salvar.." 
        MDIForm1.mnuEmCom.Text = "Emisor Común"
        Label22.Text = "Botones Inactivos..."
        MDIForm1.PotenciaToolStripMenuItem.Text = "Poténcia en Clase B" : Form5.Text = "Amplificador de Poténcia Clase B"
        Form1.Visible = False

        If fCastIng = False And portu = False Then
            Label26.Text = "Arte y Diseño:" & vbLf & "Ramiro Vega Solis" & vbLf & "Gracias por tu fuerza creadora"
        ElseIf portu = True And fCastIng = False Then
            Label26.Text = "Arte e Desenho:" & vbLf & "Ramiro Vega Solis" & vbLf & "Obrigado  a tua força criativa"
        ElseIf fCastIng = True And portu = False Then
            Label26.Text = "Art and Desing:" & vbLf & "Ramiro Vega Solis" & vbLf & "Thank  for your  force... "
        End If


        PictureBox5.Visible = False
        PictureBox6.Visible = True
        PictureBox7.Visible = False
        ' Set outside any flag test, since the flags were fixed above. The same holds for Label25
        ' in the English handler.
        Label25.Text = "Formato decimal es Coma"

        If fCastIng = False And portu = False Then
            Label29.Text = "Diseño de Circuitos con Transistores"
            Label28.Text = "Amplificador Clase A, realimentado por corriente, polarizado por Base"
            Label27.Text = "Los diseños realizados por el programa CCT fueron probados en mas de mil circuitos prácticos realizados por técnicos, alumnos secundarios y de nivel universitarios, obteniendose exactitud en los parámetros pedidos al programa  y los obtenidos en el circuito realizado." & vbLf & "Los criterios usados y fórmulas matemáticas están a dispocición del usuario del programa..."
            Label11.Text = "Parámetros del Circuito"
            Label6.Text = "Parámetros del transistor"
            status1.Text = " Para comenzar: " & vbLf & " CLICK aqui..."
        End If
       
        If fCastIng = True And portu = False Then
            STA70.Text = "With Enter or Esc the design of an amplifier begins 'Class A', feedback for current, polarized by Base. In BOTTONS you found other options..."

        ElseIf fCastIng = False And portu = False Then
            STA70.Text = "Con Enter ó Esc comienza el diseño de un amplificador 'Clase A', realimentado por corriente, polarizado por base. En BOTONES encontrara otras opciones..."

        ElseIf fCastIng = False And portu = True Then
            STA70.Text = "Com Enter ou Esc começa o desenho de um amplificador 'Classe A', realimentado por corrente, polarizado por base. Em BOTONES encontrara outras opções..."
        End If
        
        Text = "  Emisor Común Realimentado por Corriente"
        If Form4.Visible = True Then Form4.Visible = False
        If Form3.Visible = True Then Form3.Visible = False

        If Form21.Visible = True Then Form21.Visible = False


    End Sub
  
    Private Sub PictureBox2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox2.Click

        ' fCastIng True with portu False is the only pair that reaches the English branches below.
        fCastIng = True
        portu = False

        Form1.CheckBox1.Checked = True
        Form1.CheckBox2.Checked = False
        Form1.CheckBox3.Checked = False

        MDIForm1.ToolStripMenuItem2.Checked = False
        MDIForm1.mnuEsp.Checked = False
        MDIForm1.ToolStripMenuItem1.Checked = True

        MDIForm1.mnuArchivo.Text = "Archive"
        MDIForm1.mnuCirc.Text = "New circuits.." 
        MDIForm1.mnuSalir2.Text = "Exit.." 
        MDIForm1.mnuEmCom.Text = "Emitter Common"
        Label22.Text = "Buttom out..."
        MDIForm1.PotenciaToolStripMenuItem.Text = "Power Amplifier Class B" : Form5.Text = "Power Amplifier Class B"
        Form1.Visible = False

        ' Only PictureBox7 stays visible for English, matching the one-picture-per-language
        ' pattern of the other two handlers.
        PictureBox5.Visible = False : PictureBox6.Visible = False : PictureBox7.Visible = True

        If fCastIng = False And portu = False Then
            Label26.Text = "Arte y Diseño:" & vbLf & "Ramiro Vega Solis" & vbLf & "Gracias por tu fuerza creadora"
        ElseIf portu = True And fCastIng = False Then
            Label26.Text = "Arte e Desenho:" & vbLf & "Ramiro Vega Solis" & vbLf & "Obrigado  a tua força criativa"
        ElseIf fCastIng = True And portu = False Then
            Label26.Text = "Art and Desing:" & vbLf & "Ramiro Vega Solis" & vbLf & "Thank  for your  force... "
        End If
       
        Label25.Text = "The  Decimal format is Dot"
        If fCastIng = True And portu = False Then
            Label29.Text = "Circiut Desing  with Transistor"
            Label28.Text = "           Class A Amplifier, feedback for current"
            Label27.Text = "Work a desing, spend your money, make the circuits and satisfaccion guarranted..."
        End If
        If fCastIng = True And portu = False Then
            STA70.Text = "With Enter or Esc the design of an amplifier begins 'Class A', feedback for current, polarized by Base. In BOTTONS you found other options..."

        ElseIf fCastIng = False And portu = False Then
            STA70.Text = "Con Enter ó Esc comienza el diseño de un amplificador 'Clase A', realimentado por corriente, polarizado por base. En BOTONES encontrara otras opciones..."

        ElseIf fCastIng = False And portu = True Then
            STA70.Text = "Com Enter ou Esc começa o desenho de um amplificador 'Classe A', realimentado por corrente, polarizado por base. Em BOTONES encontrara outras opções..."
        End If

        If Form4.Visible = True Then Form4.Visible = False
        If Form3.Visible = True Then Form3.Visible = False
        If Form21.Visible = True Then Form21.Visible = False

        ' Set unconditionally here, while the Portuguese and Spanish handlers set these labels
        ' inside a flag test.
        Label6.Text = "Transistor Parameters"
        Label11.Text = "Circuit Parameters"
        status1.Text = " Beginning with CLICK here...."

        Text = "  Common Emitter, Feedback for Current"

    End Sub

    Private Sub Label26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label26.Click

        ' Clicking the credits label moves keyboard focus to Text1.
        Text1.Focus()

    End Sub

    ''' <summary>
    ''' Unlike Text16_MouseHover, covers all three languages. status1 is shown only after its text
    ''' is set, and with both flags True it keeps its old text.
    ''' </summary>
    Private Sub Text16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text16.MouseMove
        If fCastIng = False And portu = False Then
            status1.Text = "Valor minimo de Fuente de Alimentación, coloque un poco mas..."
        ElseIf portu = True And fCastIng = False Then
            status1.Text = "Valor mínimo da Fonte de Alimentação, coloque um pouco mais..."
        ElseIf fCastIng = True And portu = False Then
            status1.Text = "Minimum value of the Power Supply, put a little more..."
        End If
        status1.Visible = True
    End Sub

    ''' <summary>
    ''' Timer1 to Timer4 form a loop. Each tick shows one of PictureBox8 to 11, disables its own
    ''' timer and enables the next, so if only one starts enabled, one runs at a time and the frames
    ''' cycle 8, 9, 10, 11.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

        PictureBox8.Visible = True
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        ' PictureBox12 is left as Timer4 set it, which is hidden, so after a full cycle both 12
        ' and 13 are hidden during this phase.
        PictureBox13.Visible = False

        ' Disabling before enabling the next keeps a single timer running. A Forms timer starts a
        ' fresh interval when enabled, so each frame lasts its own timer's Interval.
        Timer1.Enabled = False
        Timer2.Enabled = True

    End Sub

    Private Sub Timer2_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer2.Tick
        PictureBox8.Visible = False
        PictureBox9.Visible = True
        PictureBox10.Visible = False
        PictureBox11.Visible = False
        PictureBox12.Visible = False
        ' PictureBox12 and 13 alternate from here: 13 is on in Timer2 and Timer4, and 12 is on in
        ' Timer3.
        PictureBox13.Visible = True

        Timer2.Enabled = False
        Timer3.Enabled = True

    End Sub

    Private Sub Timer3_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer3.Tick
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = True
        PictureBox11.Visible = False
        PictureBox12.Visible = True
        PictureBox13.Visible = False

        Timer3.Enabled = False
        Timer4.Enabled = True

    End Sub

    Private Sub Timer4_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer4.Tick
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        PictureBox11.Visible = True
        PictureBox12.Visible = False
        PictureBox13.Visible = True

        Timer4.Enabled = False
        ' Re-enabling Timer1 closes the loop, so the cycle repeats for as long as the form runs
        ' the timers.
        Timer1.Enabled = True

    End Sub

    Private Sub Button2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button2.Click

        ' Captures a fixed 680 by 480 area offset from MDIForm1's top-left corner. With MDIForm1
        ' at Left 100, Top 50, it starts at 105, 78, whatever the window's size.
        Me.CaptureRectangle((MDIForm1.Left + 5), (MDIForm1.Top + 28), 680, 480)
        ' The result is then looked for on the clipboard under FORMATO_IMAGEN. DoEvents lets
        ' queued window messages run before that check.
        System.Windows.Forms.Application.DoEvents()

        With My.Computer.Clipboard
            If .ContainsData(FORMATO_IMAGEN) = True Then
                ' Save with a path and no format takes the format from the image itself, not from
                ' the .bmp extension. Any existing file is overwritten. A path that cannot be
                ' written shows the error box.
                Try
                    ' Using disposes the clipboard image after saving, also when Save throws.
                    Using imagen As System.Drawing.Image = .GetData(FORMATO_IMAGEN)
                        imagen.Save("c:\CCT.bmp")
                    End Using
                Catch ex As Exception
                    MsgBox("Erro...", vbCritical)
                    Exit Sub
                End Try
                ' If both flags are True, no confirmation appears, even though the file was saved.
                If fCastIng = False And portu = False Then
                    MsgBox("Ok .. imagen guardada en c:\CCT.bmp", vbInformation)
                ElseIf fCastIng = True And portu = False Then
                    MsgBox("Ok .. lookin in  c:\CCT.bmp", vbInformation)
                ElseIf portu = True And fCastIng = False Then
                    MsgBox("Ok .. imagem guardada em   c:\CCT.bmp", vbInformation)
                End If
            Else
                ' A clipboard without FORMATO_IMAGEN data gets the same box as a failed save.
                MsgBox("Erro...", vbCritical)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same branch order as PictureBox1_MouseMove: English when fCastIng is True even if portu is
    ''' set, then Portuguese, and Spanish otherwise.
    ''' </summary>
    Private Sub Button2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button2.MouseMove

        status1.Visible = True
        If fCastIng = True Then
            status1.Text = "Save a copy of circuits..."

        ElseIf portu = True Then
            status1.Text = "Salva uma Imagem do circuito no diretorio C:/"
        Else
            status1.Text = "Salva una Imagen del circuito en C:/"
        End If
    End Sub

    Private Sub Label31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label31.Click

        Dim link As String = "http://www.circuit-studio.example"
        ' Hands the address to RunShellExecute with the open verb and SW_SHOWNORMAL. The two zero
        ' arguments are passed as they stand.
        RunShellExecute("open", link, 0, 0, SW_SHOWNORMAL)
    End Sub
End Class
