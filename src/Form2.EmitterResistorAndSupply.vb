' Form2's boxes Text14 (Ein), Text15 (Res), Text16 (Es) and Text17 (RL).
Imports System.Drawing.Printing
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs when focus leaves the Ein box (Text14) and normalises what it holds. If the box is
	''' empty, it shows an error in the active language and moves focus to Text13, the previous box,
	''' not back to Text14. Otherwise it parses the text into the shared field H and writes the
	''' cleaned number back.
	''' </summary>
	Private Sub Text14_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text14.Leave
        Dim cad As String
        Dim cad2 As String
        If Text14.Text = "" Then
            ' The language is chosen by checking fCastIng first, then portu, then fCastIng =
            ' False. English wins whenever fCastIng is set, whatever portu holds.
            If fCastIng = True Then
                cad = " Place a number..."
            ElseIf portu = True Then
                cad = "você deve colocar um número..."
            ElseIf fCastIng = False Then
                cad = "Debe colocar una cifra..."
            End If

            cad2 = "Error"

            MsgBox(cad, MsgBoxStyle.Exclamation, cad2)
            Text13.Focus()
        Else

            ' Val reads the leading number and stops at the first character it cannot parse. For
            ' example, "1.5V" gives 1.5 and "abc" gives 0.
            H = Val(Text14.Text)
            ' Anything below 1e-10 becomes 0.001, so the box can never be left holding zero or a
            ' negative number. For example, an entry of "0" or "-2" is shown as 0.001.
            If H < 0.0000000001 Then H = 0.001
            Text14.Text = H
        End If


    End Sub

	''' <summary>
	''' Hover help for Ein. It shows status1 and fills it and SSPanel1 with the rule Vg = Eopp /
	''' Ein. It also notes that Eopp may be given instead when the input voltage is not known.
	''' </summary>
	Private Sub Text14_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text14.MouseMove
		
		
		status1.Visible = True
		If fCastIng = True Then
            status1.Text = " Effective voltage of entrance (r.m.s.) to produce Eopp, according to Vg = Eopp / Ein"
        ElseIf portu = True Then
            status1.Text = " Tensão eficaz da entrada para producir Eopp, acorde      Vg = Eopp / Ein"
        ElseIf fCastIng = False Then
            status1.Text = " Tensión eficaz de entrada para producir Eopp, segun      Vg = Eopp / Ein"
        End If

        If fCastIng = True Then
		SSPanel1.Text = "Input Voltage sign in value R.M.S., if not possessing this date, put value in Eopp..."
        ElseIf portu = True Then
            SSPanel1.Text = "Tensão do sinal da entrada em valor eficaz, de não puser este dato, pode inserir valores a Eopp..."
        ElseIf fCastIng = False Then
            SSPanel1.Text = "Tensión de señal de entrada en valor eficaz, de no poseer este dato, asigne valores a Eopp..."
        End If
    End Sub

	''' <summary>
	''' Marks Text15 as the active box by giving it a Tag of 1. It clears the Tag of the other boxes
	''' that take part in this marking (Text8, Text9, Text10, Text11 and Text17). Text17_Click is
	''' the mirror case.
	''' </summary>
	Private Sub Text15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.Click
		Text15.Tag = 1
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
	End Sub

	''' <summary>
	''' The Tag is set before totales() runs, so Text15 is already marked when totales runs. Form14
	''' is then shown on top of this form.
	''' </summary>
	Private Sub Text15_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.DoubleClick
		Text15.Tag = 1
		totales()
		Form14.Show()
	End Sub

	''' <summary>
	''' The language branches here run in a different order from most handlers. fCastIng selects
	''' English, a clear portu selects Spanish, and Portuguese is reached only when fCastIng is
	''' clear and portu is set.
	''' </summary>
	Private Sub Text15_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.Enter
        If fCastIng Then
            SSPanel1.Text = "The normalized value will make change the quiescent current , but NOT the Voltage of Stability (ERes)"
        ElseIf Not (portu) Then
            SSPanel1.Text = "El valor nomalizado de resistor harâ cambiar la corriente de reposo, pero NO la Tensión de Estabilidad (ERes)"
        ElseIf portu Then
            SSPanel1.Text = "O valor nomalizado do resistor faz cmudar a corrente de reposo, mais NÃO a Tensão de Estabilidade (ERes)"
        End If
	End Sub

    ''' <summary>
    ''' Handles keys in the Res box (Text15). Every key is passed through LePuCo and marks the form
    ''' as modified. Enter validates the value and derives the quiescent current into Text8, then
    ''' moves on to Text9. The work splits on Text21: when Text21 is hidden, the current comes from
    ''' the stability voltage Eres; when it is shown, the current comes from the difference typed in
    ''' Text21.
    ''' </summary>
    Private Sub Text15_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text15.KeyPress
        Dim Vcc As Short
        Dim status As String
        Dim status2 As String
        Dim keyascii As Short = Asc(eventArgs.KeyChar)

        keyascii = LePuCo(keyascii)
        modificado = True

        Select Case keyascii
            ' Keys other than Enter only pass through the filter.
            Case System.Windows.Forms.Keys.Enter
                ' With Text21 hidden, the current follows Qic = Eres / Res.
                If Text21.Visible = False Then

                    H = Val(Text15.Text)
                    ' Values just above zero are raised to 0.01. Zero itself is left alone so that
                    ' the H = 0 check below can report an empty entry.
                    If H < 0.01 And H > 0 Then H = 0.01
                    Text15.Text = CStr(H)
                    ' Eres is recalculated only for resistances strictly between 0.01 and 1. Any
                    ' other value reuses the Eres left in the shared field by earlier code.
                    If H < 1 And H > 0.01 Then
                        Dim VRin As Object = Val(Text8.Text)
                        Dim IeQ As Object = Val(Text4.Text)
                        Dim Gan As Object = Val(Text1.Text)
                        t = Val(Text3.Text)

                        ' Eres is built from t (Text3), IeQ in mA (Text4) and Gan (Text1). For
                        ' example, t = 70, IeQ = 2 and Gan = 10 give ((70 - 20) * 0.002 * 100) /
                        ' 10 = 1.0.
                        Eres = ((t - 20) * (IeQ / 1000) * 100) / Gan

                        ' res shows Eres divided by the Text8 value converted from mA. For
                        ' example, Eres = 1 and Text8 = 5 give 1 / 0.005 = 200.
                        res.Text = CStr(Eres / (VRin / 1000))

                    Else
                        ' Outside the range above, the text is rewritten from H and Label19 is
                        ' hidden. Eres keeps its previous value.
                        Text15.Text = H
                        Label19.Visible = False

                    End If


                    ' The box already shows H, so an empty entry is the 0 that Val gives it.
                    If H = 0 Then
                        If fCastIng = True Then
                            status = " Place a number..."
                        ElseIf portu = True Then
                            status = "você deve colocar um número..."
                        ElseIf fCastIng = False Then
                            status = "Debe colocar una cifra..."
                        End If
                        status2 = "Error"
                        MsgBox(status, MsgBoxStyle.Exclamation, status2)
                        Text15.Focus()
                    Else
                        res.Visible = False
                        statu17.Visible = False
                        ' Qic is in the same unit as Eres / Res, and Text8 shows it times 1000.
                        ' For example, Eres = 1 and Res = 500 give Qic = 0.002, so Text8 shows 2.
                        Qic = Eres / H
                        Text8.Text = CStr(Qic * 1000)
                        VRes.Text = Eres & "  Volt"
                        sta1.Visible = True
                        Text6.Enabled = True
                        ' CShort rounds the Text6 value to a whole number. It throws an overflow
                        ' for values beyond the Short range.
                        Vcc = CShort(Val(Text6.Text))
                        ' The limit is 40 percent of the Text6 value. For example, Text6 = 10
                        ' allows up to 4, so Qic * 1000 = 2 passes, enables Text9 and moves focus
                        ' there. Above the limit, focus stays on Text15.
                        If (Qic * 1000) > Vcc * 0.4 Then

                            If fCastIng = True Then
                                status = MsgBox("Collector current should not overcome 40% of the maxim...", , "Design approach...")
                            ElseIf portu = False Then
                                status = MsgBox("Corriente de colector no debe superar el 40% de la máxima...", , "Criterio de diseño...")
                            ElseIf portu = True Then
                                status = MsgBox("Corrente de coletor não deve superar o 40% da máxima...", , "Critério do desenho...")
                            End If
                            Text15.Focus()
                        Else
                            Text9.Enabled = True
                            Text9.Focus()
                            If fCastIng = True Then
                                STA70.Text = "      Specification circuital...        Esc...predetermined value"
                            ElseIf portu = False Then
                                STA70.Text = "      Especificación circuital...       Esc...valor predeterminado "
                            ElseIf portu = True Then
                                STA70.Text = "      Especificação do circuito...       Esc...valor predeterminado "
                            End If
                        End If
                    End If

                Else
                    ' With Text21 visible, the current is Dif / R. This error branch has English
                    ' and Spanish texts only.
                    If Text15.Text = "" Then
                        If fCastIng = True Then
                            status = MsgBox("It should place a value", , "Error of data")
                        Else
                            status = MsgBox("Debe colocar una cifra", , "Error de datos")
                        End If
                        Text15.Focus()
                    Else
                        Dim Dif As Object
                        Dim Icol As Object
                        Text21.Enabled = True
                        Dif = Val(Text21.Text)
                        R = Val(Text15.Text)
                        ' For example, Dif = 2 in Text21 and R = 1000 give 0.002, which Text8
                        ' shows as 2.
                        Icol = Dif / R
                        Text8.Text = CStr(Icol * 1000)
                        If fCastIng = True Then
                            STA70.Text = "      Specification circuital...        Esc...predetermined value"
                        ElseIf portu = False Then
                            STA70.Text = "      Especificación circuital...       Esc...valor predeterminado "
                        ElseIf portu = True Then
                            STA70.Text = "      Especificação do circuito...       Esc...valor predeterminado "
                        End If
                        Text9.Enabled = True
                        Text9.Focus()

                    End If

                End If

        End Select

        ' The filtered code replaces the typed character, so any substitution made by LePuCo
        ' reaches the box.
        eventArgs.KeyChar = Chr(keyascii)
        If keyascii = 0 Then eventArgs.Handled = True

    End Sub


    ''' <summary>
    ''' Clears the active-box marker. It then forces a usable resistance: an empty, zero, negative
    ''' or non-numeric entry falls below 1e-8 and becomes 1.
    ''' </summary>
    Private Sub Text15_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text15.Leave
        Text15.Tag = 0
        H = Val(Text15.Text)
        If H < 0.00000001 Then H = 1
        Text15.Text = H
    End Sub

    ''' <summary>
    ''' Hover help for Res. In English only SSPanel1 changes, and status1 is made visible with
    ''' whatever text it last held. The Spanish and Portuguese branches also point to the
    ''' double-click table.
    ''' </summary>
    Private Sub Text15_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text15.MouseMove

        status1.Visible = True
        SSPanel1.Visible = True
        If fCastIng = True And portu = False Then
            SSPanel1.Text = "The normalized value will make change the quiescent current , but NOT the Voltage of Stability (ERes)"
        ElseIf fCastIng = False And portu = False Then
            status1.Text = "Doble Click para tabla de valores normalizados de resistencia y Ayuda"
            SSPanel1.Text = "El valor normalizado de resistor hara cambiar la corriente de reposo, pero NO la Tensión de Estabilidad (ERes)"
        ElseIf portu = True And fCastIng = False Then
            status1.Text = "Duble Clica : tem ’Tabela de valores normalizados da resistências ‘ e Ajuda"
            SSPanel1.Text = "O valor normalizado do resistor faz mudar a corrente de reposo, pero NÂO a Tensão da Estabilidade (ERes)"
        End If

    End Sub

    ''' <summary>
    ''' texttag() runs before the Tag is set, so the value 1 is the last write to Text16.Tag.
    ''' </summary>
    Private Sub Text16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text16.Click
        Text16.Enabled = True
        texttag()
        Text16.Tag = 1
    End Sub

    ''' <summary>
    ''' Marks Text16 and recalculates through totales(). Unlike Text15, it opens no other form.
    ''' </summary>
    Private Sub Text16_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text16.DoubleClick
        Text16.Tag = 1
        totales()

    End Sub

    ''' <summary>
    ''' On entry the supply box is prefilled, and anything typed earlier is replaced. The value is
    ''' Eres + Erl_Renamed + Text13 + 1 volt, held as a Single. For example, 1 + 4 + 5 + 1 gives 11.
    ''' Text5 (EcMax) is enabled so that the Enter check can read it.
    ''' </summary>
    Private Sub Text16_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text16.Enter
        Text16.Enabled = True
        texttag()
        Text16.Tag = 1
        Text16.Text = CSng(Eres + Erl_Renamed + Val(Text13.Text) + 1)
        Text5.Enabled = True
        If fCastIng = True And portu = False Then
            SSPanel1.Text = "If the source gives a value too high , assign it, (without fear...), remember that you manages the quiescent current ."
            STA70.Text = "It places hight value to the minimum voltage... Esc.., predetermined value of 25 volts" & Microsoft.VisualBasic.Chr(10) & "it can assign the value  EC(max) of the manual..."
        ElseIf fCastIng = False And portu = False Then
            SSPanel1.Text = "Si la fuente da un valor inusualmente alto, asignelo, (sin miedo...), recuerde que ud. maneja la corriente de reposo."
            STA70.Text = " Coloque cifra superior a la tensión mínima...                                   Esc.., valor predeterminado de 25 voltios" & Microsoft.VisualBasic.Chr(10) & " Puede asignar valor de EC(max) del manual..."
        ElseIf portu = True And fCastIng = False Then
            SSPanel1.Text = "Sem a fonte da um valor muito alto, insere , (sem medo...), lembre que você conduze a corrente de reposo."
            STA70.Text = " insere cifra superior á tensão mínima...                                   Esc.., valor predeterminado de 25 volts" & Microsoft.VisualBasic.Chr(10) & " Pôde inserir valor de EC(max) do Manual..."
        End If
    End Sub

    ''' <summary>
    ''' Handles keys in the supply box Es (Text16). On Enter it works out the collector-emitter
    ''' voltage Eopp for the visible layout. A result under 3 V or above EcMax (Text5) is rejected.
    ''' A valid result is shown in statu25 and focus moves to Text2. Esc loads a default supply
    ''' instead. Every exit goes through the Novalorenblanco label, so the key is always written
    ''' back.
    ''' </summary>
    Private Sub Text16_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text16.KeyPress
        Dim Eopp As Object
        Dim EcMax As Short
        Dim Tensión As String
        Dim Nombre As String
        Dim keyascii As Short = Asc(eventArgs.KeyChar)

        keyascii = LePuCo(keyascii)
        modificado = True

        Select Case keyascii
            ' Keys.Enter equals 13, the carriage-return code, so the Short from Asc can be
            ' compared with it directly. Escape likewise equals 27.
            Case System.Windows.Forms.Keys.Enter
                If Text16.Text = "" Then
                    If fCastIng = True Then
                        Tensión = " Place a number..."
                    ElseIf portu = True Then
                        Tensión = "você deve colocar um número..."
                    ElseIf fCastIng = False Then
                        Tensión = "Debe colocar una cifra..."
                    End If

                    Nombre = "Error"

                    MsgBox(Tensión, MsgBoxStyle.Exclamation, Nombre)
                    Text16.Focus()
                    GoTo Novalorenblanco
                Else


                    statu21.Visible = False
                    ' In the Picture10 layout, only the RL drop is subtracted. There is no
                    ' emitter-resistor term.
                    If Picture11.Visible = False And Picture10.Visible = True Then

                        ' For example, Es = 10, Text8 = 2 and RL = 3 give Eopp = 10 - 6 = 4, which
                        ' passes the 3 V floor.
                        Eopp = Val(Text16.Text) - Val(Text8.Text) * Val(Text17.Text)
                        If Eopp < 3 Then
                            If fCastIng = True Then
                                Tensión = MsgBox("To increase voltage of source feeding (Es)", , "Voltage Colector - Emitter very low ")
                                statu25.Text = "Voltage very low Collector - Emitter"
                                Tensión = MsgBox("Eopp, or Vg Diminishes", , " Very low Eq")
                            ElseIf fCastIng = False Then
                                Tensión = MsgBox("Aumentar tensión de fuente alimentacion ", , "tensión Colector - Emisor muy baja")
                                statu25.Text = " tensión muy baja Colector - Emisor"
                                Tensión = MsgBox("Disminuya Eopp, o Vg", , "tensión Eq muy baja")
                            ElseIf portu = True Then
                                Tensión = MsgBox("Aumentar tensão da fonte de alimentação ", , "tensão Coletor - Emissor muito baixa")
                                statu25.Text = " tensão muito baixa Coletor - Emissor"
                                Tensión = MsgBox("Diminua Eopp, ou Vg", , "tensão Eq muito baixa")
                            End If
                            Text16.Enabled = True
                            Text16.Focus()
                            GoTo Novalorenblanco

                        Else
                            Text2.Enabled = True
                            Text2.Focus()

                            ' EcMax is read only on this path. The low-voltage path above jumps to
                            ' the label before the comparison below is reached.
                            EcMax = CShort(Val(Text5.Text))
                        End If

                        ' The check is strictly greater than, so an Eopp equal to EcMax is
                        ' accepted.
                        If Eopp > EcMax Then

                            If fCastIng = True Then
                                Tensión = MsgBox("Voltage Collector-Emitter should not overcome the maxim that specifies the manual...", , "Design approach...")
                            ElseIf portu = False Then
                                Tensión = MsgBox("Tensión Colector Emisor no debe superar la máxima que especifica el manual...cambie el transistor o aumente el valor de Ec max", , "Criterio de diseño...")
                            ElseIf portu = True Then
                                Tensión = MsgBox("tensão Coletor Emissor no deve superar a máxima  que especifica o manual...troque o transistor ou aumente o valor de Ec max", , "Critério do desenho...")
                            End If

                            Text16.Focus()
                            GoTo Novalorenblanco

                        End If
                        Label19.Visible = False
                        ' Eopp is recalculated with the same formula and shown rounded to Single
                        ' in statu25.
                        Eopp = Val(Text16.Text) - Val(Text8.Text) * Val(Text17.Text)
                        statu25.Text = " Eq=  " & CStr(CSng(Eopp)) & " Volts"
                        statu25.Visible = True
                        If fCastIng = True Then
                            STA70.Text = "The Manual offers a value of Beta (hFE) according to Qic.           Esc..., predetermined value of 80"
                        ElseIf fCastIng = False Then
                            STA70.Text = "El Manual brinda un valor de Beta segun Qic.                        Esc..., valor predeterminado de 80 "
                        ElseIf portu = True Then
                            STA70.Text = "O Manual de transistores mostra um valor de Beta acorde Qic.                        Esc..., valor predeterminado de 80 "
                        End If

                    Else
                        ' In the other layout, a supply below 0.001 V, including an empty box,
                        ' becomes 21 V before the calculation.
                        H = Val(Text16.Text)
                        If H < 0.001 Then H = 21
                        Text16.Text = CSng(H)
                        ' The Res drop uses Text8 converted from mA, and the RL drop uses Text8 as
                        ' it stands. For example, Es = 21, Res = 500, Text8 = 2 and RL = 3 give 21
                        ' - (1 + 6) = 14.
                        Eopp = Val(Text16.Text) - (Val(Text15.Text) * (Val(Text8.Text) / 1000) + Val(Text8.Text) * Val(Text17.Text))
                        If Eopp < 3 Then
                            If fCastIng = True And portu = False Then
                                Tensión = MsgBox("To increase voltage of source feeding (Es)", , "Voltage Colector - Emitter very low ")
                                statu25.Text = "Voltage very low Collector - Emitter"
                                Tensión = MsgBox("Eopp, or Vg Diminishes", , " Very low Eq")
                            ElseIf fCastIng = False And portu = False Then
                                Tensión = MsgBox("Aumentar tensión de fuente alimentacion", , "tensión Colector - Emisor muy baja")
                                statu25.Text = " tensión muy baja Colector - Emisor"
                                Tensión = MsgBox("Disminuya Eopp, o Vg", , "tensión Eq muy baja")
                            ElseIf portu = True And fCastIng = False Then
                                Tensión = MsgBox("Aumentar tensão da fonte de alimentação ", , "tensão Coletor - Emissor muito baixa")
                                statu25.Text = " tensão muito baixa Coletor - Emissor"
                                Tensión = MsgBox("Diminua Eopp, ou Vg", , "tensão Eq muito baixa")
                            End If
                            ' On a low Eq, focus goes back to Text13 rather than the supply box.
                            ' There is no jump here, so control falls through to the key
                            ' write-back.
                            Text13.Enabled = True
                            Text13.Focus()
                        Else

                            ' CDec keeps the shown figure free of Single rounding. Label23 stores
                            ' the same value before the EcMax check, so Label23 holds it even when
                            ' the check then rejects it.
                            statu25.Text = " Eq=  " & CStr(CDec(Eopp)) & " Volts"
                            EcMax = CShort(Val(Text5.Text))
                            Label23.Text = CStr(CDec(Eopp))
                            If Eopp > EcMax Then

                                If fCastIng = True And portu = False Then
                                    Tensión = MsgBox("Voltage Collector-Emitter should not overcome the maxim that specifies the manual...", , "Design approach...")
                                ElseIf fCastIng = False And portu = False Then
                                    Tensión = MsgBox("tensión Colector Emisor no debe superar la máxima  que especifica el manual...", , "Criterio de diseño...")
                                ElseIf fCastIng = False And portu = True Then
                                    Tensión = MsgBox("tensão Coletor Emissor não deve superar a máxima  que especifica o manual...", , "Critério d desenho...")
                                End If

                                Text16.Focus()
                                GoTo Novalorenblanco
                            End If
                            statu25.Visible = True
                            If fCastIng = True And portu = False Then
                                STA70.Text = "The Manual offers a value of Beta according to Qic. " & Microsoft.VisualBasic.Chr(10) & "Esc..., predetermined value of 80"
                            ElseIf fCastIng = False And portu = False Then
                                STA70.Text = " El Manual brinda un valor de Beta segun Qic. " & Microsoft.VisualBasic.Chr(10) & " Esc..., valor predeterminado de 80 "
                            ElseIf fCastIng = False And portu = True Then
                                STA70.Text = " O Manual mostra um valor de Beta acorde Qic. " & Microsoft.VisualBasic.Chr(10) & " Esc..., valor predeterminado de 80 "
                            End If

                            Text2.Enabled = True
                            Text2.Focus()
                        End If
                    End If
                End If
            ' Esc loads a default supply: 10 V in the Picture10 layout and 25 V
            ' otherwise.
            Case System.Windows.Forms.Keys.Escape
                If Picture11.Visible = False And Picture10.Visible = True Then

                    Text16.Text = CStr(10)
                    statu21.Visible = False
                    ' The Picture10 default follows the Enter formula but is neither checked nor
                    ' shown.
                    Eopp = 10 - Val(Text8.Text) * Val(Text17.Text)
                Else

                    Text16.Text = CStr(25)
                    statu21.Visible = False
                    ' The same drops are used as on Enter, but the floor here is 1 V instead of 3
                    ' V. For example, Res = 1000, Text8 = 10 and RL = 2 give 25 - 30 = -5, which
                    ' shows the low-voltage text and skips the move to Text2.
                    Eopp = 25 - (Val(Text15.Text) * Val(Text8.Text) / 1000 + Val(Text8.Text) * Val(Text17.Text))
                    If Eopp < 1 Then

                        If fCastIng = True And portu = False Then
                            statu25.Text = " Collector - Emitter Voltage very low "
                        ElseIf fCastIng = False And portu = False Then
                            statu25.Text = " Tensión muy baja Colector - Emisor"
                        ElseIf fCastIng = False And portu = True Then
                            statu25.Text = " Tensão muito baixa Colecor - Emissor"
                        End If
                        GoTo Novalorenblanco
                    End If
                    statu25.Text = " Eq=  " & CStr(CDec(Eopp)) & " Volts"
                    statu25.Visible = True
                    If fCastIng = True And portu = False Then
                        STA70.Text = "The Manual offers a value of Beta according to Qic. " & Microsoft.VisualBasic.Chr(10) & "Esc..., predetermined value of 80"
                    ElseIf fCastIng = False And portu = False Then
                        STA70.Text = " El Manual brinda un valor de Beta segun Qic. " & Microsoft.VisualBasic.Chr(10) & " Esc..., valor predeterminado de 80 "
                    ElseIf fCastIng = False And portu = True Then
                        STA70.Text = " O Manual mostra um valor de Beta acorde Qic. " & Microsoft.VisualBasic.Chr(10) & " Esc..., valor predeterminado de 80 "
                    End If

                    Text2.Enabled = True
                    Text2.Focus()
                End If
        End Select
