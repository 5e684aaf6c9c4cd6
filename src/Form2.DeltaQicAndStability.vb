' Form2's bootstrap and clone pictures, panels and status labels, and its boxes Text1 (delta
' QIc), Text10 (S) and Text11 (Vg).
Partial Public Class Form2

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are declared As Object, so any value stored in them is boxed, and any
    ''' arithmetic on them is late-bound and resolved at run time.
    ''' </summary>
    Private Rlac As Object
    Private Vg As Object
    Private Qic As Object
    Private R As Object
    Private Rlw As Object
    Private S As Object
    Private es As Object
    Private Zin As Object

    ''' <summary>
    ''' Switches the circuit picture to its bootstrapped view. picture2 takes the place of picture7,
    ''' the statu31 and statu32 labels replace statu61, statu62, statu71 and statu72, and any help
    ''' sheet in Form21 is hidden. Disabling Text19 here also changes what Text1_Enter shows: while
    ''' Text19 is disabled it prompts for delta QIc, otherwise for the Rb1 adjustment.
    ''' </summary>
    Private Sub picture7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picture7.Click

        Boost.Visible = True
        Boost.Text = "Bootstrapping"

        picture2.Visible = True
        Picture7.Visible = False
        statu61.Visible = False
        Picture3.Visible = False
        statu32.Visible = True
        statu31.Visible = True
        Picture5.Visible = False
        statu62.Visible = False
        statu72.Visible = False
        statu71.Visible = False
        image2.Visible = False
        Text19.Enabled = False
        picture2.Visible = True
        Form21.Visible = False


    End Sub
    ''' <summary>
    ''' The language switches in this form share one pattern. fCastIng True picks the English text,
    ''' portu True with fCastIng False the Portuguese, and both False the Spanish. If both flags are
    ''' True, none of the three branches here matches and status1 keeps whatever text it already
    ''' had.
    ''' </summary>
    Private Sub picture7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picture7.MouseMove

        Boost.Visible = True : status1.Visible = True : Boost.Text = "Boots..."

        If fCastIng = False And portu = False Then
            status1.Text = "Click en el Boton y quitara la conexión de Bootstrapping, podrá ver la diferencia de Impedancia (Zin) de entrada..."

        ElseIf fCastIng = False And portu = True Then
            status1.Text = "Clica no Botou e quitara a conexão de Bootstrapping, poderá ver a diferencia de Impedância (Zin) da entrada..."

        ElseIf fCastIng = True And portu = False Then
            status1.Text = "Push in button and   Bootstrapping, view (Zin)input..."
        End If

    End Sub
    ''' <summary>
    ''' Builds a second, independent Form2 and shows it beside this one; the clone starts from its
    ''' own designer state, not from the values typed here. From the On Error line onward, a failure
    ''' in Show or in setting the title is skipped and execution continues with the next statement.
    ''' </summary>
    Private Sub picture8_Click()

        Dim Nuevo1 As Form2 = New Form2
        On Error Resume Next
        Nuevo1.Show()

        If fCastIng = True Then
            Nuevo1.Text = "  Common Emitter, Feedback for Current"
        Else
            Nuevo1.Text = "  Emisor Común Realimentado por Corriente"
        End If

    End Sub
    ''' <summary>
    ''' Now is concatenated at the moment of the mouse move, so the hint carries the time the
    ''' pointer last passed over the control.
    ''' </summary>
    Private Sub picture8_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)

        Boost.Visible = True

        If fCastIng = True Then
            Boost.Text = "Clon Circuits"
            SSPanel1.Text = " Click, Clon Circuits     If you wants to see in ' Cascade ' the  circuits clone, make Click in ' Window '   " & Now
        Else
            Boost.Text = "Clonar Circuito"
            SSPanel1.Text = " Click, Clonar Circuito   Si desea ver en ' Cascada ' el ó los  circuitos clones, haga Click en ' Ventana '   " & Now
        End If

    End Sub
    ''' <summary>
    ''' Both help forms are hidden first, so only one sheet is on screen at a time. Then Spanish
    ''' opens Form21 and Portuguese opens Form3, each filled with sheet 1 of the design guide, while
    ''' English opens neither.
    ''' </summary>
    Private Sub SSCommand1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand1.Click
        Form21.Visible = False
        Form3.Visible = False
        If fCastIng = False And portu = False Then
            Form21.Show()
            Form21.SSCommand1.Text = "Continua Hoja 2"
            ' The guide's formula takes the ambient temperature rise above 20 degrees, multiplies
            ' it by 2.5 mV per degree, divides by the delta QIc typed in Text1 and scales by 100.
            ' For 45 degrees and a delta QIc of 10 it reads 25 x 0.0025 V / 10 x 100 = 0.625 V, so
            ' a smaller allowed variation asks for a larger emitter voltage.
            Form21.Text22.Text = "Guía de diseño de circuitos de Emisor Común        Hoja 1" & vbLf & "Amplificador clase A, realimentados p/ corriente " & vbLf & " Fundamentos teoricos para la adopción de criterios: " & vbLf & "    1) Se calcula  tensión de emisor ERes " & vbLf & "   ERes es una tensión de estabilidad, ya que es opuesta a la polarización directa del transistor: " & vbLf & "   a).. si sube la temperatura, aumenta polarización directa base-emisor en 2,5 mV " & vbLf & "   b) ..esta  hace elevar corriente de colector-emisor " & vbLf & "   c) ..a mas corriente, mas caida de tensión sobre resistor Res " & vbLf & "   d) ..esta tensión (ERes) se opone al aumento de polarización directa base-emisor.. y el circuito se estabiliza. " & vbLf & "   2) Para el calculo de ERes : " & vbLf & "                    (T°(amb.) - 20°) x 0,0025V " & vbLf & "  ERes = ---------------------------------------- x 100 " & vbLf & "                          delta Qic"
        ElseIf portu = True And fCastIng = False Then
            Form3.Show()
            Form3.SSCommand1.Text = "Continua folha 2"
            Form3.Text22.Text = "Guia do desenho de circuitos de Emissor Comum        Folha 1" & vbLf & "Amplificador classe A, realimentados p/ corrente " & vbLf & " Fundamentos teóricos para la adoção de critérios: " & vbLf & "    1) Calcula-se  tensão de emissor ERes " & vbLf & "   ERes é uma tensão de estabilidade,  que é oposta a  polarização direta do transistor: " & vbLf & "   a).. No caso de subir a temperatura, aumenta polarização direta base  - emissor em 2,5 mV " & vbLf & "   b) ..ela eleva corrente de coletor emissor " & vbLf & "   c) ..a mais corrente, mas  tensão no resistor Res " & vbLf & "   d) ..esta tensão (ERes) opõe-se ao aumento de polarização direta base emissor.. e o circuito estabiliza-se. " & vbLf & "   2) Para o calculo de ERes : " & vbLf & "                    (T°(amb.) - 20°) x 0,0025V " & vbLf & "  ERes = ---------------------------------------- x 100 " & vbLf & "                          delta Qic"
        End If
        ' The size is set on both forms whichever branch ran, including the English case where
        ' neither form was shown.
        Form21.Height = 593
        Form21.Width = 300
        Form3.Height = 593
        Form3.Width = 300
    End Sub
    Private Sub sscommand1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSCommand1.MouseMove

        ' In English the panel is cleared rather than given a hint, so only the Spanish and
        ' Portuguese branches describe this button.
        If fCastIng = True Then

            SSPanel1.Text = ""

        ElseIf fCastIng = False And portu = False Then

            SSPanel1.Text = "Criterios y Formulas para el diseño de circuitos de Emisor Común, Amplificador clase A, realimentados por corriente "

        ElseIf portu = True And fCastIng = False Then

            SSPanel1.Text = "Critérios e Formulas para o desenho de circuitos de Emissor Comum, Amplificador classe A, realimentados por corrente "
        End If

    End Sub
    ''' <summary>
    ''' The Tag is set to 1 before totales() is called, so the flag is already in place when that
    ''' routine runs; both help forms are hidden first.
    ''' </summary>
    Private Sub SSCommand3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand3.Click
        SSCommand3.Tag = 1
        Form21.Visible = False : Form3.Visible = False
        totales()


    End Sub
    ''' <summary>
    ''' Sets the same Tag as the single click, but the double click hands over to clo() instead of
    ''' totales().
    ''' </summary>
    Private Sub SSCommand3_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand3.DoubleClick
        SSCommand3.Tag = 1
        clo()

    End Sub
    Private Sub SSCommand3_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SSCommand3.MouseMove

        If fCastIng = True Then
            SSPanel1.Text = " Caution when worker in circuits..."
        ElseIf fCastIng = False And portu = False Then
            SSPanel1.Text = " A tener en cuenta cuando se construye un circuito..."
        ElseIf portu = True And fCastIng = False Then
            SSPanel1.Text = " A ter em conta quando constrói  um circuito"
        End If

    End Sub
    Private Sub SSPanel1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSPanel1.Click


    End Sub
    ''' <summary>
    ''' sta70 and STA70 are one control, since Visual Basic names ignore case. A hidden control
    ''' receives no clicks, so in practice a click hides the hint. It comes back only when another
    ''' handler, such as the Enter branch of Text11_KeyPress, makes STA70 visible again.
    ''' </summary>
    Private Sub sta70_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sta70.Click

        If STA70.Visible = True Then
            STA70.Visible = False
        Else
            STA70.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' sta5 is shown and then hidden again at once when picture2 is visible, so in the bootstrapped
    ''' view this hint stays hidden, though its text is still updated. The hint's formula divides 25
    ''' mV by the quiescent current: at Qic = 2.5 mA, R'e = 25 / 2.5 = 10 ohms.
    ''' </summary>
    Private Sub statu17_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles statu17.MouseMove
        sta5.Visible = True
        statu58.Visible = False
        If picture2.Visible = True Then sta5.Visible = False
        If fCastIng = True Then
            sta5.Text = "The resistance of Base-Emitter juncture, R'e is obtained of dividing the juncture voltage,  Shockley voltage, and the quiescent current  Qic: R'e = 25 mV/Qic"
        Else
            sta5.Text = " La resistencia de juntura   Base-Emisor, R'e se          obtiene de dividir la          tensión de juntura,            tensión Shockley, y la       corriente de reposo Qic:       R'e= 25 mV/Qic"
        End If

    End Sub
    ''' <summary>
    ''' The hint describes Rlac as RL in parallel with RLw, that is RL x RLw / (RL + RLw); for
    ''' example, 1000 and 1000 ohms give 500 ohms.
    ''' </summary>
    Private Sub statu18_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles statu18.MouseMove
        statu36.Visible = True
        If fCastIng = True Then
            statu36.Text = "Rlac is the value from the load resistance to the alternating current, result of the parallel one of RL and RLw"
        Else
            statu36.Text = "Rlac es el valor de la resistencia de carga a la corriente alterna, resultado del paralelo de RL y RLw"
        End If

    End Sub
    ''' <summary>
    ''' Label21 stays visible until Text1 is clicked or entered, since both of those handlers hide
    ''' it.
    ''' </summary>
    Private Sub statu23_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles statu23.MouseMove
        Label21.Visible = True
        If fCastIng = True Then
            Label21.Text = "Resistance that would find the generator of signs, without Rb1 being"
        Else
            Label21.Text = "  Resistencia que       encontraria el            generador de           señales, sin estar         Rb1"
        End If

    End Sub
    Private Sub status2_MouseMove(ByRef Button As Short, ByRef Shift As Short, ByRef X As Single, ByRef Y As Single)

        status57.Visible = True

    End Sub
    ''' <summary>
    ''' The Tag is reset to 0 here, while the double click sets it to 1. Showing picture11 matters
    ''' later: Text1_KeyPress takes its second branch for Enter and Esc while picture11 is visible.
    ''' Text1_Leave also hides picture6, picture11, picture10 and picture1 together when picture6
    ''' and picture11 are both still visible.
    ''' </summary>
    Private Sub Text1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Click
        Text1.Tag = 0
        picture11.Visible = True : Picture6.Visible = True
        Label21.Visible = False

    End Sub
    ''' <summary>
    ''' A double click sets Tag to 1 and opens the help sheet for the current language. Spanish and
    ''' English both use Form21 followed by clo(); Portuguese uses Form3 followed by clu(). With
    ''' both language flags True no branch matches and only the Tag changes.
    ''' </summary>
    Private Sub Text1_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.DoubleClick

        Text1.Tag = 1

        If fCastIng = False And portu = False Then
            Form21.Show()
            clo()
        ElseIf portu = True And fCastIng = False Then
            Form3.Show()
            clu()
        ElseIf fCastIng = True And portu = False Then
            Form21.Show()
            clo()
        End If
    End Sub
    ''' <summary>
    ''' Entering the box resets its Tag, shows picture6 and picks the SSPanel1 prompt from Text19.
    ''' While Text19 is disabled, as after picture7_Click, the prompt asks for delta QIc; otherwise
    ''' it asks to adjust Rb1. In Portuguese mode the Else branch runs, so the Spanish prompt
    ''' appears.
    ''' </summary>
    Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
        Text1.Tag = 0
        Picture6.Visible = True : Label21.Visible = False

        If fCastIng = True Then
            If Text19.Enabled = False Then SSPanel1.Text = "it enters the maximum variation of quiescent current acceptable  with the changes of work temperature. For critical circutos (electro medicine) used values of 1 at 3. " Else SSPanel1.Text = "it varied of to unitary values the value of Rb1 until obtaining the QIc specified in ' Parameters of the Circuit ' being completed this way the distribution of voltage..."

        Else
            If Text19.Enabled = False Then SSPanel1.Text = "Ingrese la variación mâxima de corriente de reposo admisible con los cambios de temperatura de trabajo. Para circutos criticos (electromedicina) utilice valores de 1 a 3. " & vbLf & "Doble Click del Mouse es Ayuda..." Else SSPanel1.Text = "varíe de a valores unitarios el valor de Rb1 hasta obtener la QIc especificada en 'Parámetros del Circuito ' cumpliendose así la distribución de tensiones..."
        End If
        ' STA70 announces that Enter or Esc starts the design; with both flags True none of these
        ' branches sets it.
        If fCastIng = True And portu = False Then
            STA70.Text = "With Enter or Esc the design of an amplifier begins 'Class A', feedback for current, polarized by Base. In BOTTONS you found other options..."
        ElseIf fCastIng = False And portu = False Then
            STA70.Text = "Con Enter ó Esc comienza el diseño de un amplificador 'Clase A', realimentado por corriente, polarizado por base. En BOTONES encontrara otras opciones..."
        ElseIf fCastIng = False And portu = True Then
            STA70.Text = "Com Enter ou Esc começa o desenho de um amplificador 'Classe A', realimentado por corrente, polarizado por base. Em BOTONES encontrara outras opções..."
        End If

        ' Every other input box is disabled so the design has to start at Text1. The boxes are
        ' re-enabled one at a time as Enter or Esc is pressed: Text1 enables Text3, Text10 enables
        ' Text11, and Text11 enables Text17.
        Text2.Enabled = False
        Text3.Enabled = False
        Text4.Enabled = False
        Voltaje.Enabled = False
        Text8.Enabled = False
        Text15.Enabled = False
        Text9.Enabled = False
        Text10.Enabled = False
        Text11.Enabled = False
        Text12.Enabled = False
        Text16.Enabled = False
        Text13.Enabled = False
        Text14.Enabled = False
        Text5.Enabled = False
        Text6.Enabled = False
        Text7.Enabled = False
        Text21.Enabled = False

    End Sub
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        ' Asc gives the character code, which LePuCo may replace before the Select. modificado is
        ' set for every key, even one that ends up discarded.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = LePuCo(KeyAscii)
        modificado = True

        ' Only Enter and Esc are acted on here; any other key reaches the write-back below with
        ' whatever code LePuCo returned.
        Select Case KeyAscii
            ' Enter moves on to the next field only when the box is not empty.
            Case System.Windows.Forms.Keys.Enter
                ' Str is assigned on every path: fCastIng True gives English, otherwise portu True
                ' gives Portuguese, and the last branch covers every remaining case. Focus stays
                ' on Text1, so an empty value does not move the design on to Text3.
                If Text1.Text = "" Then
                    Dim Str As String
                    If fCastIng = True Then
                        Str = " Place a number..."
                    ElseIf portu = True Then
                        Str = "você deve colocar um número..."
                    ElseIf fCastIng = False Then
                        Str = "Debe colocar una cifra..."
                    End If

                    Dim Title As String
                    Title = "Error"


                    MsgBox(Str, MsgBoxStyle.Exclamation, Title)

                    Text1.Focus()

                Else
                    ' A hidden picture11 means the box was reached without the click that shows
                    ' it, so Enter just moves on to Text3. After a click, Enter also hides
                    ' picture10 and picture11, sets the hint for Text3 and closes Form21 before
                    ' moving on.
                    If Picture11.Visible = False Then
                        Text3.Enabled = True
                        Text3.Focus()
                    Else
                        Picture10.Visible = False
                        Picture11.Visible = False

                        If fCastIng = True And portu = False Then
                            STA70.Text = "To place value superior at 20, without units"
                        ElseIf fCastIng = False And portu = False Then
                            STA70.Text = " Colocar cifra superior a 20, sin unidades  "
                        ElseIf fCastIng = False And portu = True Then
                            STA70.Text = " Insere cifra superior a 20, sim unidades  "
                        End If

                        Text3.Enabled = True
                        ' Form21 is closed before focus moves, so a help sheet opened by
                        ' double-clicking Text1 does not stay open over the next field.
                        Form21.Close() : Text3.Focus()


                    End If
                End If

            ' Esc puts 10 in the box whatever was typed, and the Leave handler keeps it
            ' because 10 lies in range.
            Case System.Windows.Forms.Keys.Escape
                ' When picture11 is hidden, Esc shows picture10, so Text1_Leave sees picture10
                ' visible and does not skip its picture toggle. When picture11 is visible, Esc
                ' hides both pictures instead.
                If Picture11.Visible = False Then
                    Picture10.Visible = True

                    If fCastIng = True Then
                        STA70.Text = "To place value superior at 20, without units"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = " Colocar cifra superior a 20, sin unidades  "
                    ElseIf fCastIng = False And portu = True Then
                        STA70.Text = " insere cifra superior a 20, sim unidades  "
                    End If

                    ' Assigning the number 10 to Text stores the string "10" through Visual
                    ' Basic's implicit conversion.
                    Text1.Text = 10
                    Text3.Enabled = True
                    Text3.Focus()

                Else
                    Picture10.Visible = False
                    Picture11.Visible = False

                    If fCastIng = True Then
                        STA70.Text = "To place value superior at 20, without units"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = " Colocar cifra superior a 20, sin unidades  "
                    ElseIf fCastIng = False And portu = True Then
                        STA70.Text = " insere cifra superior a 20, sim unidades  "
                    End If

                    Text1.Text = 10
                    Text3.Enabled = True : Text3.Focus()


                End If

        End Select
        ' The possibly changed code is written back, and a code of 0 marks the key as handled so
        ' the text box does not insert it.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
        Label24.Visible = False

        ' Val reads the leading number and returns 0 for empty or non-numeric text, so the 1 to 10
        ' check also catches those cases: "" and "abc" become 10, "15" becomes 10, and "3.5" is
        ' kept. Writing H back makes the box show the normalised value. H is not declared in this
        ' method, so it holds whatever the last Leave handler stored.
        H = Val(Text1.Text)
        If H < 1 Or H > 10 Then H = 10
        Text1.Text = H

        ' With picture1 and picture10 both hidden, the toggle below is skipped and only the final
        ' check runs.
        If Picture1.Visible = False And Picture10.Visible = False Then

            GoTo etiqueta5

        End If

        ' In a single-line If, both statements after Else belong to the Else: a visible picture6
        ' is hidden, and otherwise picture1 and image2 are shown.
        If Picture6.Visible = True Then Picture6.Visible = False Else Picture1.Visible = True : image2.Visible = True
etiqueta5:
        ' After the line above, picture6 is never visible, so this reset can fire only when the
        ' jump skipped that line; it then hides all four pictures at once.
        If Picture6.Visible = True And Picture11.Visible = True Then
            Picture6.Visible = False
            Picture11.Visible = False
            Picture10.Visible = False
            Picture1.Visible = False
        End If


    End Sub
    Private Sub Text1_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove

        status1.Visible = True
        ' This handler requires portu to be False for English; with both flags True, nothing here
        ' changes the texts.
        If fCastIng = True And portu = False Then

            status1.Text = " Maximum allowed variation of quiescent current  to ambient temperature"
            SSPanel1.Text = "QIc is quiet current Collector-Emmiter without entrance sign," & vbLf & " Delta QIC is the variation of that current, in percentage, with the changes of ambient temperature"
            STA70.Text = "With Enter or Esc the design of an amplifier begins 'Class A', feedback for current, polarized by Base."

        ElseIf portu = True And fCastIng = False Then

            status1.Text = " Máxima variação permitida da corrente em reposo(quiescente), a temperatura ambiente" & vbLf & "Dublê clica do Mouse é Ajuda..."
            SSPanel1.Text = "QIc é corrente de reposo, ponto quiescente (quiescent, motionless), corrente Coletor Emissor sim sinal de entrada, " & vbLf & "Delta QIC é a variação da corrente em porcentagem, acorde aos câmbios da temperatura ambiente"
            STA70.Text = "Com Enter ou Esc começa o desenho de um amplificador 'Classe A', realimentado por corrente, polarizado por base...."

        ElseIf fCastIng = False And portu = False Then

            status1.Text = " Máxima variación permitida de corriente de reposo, a temperatura ambiente" & vbLf & "Doble click del Mouse es Ayuda..."
            SSPanel1.Text = "QIc es corriente de reposo, corriente Colector-Emisor sin señal de entrada, " & vbLf & "DeltaQIC es la variación de esa corriente en porcentaje, con los cambios de temperatura ambiente"
            STA70.Text = "Con Enter ó Esc comienza el diseño de un amplificador 'Clase A', realimentado por corriente, polarizado por base."

        End If

        ' status1 is shown above and hidden again here whenever picture2 or picture7 is visible,
        ' so the tooltip appears only while both circuit pictures are hidden.
        If Picture2.Visible = True Or Picture7.Visible = True Then status1.Visible = False

    End Sub
    ''' <summary>
    ''' Only Text10's Tag is set to 1 and the other listed boxes get 0. Text10_Enter and
    ''' Text11_Click use the same pattern for their own box.
    ''' </summary>
    Private Sub Text10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.Click
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 0
        Text10.Tag = 1


        Text17.Tag = 0
        Text13.Tag = 0

    End Sub
    ''' <summary>
    ''' Sets the Tag to 1 before totales() runs, as the SSCommand3 and Text11 double clicks do
    ''' before their own calls.
    ''' </summary>
    Private Sub Text10_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.DoubleClick
        Text10.Tag = 1
        totales()
    End Sub
    Private Sub Text10_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.Enter
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 0
        Text10.Tag = 1
        Text17.Tag = 0
        Text13.Tag = 0

        ' Because of the else-if order, Portuguese is chosen only when fCastIng is False, and the
        ' last branch covers every case left.
        If fCastIng = True Then
            SSPanel1.Text = " The value of stability (S) it is assigned among 1 at 10 and it will fix the value of the resistor Rb2."
        ElseIf portu = True Then
            SSPanel1.Text = " O valor de estabilidade (S) asina-se entre 1 a 10 e fixa o valor do resistor Rb2."
        ElseIf fCastIng = False Then
            SSPanel1.Text = " El valor de estabilidad (S) se asigna entre 1 a 10 y fijará el valor del resistor Rb2."
        End If

    End Sub
    ''' <summary>
    ''' Enter and Esc both move focus to Text11, which makes Text10_Leave validate the value. Esc
    ''' first replaces the value with 10, which lies within that handler's 1 to 20 range.
    ''' </summary>
    Private Sub Text10_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text10.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = LePuCo(KeyAscii)
        modificado = True

        Select Case KeyAscii
            Case System.Windows.Forms.Keys.Enter
                Text11.Enabled = True
                Text11.Focus()

                If fCastIng = True And portu = False Then
                    STA70.Text = "Specification circuital that indicates those ' TIMES ' that should amplify the circuit the entrance sign"
                ElseIf portu = True And fCastIng = False Then
                    STA70.Text = " Especificaçao circuital que indica as quantidades que deve amplificar o circuito a sinal de entrada "
                ElseIf fCastIng = False And portu = False Then
                    STA70.Text = " Especificación circuital que indica las 'VECES' que debe amplificar el circuito la señal de entrada "
                End If


            Case System.Windows.Forms.Keys.Escape

                Text10.Text = 10
                Text11.Enabled = True
                Text11.Focus()
                If fCastIng = True And portu = False Then
                    STA70.Text = "Specification circuital that indicates those ' TIMES ' that should amplify the circuit the entrance sign"
                ElseIf portu = True And fCastIng = False Then
                    STA70.Text = " Especificaçao circuital que indica a quantidad que deve amplificar o circuito a sinal da entrada "
                ElseIf fCastIng = False And portu = False Then
                    STA70.Text = " Especificación circuital que indica las 'VECES' que debe amplificar el circuito la señal de entrada "
                End If
                status40.Visible = False


        End Select
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub Text10_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text10.Leave
        Text10.Tag = 0
        ' An empty box gets no default. The message is shown and focus goes to Text9 rather than
        ' back to Text10, so Text10 stays empty. Non-empty text goes through Val, so "25", "0" and
        ' "abc" all become 10, while "12" is kept.
        If Text10.Text = "" Then
            Dim Str As Object
            If fCastIng = True Then
                Str = " Place a number..."
            ElseIf portu = True Then
                Str = "você deve colocar um número..."
            ElseIf fCastIng = False Then
                Str = "Debe colocar una cifra..."
            End If
            Dim Title As String
            Title = "Error"

            MsgBox(Str, MsgBoxStyle.Exclamation, Title)

            Text9.Focus()

        Else
            H = Val(Text10.Text)
            If H < 1 Or H > 20 Then H = 10
            Text10.Text = H
        End If
    End Sub
    Private Sub Text10_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text10.MouseMove

        ' status1 gives the range 1 to 20, which matches the check in Text10_Leave.
        status1.Visible = True
        If fCastIng = True Then
            status1.Text = " Stability  " & vbLf & "      1 a 20 "
        ElseIf portu = True Then
            status1.Text = " Fator do estabilidad," & vbLf & "      1 a 20 "
        ElseIf fCastIng = False Then
            status1.Text = " Factor de estabilidad," & vbLf & "      1 a 20 "
        End If


        If fCastIng = True Then
            SSPanel1.Text = " The value of stability (S) it is assigned among 1 at 10 and it will fix the value of the resistor Rb2."
        ElseIf portu = True Then
            SSPanel1.Text = " O valor do estabilidad (S)  asigna-se entre 1 a 10 e fixará o valor do resistor Rb2."
        ElseIf fCastIng = False Then
            SSPanel1.Text = " El valor de estabilidad (S) se asigna entre 1 a 10 y fijará el valor del resistor Rb2."
        End If


    End Sub
    ''' <summary>
    ''' The string indexer looks up a control named SSCommand1 among Form21's own controls. If none
    ''' has that name it returns Nothing, and setting Visible raises an exception. The Tags then
    ''' mark Text11 as the current box.
    ''' </summary>
    Private Sub Text11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.Click

        Form21.Controls("SSCommand1").Visible = True

        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 1
        Text12.Tag = 0
        Text10.Tag = 0
        Text17.Tag = 0
    End Sub
    Private Sub Text11_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.DoubleClick
        Text11.Tag = 1
        totales()
    End Sub
    ''' <summary>
    ''' Only the Text11 and Text10 Tags are touched here. The button hidden is this form's
    ''' SSCommand1, whose click opens the design guide, while SSPanel1 is shown to carry the hint.
    ''' </summary>
    Private Sub text11_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles text11.Enter
        Text11.Tag = 1 : Text10.Tag = 0
        SSPanel1.Visible = True : SSCommand1.Visible = False
        If fCastIng = True Then
            SSPanel1.Text = "It proves of placing high values of gain, by way of didactic exercise..."
        ElseIf portu = True Then
            SSPanel1.Text = " Faz o teste de colocar valores elevados de ganancia (Vg) ..."
        ElseIf fCastIng = False Then
            SSPanel1.Text = " Pruebe de colocar valores elevados de ganancia, a modo de ejercicio didactico..."
        End If
    End Sub
    Private Sub Text11_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text11.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = LePuCo(KeyAscii)
        modificado = True

        Select Case KeyAscii
            ' Enter reveals ER and the statu18 and statu19 labels, enables Text17 and makes STA70
            ' visible again, undoing a click on sta70.
            Case System.Windows.Forms.Keys.Enter
                status40.Visible = False : ER.Visible = True : statu19.Visible = True : statu18.Visible = True
                Text17.Enabled = True : Text17.Focus() : STA70.Visible = True
                If fCastIng = True And portu = False Then
                    STA70.Text = "Value of RL that completes together with Rlw the necessary load value to obtain the specified Vg (gain)"
                ElseIf fCastIng = False And portu = False Then
                    STA70.Text = " Valor de RL que cumple junto con Rlw el valor de carga necesario para obtener la Vg especificada"
                ElseIf portu = True And fCastIng = False Then
                    STA70.Text = " O Valor do RL que junto com Rlw é o valor de carga necessário para obter a Vg especificada"
                End If

                status40.Visible = False
            ' Esc sets the gain to 5 and leaves STA70's visibility as it is. It closes Form21 only
            ' after focus has moved to Text17.
            Case System.Windows.Forms.Keys.Escape
                sta2.Visible = False : status40.Visible = False

                If fCastIng = True And portu = False Then
                    STA70.Text = "Value of RL that completes together with Rlw the necessary load value to obtain the specified Vg (gain)"
                ElseIf fCastIng = False And portu = False Then
                    STA70.Text = " Valor de RL que cumple junto con Rlw el valor de carga necesario para obtener la Vg especificada"
                ElseIf portu = True And fCastIng = False Then
                    STA70.Text = " O Valor do RL que junto com Rlw é o valor de carga necessário para obter a Vg especificada"
                End If



                statu18.Visible = True : statu19.Visible = True
                Text11.Text = 5
                Text17.Enabled = True
                Text17.Focus()
                Form21.Close()
        End Select
        ' Uses the same write-back as the other KeyPress handlers: a code of 0 suppresses the key.
        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
