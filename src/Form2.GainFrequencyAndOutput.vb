' Form2's boxes Text11 (Vg), Text12 (fo), Text13 (Eopp) and Text14 (Ein).
Option Strict Off
Option Explicit On
Imports System.Math
Imports System
Imports VB = Microsoft.VisualBasic
Partial Public Class Form2
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the gain Vg when the box loses focus, then works back from it to the AC load Rlac
    ''' and to the resistor Rl that, in parallel with Rlw, gives that Rlac. Example: Vg = 10, Text8
    ''' = 2 and Text9 = 4.7 give Rlac = 10 * 12.5 = 125 ohms and Rlw = 4700 ohms, so Rl = 4700 * 125
    ''' / 4575, about 128.4 ohms. That is below 0.501 K, so the circuit is flagged as not workable
    ''' and focus goes to Text8.
    ''' </summary>
    Private Sub text11_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text11.Leave
        SSCommand1.Visible = True
        ' A Tag of 0 clears this box's mark as the current box. The Click and Enter handlers of
        ' the other boxes set their own Tag to 1 the same way.
        Text11.Tag = 0
        Dim Refer As String
        Dim Answer As Object

        If (Text11.Text) = "" Then 'clear control
            If fCastIng = True Then
                Refer = " Place a number..."
            ElseIf portu = True Then
                Refer = "você deve colocar um número..."
            Else
                If fCastIng = False Then Refer = "Debe colocar una cifra..."
            End If
            Dim Title As String
            Title = "Error"
            MsgBox(Refer, VB.MsgBoxStyle.Exclamation, Title)
            Text11.Focus()
        Else
            ' Val returns 0 for text that does not start with a number, so empty-looking or
            ' non-numeric input falls into the "below 1" case and becomes a gain of 5.
            H = VB.Val(Text11.Text)
            If H < 1 Then H = 5
            Text11.Text = H
            ' Chooses how the emitter term is computed from which circuit pictures are visible. If
            ' neither condition matches, Rlac keeps whatever value it held before and the later
            ' steps use that.
            If ((Picture1.Visible = True) And (Picture6.Visible = False)) Or ((Picture11.Visible = False) And (Picture10.Visible = True) And (Picture1.Visible = False) And (Picture6.Visible = False)) Then 'Cuando es autopolarizado por resistencia.
                ' The emitter term here is 25 divided by the value in Text8. With Option Strict
                ' Off, both text boxes are converted to numbers implicitly, so Text8 must hold a
                ' valid number.
                Rlac = (Text11.Text) * (25 / Text8.Text)
            ElseIf ((Picture1.Visible = False) And (Picture6.Visible = False)) Or ((Picture11.Visible = False) And (Picture10.Visible = False) And (Picture1.Visible = False) And (Picture6.Visible = False)) Then 'Capacitor desacoplado
                ' In this layout the emitter term is the resistance typed in Text15, used directly
                ' in ohms.
                Rlac = (Text11.Text) * (Text15.Text)
            End If
            statu18.Text = " (Rlac)=           " & Rlac & "  ohms"
            ' Text9 is entered in kilo-ohms, so it is scaled to ohms to match Rlac.
            Rlw = (Text9.Text) * 1000
            ' Rl = Rlw * Rlac / (Rlw - Rlac) only gives a positive, finite resistor when Rlw is
            ' larger than Rlac. A margin under 0.1 ohm is therefore rejected before the division,
            ' and the user is sent back to Text8.
            If (Rlw - Rlac) < 0.1 Then
                If fCastIng = True And portu = False Then
                    Refer = MsgBox("Enough current doesn't circulate..., prove to elevate QIc or to diminish Vg..", 0, "Error, RL is of very high value")
                ElseIf fCastIng = False And portu = False Then
                    Refer = MsgBox("No circula suficiente corriente..., pruebe elevar QIc o disminuir Vg..", 0, "Error, RL es de muy elevado valor")
                ElseIf portu = True And fCastIng = False Then
                    Refer = MsgBox("Não é suficiente corrente..., tente elevar QIc ou diminuir Vg..", 0, "Erro, RL é de muito elevado valor")
                End If
                Text8.Enabled = True
                Text8.Focus()
            Else
                ' This is the inverse of the parallel formula: the resistor that, placed in
                ' parallel with Rlw, yields Rlac.
                Rl = ((Rlw * Rlac) / (Rlw - Rlac))
                ' Fix truncates toward zero, so the status shows whole kilo-ohms only. For
                ' example, 587.3 ohms displays as 0 K, while Text17 keeps the fractional value.
                statu19.Text = "    " & Fix(Rl / 1000) & " K " & " "
                Text17.Text = CSng(Rl / 1000)
                ' A result under about half a kilo-ohm hides Text18 and Text15 and shows the
                ' explanation in status40. Processing continues into the next check rather than
                ' stopping here.
                If (Rl / 1000) < 0.501 Then
                    Text18.Visible = False
                    Text15.Visible = False
                    status40.Visible = True
                    If fCastIng = True Then
                        status40.Text = "It is impossible to continue the circuit, the obtained RL doesn't complete the necessary conditions for the C.A. and C.C" & vbLf & " QIc diminishes or call to a new circuit"
                        Answer = MsgBox("It is advisable to elevate the value of the gain Vg", 0, "Error ")
                    ElseIf fCastIng = False And portu = False Then
                        status40.Text = "Es imposible proseguir el circuito, la RL obtenida no cumple las condiciones necesarias para la C.A. y C.C. " & vbLf & " Disminuya QIc ó llame a un nuevo circuito"
                        Answer = MsgBox("Es aconsejable elevar el valor de la ganancia Vg", 0, "Error ")
                    ElseIf portu = True And fCastIng = False Then
                        status40.Text = "Não pode prosseguir o circuito, o RL obtida no cumpre as condiciones necessárias para  C.A. e C.C. " & vbLf & " Diminua QIc ou comece  um novo circuito"
                        Answer = MsgBox("é melhor diminuir Rlw ou Vg", 0, "Erro ")
                    End If
                    Text8.Enabled = True
                    Text8.Focus()
                End If
                ' This block runs whenever Picture1 is visible, whatever Rl is. With Picture10 it
                ' runs only for a small positive Rl below 0.01 K. In both cases it hides status40
                ' again and returns focus to Text8.
                If (Picture1.Visible) Or (Picture10.Visible And (Rl / 1000) < 0.01 And (Rl / 1000) > 0) Then
                    If fCastIng = True And portu = False Then
                        Answer = MsgBox("It is advisable to elevate the value of the gain Vg ", 0, " Error ")
                    ElseIf fCastIng = False And portu = False Then
                        Answer = MsgBox("Es aconsejable elevar el valor de la ganancia Vg", 0, "Error ")
                    ElseIf portu = True And fCastIng = False Then
                        status40.Text = "Não pode prosseguir o circuito, o RL obtida no cumpre as condiciones necessárias para  C.A. e C.C. " & vbLf & " Diminua QIc ou comece  um novo circuito"
                        Answer = MsgBox("é melhor diminuir Rlw ou  aumentar Vg", 0, "Erro ")
                    End If
                    status40.Visible = False
                    Text8.Focus()
                    ' A second message is shown for Picture1, or for Picture10 when Rl is zero or
                    ' negative. Otherwise status40 is simply hidden.
                    If (Picture1.Visible) Or (Picture10.Visible And ((Rl / 1000) <= 0)) Then
                        If fCastIng = True And portu = False Then
                            Answer = MsgBox("It is advisable to elevate the value of the gain Vg ", 0, " Error ")
                        ElseIf fCastIng = False And portu = False Then
                            Answer = MsgBox("Es aconsejable elevar el valor de la ganancia Vg", 0, "Error ")
                        ElseIf portu = True And fCastIng = False Then
                            status40.Text = "Não pode prosseguir o circuito, o RL obtida no cumpre as condiciones necessárias para  C.A. e C.C. " & vbLf & " Diminua QIc ou comece  um novo circuito"
                            Answer = MsgBox("é melhor aumentar Rlw ou Vg", 0, "Erro ")
                            status40.Visible = False
                            Text8.Focus()
                        End If
                    Else
                        status40.Visible = False
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows hover help for the gain box. The language is chosen from fCastIng first, then portu,
    ''' with Spanish as the fallback, the same order used by the other help handlers.
    ''' </summary>
    Private Sub text11_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text11.MouseMove

        status1.Visible = True
        SSPanel1.Visible = True
        If fCastIng = True Then
            status1.Text = " More Times that the entrance voltage is amplified, (Ein) regarding output, (Eopp)"
        ElseIf portu = True Then
            status1.Text = " As vezes que é amplificada a tensão na entrada, (Ein) respeito da saída,(Eopp)"
        ElseIf fCastIng = False Then
            status1.Text = " Veces que se amplifica la tensión de entrada, (Ein) respecto de salida,(Eopp)"
        End If
        If fCastIng = True Then
            SSPanel1.Text = "It proves of placing high values of gain, by way of didactic exercise..."
        ElseIf portu = True Then
            SSPanel1.Text = " Faz a prova de colocar valores maiores de ganância,(Vg) a modo de exercício didático..."
        ElseIf fCastIng = False Then
            SSPanel1.Text = " Pruebe de colocar valores elevados de ganancia, a modo de ejercicio didactico..."

        End If
    End Sub

    ''' <summary>
    ''' Marks Text12 as the current box by giving it Tag 1 and clearing the Tag of each of the other
    ''' listed boxes.
    ''' </summary>
    Private Sub Text12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.Click
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 1
        Text10.Tag = 0
        Text17.Tag = 0
    End Sub

    ''' <summary>
    ''' Sets the Tag before calling totales, so Text12 is flagged as current when that routine runs.
    ''' </summary>
    Private Sub Text12_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.DoubleClick
        Text12.Tag = 1
        totales()
    End Sub

    ''' <summary>
    ''' On entry to the frequency box, the other inputs are disabled. The gain is then recomputed in
    ''' the opposite direction: from Rl (Text17) and Rlw (Text9), both in kilo-ohms, to Rlac, and
    ''' then Vg = Rlac / emitter term, which is written back to Text11.
    ''' </summary>
    Private Sub Text12_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.Enter
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 1
        Text10.Tag = 0
        Text17.Tag = 0
        Text16.Enabled = False
        Text2.Enabled = False
        Text5.Enabled = False
        Text6.Enabled = False
        Text7.Enabled = False
        Text19.Enabled = False
        Text18.Enabled = False
        Text13.Enabled = False
        Text14.Enabled = False
        ' Unlike text11_Leave, all resistances here stay in kilo-ohms. This is why the emitter
        ' term below is divided by 1000.
        Rl = VB.Val(Text17.Text)
        Rlw = VB.Val(Text9.Text)
        ' This is the ordinary parallel combination. Example: Rl = 0.5 and Rlw = 4.7 give 2.35 /
        ' 5.2, about 0.452 K.
        Rlac = ((Rlw * Rl) / (Rlw + Rl))
        statu18.Visible = True
        statu18.Text = "Rlac = " & CDec(Rlac) & " K"
        res.Text = VB.Val(Text15.Text)
        ' The emitter term is 25 / Text8 scaled to kilo-ohms, or Text15 in kilo-ohms. Continuing
        ' the example with Text8 = 2: pi = 0.0125, so Vg = 0.452 / 0.0125, about 36.15.
        If Picture10.Visible = True Or Picture1.Visible = True Then
            pi = 25 / Text8.Text / 1000
        Else
            pi = (res.Text) / 1000
        End If
        Vg = (Rlac) / pi
        Text11.Text = CDec(Vg)
    End Sub

	''' <summary>
	''' The key code first passes through LePuCo, and the rest of the handler works on the value it
	''' returns. Enter moves on to the Eopp box with a hint. Escape does the same but also loads the
	''' default frequency.
	''' </summary>
	Private Sub Text12_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text12.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = LePuCo(KeyAscii)
		' modificado is set on every keystroke, not only on Enter or Escape.
		modificado = True
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.Enter
                    statu18.Visible = False
                    If fCastIng = True And portu = False Then
                        STA70.Text = "Without fact of peak - peak voltage  in the output it presses Esc and place the effective value (r.m.s.) of the entrance sign. Eopp should not overcome double the voltage ERL"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = " Sin dato de tensión pico - pico  en la salida pulse Escape y coloque el valor eficaz de la senal de entrada .      Eopp no debe superar el doble de la tensión ERL"
                    ElseIf portu = True And fCastIng = False Then
                        STA70.Text = " Sem dado de tensão pico - pico  na saída pulse Escape e insere o valor eficaz da sinal de entrada .      Eopp não deve superar o dobro da tensã ERL"
                    End If
                    Text13.Enabled = True
                    Text13.Focus()
            Case System.Windows.Forms.Keys.Escape
                    statu18.Visible = False
                    If fCastIng = True Then
                        STA70.Text = "Without fact of peak - peak voltage  in the output it presses Esc and place the effective value (r.m.s.) of the entrance sign. Eopp should not overcome double the voltage ERL"
                    ElseIf fCastIng = False Then
                        STA70.Text = " Sin dato de tensión pico - pico  en la salida pulse Escape y coloque el valor eficaz de la senal de entrada .      Eopp no debe superar el doble de la tensión ERL"
                    ElseIf portu = True Then
                        STA70.Text = " Sem dado da tensão pico - pico  em a saída pulse Escape e coloque o valor eficaz da sinal de entrada .      Eopp não deve superar o dobro da tensão ERL"
                    End If
                    ' 20 is the same default that Text12_Leave substitutes for values below 1.
                    Text12.Text = 20

                    Text13.Enabled = True
                    Text13.Focus()
        End Select
		' The possibly changed code is written back to the event. A code of 0 marks the key as
		' handled so the box does not receive it.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' An empty frequency box shows the error and sends focus to Text11. A value below 1, including
    ''' non-numeric text that Val reads as 0, is replaced by 20.
    ''' </summary>
    Private Sub Text12_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text12.Leave
        Dim Refer As String
        If (Text12.Text) = "" Then 'clear control
            If fCastIng = True Then
                Refer = " Place a number..."
            ElseIf portu = True Then
                Refer = "você deve colocar um número..."
            Else
                If fCastIng = False Then Refer = "Debe colocar una cifra..."
            End If
            Dim Title As String
            Title = "Error"
            MsgBox(Refer, VB.MsgBoxStyle.Exclamation, Title)
            Text11.Focus()
        Else
            H = VB.Val(Text12.Text)
            If H < 1 Then H = 20
            Text12.Text = H
            Fo = Fo
        End If
    End Sub

	''' <summary>
	''' Hover help for the lowest frequency of interest. The non-English texts add that the gain
	''' amplitude falls by 10 % at that frequency.
	''' </summary>
	Private Sub Text12_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text12.MouseMove
		status1.Visible = True
        If fCastIng = True Then
            status1.Text = " Smaller frequency of interest"
            SSPanel1.Text = "Smaller frequency of interest"
        ElseIf portu = True Then
            status1.Text = " Menor frequência de interes "
            SSPanel1.Text = "Nesta frequência a amplitude da ganância diminuirá num 10 %"
        ElseIf fCastIng = False Then
            status1.Text = " Menor frecuencia de interes "
            SSPanel1.Text = "A esta frecuencia la amplitud de la ganancia disminuira en un 10 %"

        End If
    End Sub

    ''' <summary>
    ''' Same Tag marking as Text12_Click, with Text13 as the current box.
    ''' </summary>
    Private Sub Text13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.Click
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 0
        Text10.Tag = 0
        Text17.Tag = 0
        Text13.Tag = 1
    End Sub

    Private Sub Text13_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.DoubleClick
        Text13.Tag = 1
        totales()
    End Sub

    ''' <summary>
    ''' Marks Text13 as current and shows the hint for entering Eopp peak-to-peak, or pressing Esc
    ''' when it is unknown.
    ''' </summary>
    Private Sub Text13_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.Enter
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text12.Tag = 0
        Text10.Tag = 0
        Text17.Tag = 0
        Text13.Tag = 1
        If fCastIng = True Then
            SSPanel1.Text = "Voltage of exit sign in value Peak - Peak, of not possessing this fact, Esc..."
        ElseIf fCastIng = False And portu = False Then
            SSPanel1.Text = "Tensión de señal de salida en valor Pico - Pico, de no poseer este dato , pulse Esc..."
        ElseIf portu = True And fCastIng = False Then
            SSPanel1.Text = "Tensão da sinal da saída em valor Pico - Pico, de não ter o dado , puxe Esc..."
        End If
    End Sub

	''' <summary>
	''' The local Rl declared here, and the local Rlac declared under Enter, hide the form-level
	''' variables of the same names. The values computed in this handler therefore do not change
	''' what text11_Leave or Text12_Enter stored.
	''' </summary>
	Private Sub Text13_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text13.KeyPress
		Dim RacIn, Rl
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = LePuCo(KeyAscii)
		modificado = True
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.Enter
                    Dim Rlac, Refer
                    statu21.Visible = True
                    ' Values under 0.00001, including empty or non-numeric text, become 1. This
                    ' means Text13 is always positive from here on.
                    H = VB.Val(Text13.Text)
                    If H < 0.00001 Then H = 1
                    Text13.Text = H
                    ' Vg times the Text15 resistance, with Text9 scaled from kilo-ohms to ohms.
                    ' The next line applies the same inverse parallel formula used for Rl in
                    ' text11_Leave.
                    RacIn = VB.Val(Text11.Text) * VB.Val(Text15.Text)
                    B = VB.Val(Text9.Text) * 1000
                    Rlac = (B * RacIn) / (B - RacIn)
                    ' Despite its name, this local Rl is a voltage: Text8 times Text17. The
                    ' warning compares it with half of Eopp. Example: 2 * 0.5 = 1, and Eopp = 4
                    ' gives 1 < 2, so the user is sent back to Text12.
                    Rl = VB.Val(Text8.Text) * VB.Val(Text17.Text)
                    If Rl < (VB.Val(Text13.Text) / 2) Then
                        Text12.Enabled = True
                        Text12.Focus()
                        If fCastIng = True Then
                            Refer = MsgBox("Minimum Voltage of RL should be half of Eopp.               Solution: Vg Rises or Eopp diminish", 0, "Voltage Resistor very low RL")
                        ElseIf fCastIng = False Then
                            Refer = MsgBox("Tensión mínima de RL debe ser la mitad de Eopp.            Solucion: Eleve Vg o disminuya Eopp", 0, "tensión Resistor RL  muy baja")
                        ElseIf portu = True Then
                            Refer = MsgBox("Tensão mínima de RL deve ser a metade de Eopp.            Solucione: Eleve Vg ou diminua Eopp", 0, "tensã Resistor RL  muito baixa")
                        End If
                    ElseIf VB.Val(Text13.Text) > 0 Then
                        Text16.Enabled = True
                        Text16.Focus()
                        Text14.Text = CDec(((VB.Val(Text13.Text)) / 2) * (0.707) / VB.Val(Text11.Text))

                    ElseIf CDbl(Text13.Text) < 3 Then
                        Eq = 3 'la caida minima de tensión en RE
                        If (Not Picture11.Visible = True) And Picture10.Visible = True Then
                            Label19.Visible = False
                            ' In every Es(min) branch, the status shows Text17 + Text13 + 1 volts,
                            ' whatever value es receives.
                            statu21.Text = " Es(min) =  " & CSng((VB.Val(Text17.Text)) + VB.Val(Text13.Text) + 1) & " V "
                        Else
                            es = Eq + (VB.Val(Text15.Text) * VB.Val(Text8.Text) / 1000) + Rl
                            statu21.Text = " Es(min) =  " & CSng((VB.Val(Text17.Text)) + VB.Val(Text13.Text) + 1) & " V "
                        End If
                    ElseIf VB.Val(Text13.Text) >= 3 Then
                        Eq = (CDbl(Text13.Text)) + 1
                        If (Not Picture11.Visible = True) And Picture10.Visible = True Then
                            es = Eq + (Rl)
                            statu21.Text = " Es(min) =  " & CSng((VB.Val(Text17.Text)) + VB.Val(Text13.Text) + 1) & " V "
                        Else
                            es = Eq + (VB.Val(Text15.Text) * VB.Val(Text8.Text) / 1000) + Rl
                            statu21.Text = " Es(min) =  " & CSng((VB.Val(Text17.Text)) + VB.Val(Text13.Text) + 1) & " V "
                        End If
                    End If
                    ' This hint is shown after Enter whichever branch ran above. It tells the user
                    ' to enter a supply voltage above the minimum, or press Esc for 25 V.
                    If fCastIng = True And portu = False Then
                        STA70.Text = " It places superior values to the minimum voltage...                             Esc.., predetermined value of 25 volts"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = " Coloque cifra superior a la tensión mínima...                                   Esc.., valor predeterminado de 25 voltios"
                    ElseIf fCastIng = False And portu = True Then
                        STA70.Text = " Coloque uma cifra superior á tensão mínima...                                   Esc.., valor predeterminado de 25 volts"
                    End If

			' Escape means Eopp is unknown. The box is set to 1 and focus moves to Text14, so Ein
			' can be entered and Eopp derived from it.
			Case System.Windows.Forms.Keys.Escape
                    If fCastIng = True And portu = False Then
                        STA70.Text = "                                                                               Pulses Enter, or modify  the wanted value, then... ENTER"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = "                                                                               Pulse Enter, o modifique al valor deseado, luego...  ENTER"
                    ElseIf fCastIng = False And portu = True Then
                        STA70.Text = "                                                                               Pulse Enter, ou modifique o valor desejado, logo...  ENTER"
                    End If
                    statu21.Visible = False
                    Text13.Text = 1
                    Text14.Enabled = True
                    Text14.Focus()
        End Select
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    ''' <summary>
    ''' Only the empty case is handled here. An empty Eopp shows the error and re-enables Text12 and
    ''' moves focus to it.
    ''' </summary>
    Private Sub Text13_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text13.Leave
        Dim Refer As String
        If (Text13.Text) = "" Then 'clear control
            Dim Title As String
            If fCastIng = True Then
                Refer = " Place a number..."
            ElseIf portu = True Then
                Refer = "você deve colocar um número..."
            Else
                If fCastIng = False Then Refer = "Debe colocar una cifra..."
            End If

            Title = "Error"
            MsgBox(Refer, VB.MsgBoxStyle.Exclamation, Title)
            Text12.Enabled = True
            Text12.Focus()
        End If
    End Sub

	''' <summary>
	''' Hover help for the peak-to-peak output voltage. Here Portuguese is checked before Spanish,
	''' as in the other help handlers.
	''' </summary>
	Private Sub Text13_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text13.MouseMove
        status1.Visible = True
        If fCastIng = True Then
            SSPanel1.Text = "Exit voltage  sign in value Peak - Peak, if  not possessing this fact, Esc..."
        ElseIf portu = True Then
            SSPanel1.Text = "Tensão de sinal de saída em valor Pico - Pico, de não ter está informação , pulse Esc..."
        ElseIf fCastIng = False Then
            SSPanel1.Text = "Tensión de señal de salida en valor Pico - Pico, de no poseer este dato , pulse Esc..."
        End If
        If fCastIng = True Then
            status1.Text = " Maximum voltage of output   pick to pick, Without data... Esc."
        ElseIf portu = True Then
            status1.Text = "Tensão de sinal de saída em valor Pico - Pico, de não ter está informação , pulse Esc..."
        ElseIf fCastIng = False Then
            status1.Text = " Máxima tensión de salida pico a pico" & vbLf & " Sin datos...Esc."
        End If
	End Sub

	''' <summary>
	''' Shows the hint for the input r.m.s. voltage, or asks for Eopp to be given instead.
	''' </summary>
	Private Sub Text14_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.Enter
        If fCastIng = True Then
            SSPanel1.Text = "Input Voltage sign in value R.M.S., if not possessing this date, put value in Eopp..."
        ElseIf portu = True Then
            SSPanel1.Text = "Tensão de sinal de saída em valor Pico - Pico, de não ter está informação , pulse Esc..."
        ElseIf fCastIng = False Then
            SSPanel1.Text = "Tensión de señal de entrada en valor eficaz, de no poseer este dato, asigne valores a Eopp..."
        End If
    End Sub

	''' <summary>
	''' On Enter, the handler turns the input r.m.s. voltage back into Eopp and then returns focus
	''' to Text13, where pressing Enter runs the RL voltage check.
	''' </summary>
	Private Sub Text14_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text14.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		KeyAscii = LePuCo(KeyAscii)
		modificado = True
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.Enter

                    H = VB.Val(Text14.Text)
                    ' An empty or zero entry defaults to the r.m.s. value of half the peak-to-peak
                    ' swing over the gain, Eopp / 2 * 0.707 / Vg, as Text13 gives it.
                    If H < 0.000001 Then H = (VB.Val(Text13.Text) / 2) * (0.707) / VB.Val(Text11.Text)
                    Text14.Text = H
                    If fCastIng = True Then
                        STA70.Text = " Sin dato de tensión pico - pico  en la salida. pulse Escape y coloque el valor eficaz de la señal de entrada "
                    ElseIf fCastIng = False Then
                        STA70.Text = "                                                                                 Sin dato de tensión pico - pico  en la salida. pulse Escape y coloque el valor eficaz de la senal de entrada "
                    ElseIf portu = True Then
                        STA70.Text = "                                                                                 Sem dado da tensão pico - pico  na saida. pulse Escape e insere o valor eficaz da sinal da entrada "
                    End If
                    statu21.Visible = True
                    ' This is the inverse of the formula in Text13_KeyPress: Eopp = Ein * 1.41 * 2
                    ' * Vg. Example: 0.0391 * 1.41 * 2 * 36.15 is about 3.99, close to the
                    ' original 4. The small difference comes from 1.41 not being exactly 1 /
                    ' 0.707.
                    Text13.Text = CDec(VB.Val(Text14.Text) * (1.41) * 2 * VB.Val(Text11.Text))
                    Text13.Focus()
		End Select
		eventArgs.KeyChar = Chr(KeyAscii)
        ' As in the other key handlers, a code of 0 returned by LePuCo suppresses the keystroke.
        If KeyAscii = 0 Then eventArgs.Handled = True


    End Sub
End Class