' Every early exit lands here so the key still gets its write-back. A code of 0 from LePuCo is
' swallowed.
Novalorenblanco:
        eventArgs.KeyChar = Chr(keyascii)
        If keyascii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Leaving the supply box disables the design inputs Text8 to Text15 and Text17 first. This
    ''' happens even when the box is empty and focus is sent back to it.
    ''' </summary>
    Private Sub Text16_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text16.Leave


        Text8.Enabled = False
        Text9.Enabled = False
        Text10.Enabled = False
        Text11.Enabled = False
        Text12.Enabled = False
        Text13.Enabled = False
        Text14.Enabled = False
        Text15.Enabled = False
        Text17.Enabled = False

        Dim Statu As Object
        If Text16.Text = "" Then
            If fCastIng = True And portu = False Then
                Statu = MsgBox("It should place a value", , "Error of data")
            ElseIf fCastIng = False And portu = False Then
                Statu = MsgBox("Debe colocar una cifra", , "Error de datos")
            ElseIf portu = True And fCastIng = False Then
                Statu = MsgBox("Deve inserir uma cifra", , "Error de dados")
            End If
            Text16.Focus()
            Return
        End If

        ' Rb2 is Res times Text10, rounded through Single and stored as Decimal. statu22 shows it
        ' in thousands. For example, Res = 470 and Text10 = 10 give 4700, shown as 4.7 K.
        Rb2 = CDec(CSng(Val(Text15.Text) * Val(Text10.Text)))
        statu22.Text = " Rb2= " & CStr(CSng(Rb2 / 1000)) & " K         comercial..."

    End Sub

    ''' <summary>
    ''' Marks Text17 as the active box. It clears the Text15, Text8, Text9, Text10 and Text11
    ''' markers in the same way as Text15_Click.
    ''' </summary>
    Private Sub Text17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text17.Click
        Text15.Tag = 0
        Text8.Tag = 0
        Text9.Tag = 0
        Text11.Tag = 0
        Text10.Tag = 0
        Text17.Tag = 1

    End Sub

End Class
