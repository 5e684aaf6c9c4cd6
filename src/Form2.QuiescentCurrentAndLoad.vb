' Form2's boxes Text8 (QIc) and Text9 (RLw), and the Voltaje label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Field shared by the form; the Text8 handlers declare their own local Eopp, which hides it,
	''' so they never read or write this field.
	''' </summary>
	Dim Eopp As Object

	Private Sub Text8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text8.KeyPress
		Dim na As Object
		Dim Rlw As Object
		Dim Ic As Object
		Dim R As Object
		Dim Eopp As Object
		Dim KeyAscii As Short = VB.Asc(eventArgs.KeyChar)
		' The key passes through LePuCo before the Select; if it comes back as 0, the lines at the
		' end mark the keystroke handled, so Text8 never receives it.
		KeyAscii = LePuCo(KeyAscii)
		' The form is flagged as modified on every keystroke, including keys that LePuCo turns
		' into 0.
		modificado = True
		Select Case KeyAscii
			Case System.Windows.Forms.Keys.Enter
				H = Val(Text8.Text)
				' Entries below 0.4 become 1, and so do an empty box (Val gives 0) and negative
				' numbers. For example, "0.3" is rewritten as "1". Ic is read back from this text,
				' so it is never below 0.4 when it is divided.
				If H < 0.4 Then H = 1
				Text8.Text = CStr(CSng(H))
				
				' When Picture10 is shown and Picture11 is hidden, Enter only moves on to Text21
				' and hides res; no resistance is computed.
				If Not Picture11.Visible And Picture10.Visible Then 
					Text21.Enabled = True
					Text21.Visible = True
					Text21.Focus()
					res.Visible = False
				Else 
					Qic = Qic
					Ic = Val(Text8.Text)
					Eopp = Val(Text4.Text)
					' An empty or zero Text1 takes its default of 10, as Text1_Leave gives it.
					If Val(Text1.Text) = 0 Then Text1.Text = "10"
					Rlw = Val(Text1.Text)
					t = Val(Text3.Text)
					' This is the Eres formula shown in the Voltaje tooltip, and Text8_Leave uses
					' it too. For example, t=70, Text4=2 and Rlw=10 give (50 × 0.002 × 100) / 10 =
					' 1.
					Eres = (((t - 20) * (Eopp / 1000)) * 100) / Rlw
					' Ic is in mA, so it is divided by 1000 to get amperes. With Eres=1 and Ic=2,
					' R = 1 / 0.002 = 500 ohms.
					R = Eres / (Ic / 1000)
					res.Text = CStr(CDec(R)) & " ohms"
					
					' R'e is 25 divided by the current in mA. For example, Ic=2 gives 12.5 ohms.
					na = 25 / Ic
					statu17.Text = " R'e =" & CStr(CDec(na)) & "     ohms"
					
					sta1.Visible = False
					status40.Visible = False
					
					res.Visible = True
					Ic = Val(Text8.Text)
					Text15.Enabled = True
					Text15.Visible = True
					Text15.Focus()
					' The language is chosen from fCastIng and portu. If both are True, no branch
					' matches and STA70 keeps its earlier text.
					If fCastIng And Not portu Then
						STA70.Text = "                                                                                                             Put a normalized value...  "
					ElseIf portu And Not fCastIng Then
						STA70.Text = "                                                                                                   Coloque um valor normalizado...  "
					ElseIf Not fCastIng And Not portu Then
						STA70.Text = "                                                                                                   Coloque un valor normalizado...  "
					End If
						
					status40.Visible = False
				End If 
			Case System.Windows.Forms.Keys.Escape
				If Not Picture11.Visible And Picture10.Visible Then 
					Label19.Visible = True
					Text21.Visible = True
					Text21.Focus()
					res.Visible = False
					Text8.Text = "1"
					
				Else 
					
					Eopp = Val(Text4.Text)
					If Val(Text1.Text) = 0 Then Text1.Text = "10"
					Rlw = Val(Text1.Text)
					t = Val(Text3.Text)
					Eres = (((t - 20) * (Eopp / 1000)) * 100) / Rlw
					' Escape ignores the box and uses a fixed 1 mA (0.001 A), so R is Eres × 1000.
					' The value na=25 is 25/1 for that same current.
					R = Eres / 0.001
					res.Text = CStr(CDec(R)) & " ohms, "
					
					na = 25
					statu17.Text = " R'e =" & CStr(CDec(na)) & "     ohms"
					
					sta1.Visible = False
					status40.Visible = False
					
					res.Visible = True
					Ic = Val(Text8.Text)
					
					Text15.Enabled = True
					Text15.Focus()
					' Here fCastIng alone selects English, whatever portu holds; the Portuguese
					' text needs fCastIng to be False.
					If fCastIng Then
						STA70.Text = "                                                                                            Place a normalized value...  "
					ElseIf Not fCastIng And Not portu Then
						STA70.Text = "                                                                                            Coloque un valor normalizado...  "
					ElseIf portu And Not fCastIng Then
						STA70.Text = "                                                                                            Insere um valor normalizado...  "
					End If
					
					
					
					status40.Visible = False
					sta1.Visible = False
					res.Visible = True
					statu17.Visible = True
					
					' Text8 is reset to "1" so that the box matches the 1 mA current the
					' resistance was computed with.
					Text8.Text = "1"
					Text15.Focus()
				End If 
		End Select
		eventArgs.KeyChar = VB.Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub Text8_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.Leave
		Dim Ic As Object
		Dim Eopp As Object
		Dim Rlw As Object
		Dim Zif As Object
		' Clears Text8's Tag flag; Text9's handlers set and clear the same kind of flag on their
		' own box.
		Text8.Tag = 0
		Text15.Visible = True
		Text18.Visible = True
		' Empty or small entries take the defaults that Enter gives them, so no division is by 0.
		If Val(Text8.Text) < 0.4 Then Text8.Text = "1"
		If Val(Text1.Text) = 0 Then Text1.Text = "10"
		Ic = Val(Text8.Text)
		Eopp = Val(Text4.Text)
		Rlw = Val(Text1.Text)
		t = Val(Text3.Text)
		Eres = (((t - 20) * (Eopp / 1000)) * 100) / Rlw
		' Same result as R in the Enter branch, but it is written to Text15 as a raw number,
		' without the " ohms" suffix or the Decimal formatting.
		Zif = Eres / (Ic / 1000)
		Text15.Text = CStr(Zif)
	End Sub
	Private Sub Text8_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text8.MouseMove
		status1.Visible = True
		
		If fCastIng Then
			' The English text only changes status1; SSPanel1 keeps whatever it showed before.
			status1.Text = " Possible Quiescent current , (1 to 40% of Ic max)"
		Else
            If portu Then
                status1.Text = " Corrente do reposo ponto quiescente, (1 a 40 % do Ic max)"
                SSPanel1.Text = "QIc é corrente do reposo, corrente Coletor  Emissor sim sinal de entrada, dependerá seu valor final da carga (RLw) a utilizar."
            Else
                If Not fCastIng Then
                    status1.Text = " Corriente de reposo posible, (1 a 40 % de Ic max)"
                    SSPanel1.Text = "QIc es corriente de reposo, corriente Colector-Emisor sin señal de entrada, dependerá su valor final de la carga (RLw) a utilizar."
                End If
            End If
		End If
		
		
	End Sub
	
	''' <summary>
	''' Clicking Text9 marks it as the active box: its Tag becomes 1 and Text15, Text8, Text11,
	''' Text12, Text10 and Text17 are all cleared to 0.
	''' </summary>
	Private Sub Text9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.Click
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 1
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
	End Sub
	
	Private Sub Text9_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.DoubleClick
		Text9.Tag = 1
		' Text9's flag is set before totales is called.
		Call totales()
	End Sub
	
	Private Sub Text9_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.Enter
		Text9.Tag = 1
		' While Text9 has focus, Text17 is the only one of these three boxes left enabled.
		Text6.Enabled = False
		Text17.Enabled = True
		Text16.Enabled = False
        If fCastIng And Not portu Then
            SSPanel1.Text = "This value corresponds to the load of the circuit, remember that it stops values small, more demand of current and less entrance impedance"
        ElseIf Not fCastIng And Not portu Then
            SSPanel1.Text = " Este valor corresponde a la carga del circuito, recuerde que para valores pequeños, más exigencia de corriente y menos impedancia de entrada "
        ElseIf portu And Not fCastIng Then
            SSPanel1.Text = " Este valor corresponde á carga do circuito, lembre que para valores pequenos, mais exigência de corrente e menos impedância da entrada "
        End If

	End Sub
	Private Sub Text9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text9.KeyPress
		Dim KeyAscii As Short = VB.Asc(eventArgs.KeyChar)
		KeyAscii = LePuCo(KeyAscii)
		modificado = True
		Select Case KeyAscii
			' Enter moves on to Text10 without checking the value; the check and its default are
			' applied in Text9_Leave.
			Case System.Windows.Forms.Keys.Enter
				Text10.Enabled = True
				Text10.Focus()
				If fCastIng And Not portu Then
					STA70.Text = "Esc... predetermined value. " & vbLf & "For critical circuits, values of 1 at 6"
				ElseIf Not fCastIng And Not portu Then
					STA70.Text = "Escape ...valor predeterminado. " & vbLf & "Para circuitos criticos, valores de 1 a 6 "
				ElseIf Not fCastIng And portu Then
					STA70.Text = "Esc ...valor predeterminado. " & vbLf & "Para circuitos críticos, valores de 1 a 6 "
				End If
					
			Case System.Windows.Forms.Keys.Escape
				' Escape fills in 10, which is the same default Text9_Leave applies to small or
				' empty entries.
				Text9.Text = "10"
				Text10.Enabled = True
				Text10.Focus()
				If fCastIng And Not portu Then
					STA70.Text = "Esc... predetermined value. " & vbLf & "For critical circuits, values of 1 at 6"
				ElseIf Not fCastIng And Not portu Then
					STA70.Text = "Escape ...valor predeterminado. " & vbLf & "Para circuitos criticos, valores de 1 a 6 "
				ElseIf Not fCastIng And portu Then
					STA70.Text = "Esc ...valor predeterminado. " & vbLf & "Para circuitos críticos, valores de 1 a 6 "
				End If

		End Select
		eventArgs.KeyChar = VB.Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Text9_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text9.Leave
		Dim mensaje As Object
		Dim titulo As String
		Text9.Tag = 0
		H = Val(Text9.Text)
        ' Values below 0.1, including an empty box and negative numbers, fall back to 10. For
        ' example, "0.05" becomes "10".
        If H < 0.1 Then H = 10
		Text9.Text = CStr(CSng(H))
		If Text9.Text = "" Then
            If fCastIng Then
                mensaje = " Place a number..."
            ElseIf portu Then
                mensaje = "você deve colocar um número..."
            ElseIf Not fCastIng Then
                mensaje = "Deve colocar una cifra..."
            End If
			Text8.Focus()
			titulo = "Error"
			MsgBox((mensaje), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, titulo)
			
		Else 
			' With Option Strict Off, the text is converted to a number before it is multiplied,
			' so an entry of "4.7" gives 4700 and the status reads "RLw 4.7 K". Rlw is not
			' declared in this method, so this assignment reaches a variable outside it, unlike
			' the locals of the same name in the Text8 handlers.
			Rlw = Text9.Text * 1000
			statu35.Text = "RLw " & Text9.Text & " K"
		End If
	End Sub
	
    Private Sub Text9_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text9.MouseMove
        status1.Visible = True

        If fCastIng Then
            ' In English both status1 and SSPanel1 are set; the SSPanel1 text is the same one
            ' Text9_Enter shows.
            status1.Text = " It's  resistive loads  on which the output voltage Eopp works "
            SSPanel1.Text = "This value corresponds to the load of the circuit, remember that it stops values small, more demand of current and less entrance impedance"
        Else
            If portu Then
                status1.Text = " Carga resistiva onde atua a tensão do saída Eopp"
                SSPanel1.Text = " Este valor é na carga do circuito, lembre: para valores pequenos, mais exigência de corrente e menos impedância (Zin) na entrada "
            Else
                If Not fCastIng Then
                    status1.Text = " Carga resistiva donde se dasarrolla la tensión de salida Eopp"
                    SSPanel1.Text = " Este valor corresponde a la carga del circuito, recuerde que para valores pequeños, más exigencia de corriente y menos impedancia de entrada "
                End If
            End If
        End If
    End Sub
	
	Private Sub Voltaje_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Voltaje.MouseMove
		status1.Visible = True
		
        If fCastIng Then
            ' The tooltip spells out the Eres formula that the Text8 handlers compute, with T*
            ' read from Text3 and the delta Vbe from Text4.
            status1.Text = "  Necessary voltage of Emitter to stabilize the circuit" & vbLf & "   Formula:   " & vbLf & "                  (T* - 20 ) x /\Vbe" & vbLf & "      Eres=------------------------" & vbLf & "                      %/\Qic"
            SSPanel1.Text = "Necessary voltage (D.C. current) of Emitter to stabilize the circuit"
        Else
            If portu Then
                status1.Text = "  Tensão do Emissor necesaria  para estabilizar o circuito" & vbLf & "   Formula:   " & vbLf & "                  (T* - 20 ) x /\Vbe" & vbLf & "      Eres=------------------------" & vbLf & "                      Delta Qic"
                SSPanel1.Text = " Voltagem CC minimo para estabilizar o circuito ao mudar a temperatura ambiente"
            Else
                If Not fCastIng Then
                    status1.Text = "  Tensión de Emisor necesaria  para estabilizar el circuito" & vbLf & "   Formula:   " & vbLf & "                  (T* - 20 ) x /\Vbe" & vbLf & "      Eres=------------------------" & vbLf & "                      Delta Qic"
                    SSPanel1.Text = " Voltaje de Corriente Continua minimo para estabilizar el circuito a los cambios de temperatura ambiente"
                End If
            End If
        End If
		
		
	End Sub
End Class
