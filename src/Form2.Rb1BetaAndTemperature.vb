' Form2's boxes Text19 (Rb1, where the design ends), Text2 (Beta), Text21 (-Es) and Text3
' (temperature).
Partial Public Class Form2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs only for Enter; any other key passes through
	''' unchanged. Which result is shown depends on which of Picture1, Picture10 and Picture6 are
	''' visible.
	''' </summary>
	Private Sub text19_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text19.KeyPress
		' The typed character is turned into its character code so it can be compared with
		' Keys.Enter and, at the end, written back into the event.
		Dim eventKeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim erre As String
		Dim respuestaerror As Object
		Dim Ib3 As Object
		Dim rlv As Object
		Dim sensib As Object
		Dim compfinalr2 As Object
		Dim capsalida As Object
		' Every key passes through LePuCo first. Its result is what the Select tests and what gets
		' written back at the end, so a 0 from it makes the key be swallowed below.
		eventKeyAscii = LePuCo(eventKeyAscii)
		' Any key press marks the form as changed, including keys that are later swallowed.
		modificado = True
		Select Case eventKeyAscii
			Case System.Windows.Forms.Keys.Enter
				rlv = Val(Text19.Text) 'practico
				
				' Val gives 0 for blank or non-numeric text, so values below 0.001 (0, blank,
				' letters) are replaced with 120. Typing "0" and pressing Enter leaves 120 in the
				' box.
				If rlv < 0.001 Then rlv = 120 'pasa a 120 ohms
				' Writing the number back normalizes the box text, so "120abc" is shown as "120".
				Text19.Text = CType(rlv, Single)
				
				If Text19.Text = "" Then
					
					If fCastIng Then
						respuestaerror = " Place a number..."
					ElseIf portu Then
						respuestaerror = "você deve colocar um número..."
					ElseIf Not fCastIng Then
						respuestaerror = "Debe colocar una cifra..."
					End If
					erre = "Error"
					MsgBox(respuestaerror, MsgBoxStyle.Exclamation, erre)
					
					Text19.Focus()
				Else
					' When neither Picture1 nor Picture10 is showing, Picture2 is revealed and
					' focus goes to Picture4. The Picture10 test just below is then false, so the
					' Else branch also runs and makes the status labels visible.
					If Not Picture1.Visible And Not Picture10.Visible Then
						Picture2.Visible = True
						Picture4.Enabled = True
						Picture4.Focus()
					End If
					
					' This branch handles the layout where Picture10 is showing but Picture1 and
					' Picture6 are not. It clears the box, then computes capacitor and input
					' impedance figures and shows them in the status labels.
					If Not Picture1.Visible And Picture10.Visible And Not Picture6.Visible Then
						Text19.Text = ""
						Text20.Visible = True
						
						' Capacitor in microfarads from the frequency in Text12 and the reactance
						' 0.025 / (Text8 taken from mA to A). With Text12 = 100 and Text8 = 10:
						' 0.025 / 0.01 = 2.5, then 6.28 * 100 * 2.5 = 1570, and 1 / 1570 * 1000000
						' ≈ 636.9, shown as 636 microF after Fix.
						compfinalr2 = 1 / (6.28 * Val(Text12.Text) * (0.025 / (Val(Text8.Text) / 1000))) * 1000000 'cap calculado
						
						' Text2 times 25 / Text8. Unlike Val, CDbl throws on text that is not a
						' number. With Text2 = 80 and Text8 = 10 this gives 80 * 2.5 = 200.
						Ib3 = CDbl(Text2.Text) * (25 / CDbl(Text8.Text)) 'polarizacion directa base-emisor
						
						' Parallel combination of Text18 taken as kilo-ohms and Ib3. With Text18 =
						' 10 and Ib3 = 200: 10000 * 200 / 10200 ≈ 196.08, shown as 196. Zin lives
						' outside this method and is also read by text19_Leave.
						Zin = (Val(Text18.Text) * 1000 * Ib3) / (Val(Text18.Text) * 1000 + Ib3) 'impedancia de entrada
						
						statu31.Visible = True
						TextBox1.Text = Fix(Zin)
						statu31.Text = " Zin= " & Fix(Zin) & "  ohms"
						
						' Capacitor whose reactance is one tenth of Zin. With Text12 = 100 and Zin
						' ≈ 196.08: 6.28 * 100 * 0.1 * 196.08 ≈ 12313.8, so the result is about
						' 81.2.
						sensib = 1 / (6.28 * Val(Text12.Text) * 0.1 * Zin) * 1000000 'reactancia Zin
						
						' Same formula as sensib but using Text9 in place of Zin; the result is
						' divided by 1000 when it is displayed.
						capsalida = 1 / (6.28 * Val(Text12.Text) * 0.1 * Val(Text9.Text)) * 1000000
						
						statu32.Visible = True
						statu33.Visible = True
						
						' Unlike Text20, these two values are shown without Fix, so their
						' fractional digits remain.
						statu32.Text = CDec(sensib) & " mf"
						statu33.Text = CDec(capsalida / 1000) & " mf"
						Text20.Text = Fix(compfinalr2) & " microF"
						
						' fCastIng selects the English text; otherwise the Spanish text is shown,
						' since this branch has no Portuguese variant.
						If fCastIng Then
							
							STA70.Text = "Bootstrapping can not be carried out" & vbLf & "Except for indication, capacitors in microfarade"
						Else
							
							STA70.Text = " No se puede  realizar Bootstrapping " & vbLf & " Salvo indicacion, capacitores en microfaradios"
							
						End If
						
						
						' Picture2 is disabled here, and no handler in this file enables it again.
						Picture4.Focus()
						Picture2.Enabled = False
						
					Else
						' This is the layout with Picture1 showing and Picture10 hidden, which the
						' code marks as a zero-ohm Rb1. The pictures are hidden and only the
						' capacitor figure is computed, using the same formula as above.
						If Picture1.Visible And Not Picture10.Visible Then 'con Rb1 de cero ohms
							Picture1.Visible = False
							Picture6.Visible = False
							Text20.Visible = True
							
							compfinalr2 = 1 / (6.28 * Val(Text12.Text) * (0.025 / (Val(Text8.Text) / 1000))) * 1000000 'cap calculado
							Text20.Text = Fix(compfinalr2) & " microF"
							
							If fCastIng Then
								
								STA70.Text = "Bootstrapping can not be carried out" & vbLf & "Except for indication, capacitors in microfarade"
							Else
								
								STA70.Text = " No se puede  realizar Bootstrapping " & vbLf & " Salvo indicacion, capacitores en microfaradios"
							End If
							
							
							Picture2.Enabled = False
							
						ElseIf Not Picture6.Visible And Not Picture1.Visible And Not Picture11.Visible And Not Picture10.Visible Then
							
							
						End If
						
						' Reached after either Else path: the result labels, Boost and sta4 are
						' made visible regardless of what was computed above.
						statu22.Visible = False
						statu23.Visible = False
						statu31.Visible = True
						statu32.Visible = True
						statu33.Visible = True
						
						Boost.Visible = True
						sta4.Visible = True
						
						status1.Visible = True
					End If
				End If
		End Select
		' The code returned by LePuCo is written back. A 0 also marks the event handled, so the
		' TextBox ignores the key.
		eventArgs.KeyChar = Chr(eventKeyAscii)
		If eventKeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Runs when focus leaves Text19. Which pictures are visible picks the path: check the
	''' resulting collector current against Text8, show an Enter prompt, or show the adjustment
	''' prompt. Only the last two reach the Ebias display below.
	''' </summary>
	Private Sub text19_Leave(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text19.Leave
		
		
		Dim voltajeminimo As Single
		Dim Respuesta As String
		Dim erre As String
		Dim respuestaerror As Object
		Dim tensionbase As Object
		Dim Ic1 As Object
		
		' H is not declared in this method and is shared with other handlers.
		H = Val(Text19.Text)
		Text19.Text = CType(H, Single)
		
		If Text19.Text = "" Then
			
			If fCastIng Then
				respuestaerror = " Place a number..."
			ElseIf portu Then
				respuestaerror = "você deve colocar um número..."
			ElseIf Not fCastIng Then
				respuestaerror = "Deve inserir uma cifra..."
			End If
			erre = "Error"
			MsgBox(respuestaerror, MsgBoxStyle.Exclamation, erre)
			
			Text1.Focus()
			Exit Sub
			
		Else
			
			
			' Taken when neither Picture1 nor Picture10 is visible. It always ends in Exit Sub, so
			' Text21 is not updated on this path.
			If Not Picture1.Visible And Not Picture10.Visible Then
				
				
				
				es = CSng(Val(Text16.Text)) 'Leer Emisor-Masa
				
				Ic1 = CSng(Val(Text19.Text)) 'Leer Ic
				p1 = CSng(Val(Text18.Text)) 'Leer punto pinch-off queda k ; queda en Volt.
				p3 = CSng(Val(Text15.Text)) ' MULTIPLO DE Vt
				p4 = CSng(Val(Text8.Text)) ' Leer QIc
				' Text15 times Text8 taken from mA to A. With Text15 = 50 and Text8 = 10, Eres =
				' 0.5. Eres is also the lower limit that text21_Leave enforces.
				Eres = CSng(p3 * (p4 / 1000)) 'Calcula la tension Vt
				
				Rl = CSng(Val(Text17.Text)) 'Leer Rl fuente corriente
				Eq = CSng(es - (Rl * p4 + Eres)) 'VCE SERIA EL Ec del circuito
				' Eq subtracts Rl * p4 and this line adds it back, so the Text17 term cancels and
				' tensionbase equals Text16 - Eres - 0.6. With Text16 = 12 and Eres = 0.5 that is
				' 10.9.
				tensionbase = CSng((Eq + (Rl * p4)) - 0.6)
				
				' Ib1 divides by Text19 and Ib2 by Text18, both taken as kilo-ohms. With
				' tensionbase = 10.9, Text19 = 100, Eres = 0.5 and Text18 = 100: Ib1 = 0.000109,
				' Ib2 = 0.000011, and Ib = 0.000098.
				Ib1 = CSng(tensionbase / (Ic1 * 1000)) 'Corriente de Base 1
				Ib2 = CSng((Eres + 0.6) / (p1 * 1000)) 'Corriente de Base 2
				Ib = Ib1 - Ib2 'Corriente de Base Real
				
				nu = Val(Text2.Text) 'Leer Numero de Saltos Beta
				' Ib times Text2 times 1000 gives mA: 0.000098 * 80 * 1000 = 7.84 mA, which is
				' what Label24 shows.
				na = CSng(((Ib * nu) * 1000)) 'valor de la corriente de colector  ---> Ic2 en mA
				
				statu24.Visible = True
				If fCastIng And Not portu Then
					statu24.Text = "Click pulses... and adjust the value of the preset until obtaining the wanted QIc..."
				ElseIf Not fCastIng And Not portu Then 
					statu24.Text = "Pulse Click...   y ajuste el valor del preset hasta obtener la QIc deseada..."
				ElseIf portu And Not fCastIng
					
					statu24.Text = " Puxe Click..., e ajuste o valor do preset para obtiver a QIc desejada"
					
				End If
				Label24.Visible = True
				Label24.Text = "" & CType(na, Single) & " mA"
				
				' Only results within ±10% of Text8 are accepted. For Text8 = 10 the window is 9
				' to 11, so the 7.84 from the example triggers the message and focus returns to
				' Text19.
				If na < (Val(Text8.Text) - (Val(Text8.Text) * 0.1)) Or na > (Val(Text8.Text) + (Val(Text8.Text) * 0.1)) Then
					If fCastIng And Not portu Then
						Respuesta = " Collector currents it's different to design.." : erre = "Adjust Preset Rb1..."
					ElseIf Not fCastIng And Not portu Then 
						Respuesta = "Corriente de Colector obtenida es diferente a QIc diseñada..." : erre = "Ajuste valor de Rb1"
					ElseIf portu And Not fCastIng
						Respuesta = "Corrente do Coletor obtida é diferente a QIc desenhada..." : erre = "Ajuste valor do Rb1"
						
					End If
					MsgBox(Respuesta, MsgBoxStyle.Exclamation, erre)
					Text19.Focus()
					
				Else
					' When the result is in range, the status texts announce the finished circuit,
					' Timer1 starts, and the design boxes are disabled so the inputs behind the
					' result cannot be edited.
					If fCastIng And Not portu Then
						STA70.Text = "If you wants bigger entrance impedance, BOOTSTRAPPING pulse. " 'se necesita bootstrapping
					ElseIf Not fCastIng And Not portu Then 
					ElseIf portu And Not fCastIng
						
						STA70.Text = "Circuito terminado, tente de fazer Bootstrapping ou Prova do Osciloscópio"
					End If
					If fCastIng And Not portu Then
						status1.Text = "Circuit over, make Bootstrapping or  Osciloscope Test"
					ElseIf Not fCastIng And Not portu Then 
						status1.Text = "Circuito terminado, pruebe de hacer Bootstrapping o Prueba de Osciloscopio"
					ElseIf portu And Not fCastIng
						status1.Text = "Circuito terminado, tente de fazer Bootstrapping ou Prova do Osciloscópio"
					End If
					
					If Not fCastIng And Not portu Then
						Label22.Text = "Pulse los Botones ..."
					ElseIf portu And Not fCastIng
						Label22.Text = "Botoes ativados..."
					ElseIf fCastIng And Not portu
						Label22.Text = "Buttom ..."
					End If
					
					' Zin is not computed in this method; its last value is multiplied by 1000 and
					' truncated.
					TextBox1.Text = Fix(Zin * 1000) 'momentaneo
					Timer1.Enabled = True
					Text2.Enabled = False
					Text5.Enabled = False
					Text6.Enabled = False
					Text7.Enabled = False
					Text19.Enabled = False
					Text18.Enabled = False
				End If
				Exit Sub
				
			ElseIf Not Picture1.Visible And Picture10.Visible Then 'si la Rb1 es cero
				' With Picture10 showing and Picture1 hidden, only a prompt is shown; the figures
				' come from pressing Enter in text19_KeyPress.
				Label20.Visible = True
				If fCastIng Then
					statu24.Text = "Without resister Rb1... ENTER pulse" 'Ic deseado (19) vs Ic real (24)  ---->   Ib1 mA
				Else
					statu24.Text = " Sin resistor Rb1...pulse ENTER"
				End If
				
			Else 
				' For all remaining layouts the same adjustment prompt appears. na is not
				' recalculated on this path, so Label24 repeats its last value.
				statu24.Visible = True
				If fCastIng And Not portu Then
					statu24.Text = "Click pulses... and adjust the value of the preset until obtaining the wanted QIc..."
				ElseIf Not fCastIng And Not portu Then 
					statu24.Text = "Pulse Click...   y ajuste el valor del preset hasta obtener la QIc deseada..."
				ElseIf portu And Not fCastIng
					
					statu24.Text = " Puxe Click..., e ajuste o valor do preset para obtiver a QIc desejada"
					
				End If
				
				Label24.Visible = True
				Label24.Text = "" & CType(na, Single) & " mA"
				If Picture1.Visible Then
					Text2.Focus()
				End If
				
				' From here on, a runtime error jumps to L1, where focus is set.
				On Error GoTo L1
				
			End If
		End If
		
		' Reached by the two paths that don't exit early: the box is cleared and the minimum bias
		' is shown in Text21.
		Text19.Text = ""
		' Text15 times Text8 taken from mA to A. With Text15 = 50 and Text8 = 10, Ebias shows 0.5.
		voltajeminimo = CType((Val(Text15.Text) * Val(Text8.Text) / 1000), Single)
		Text21.Width = 100
		Text21.Text = "- Ebias =" & voltajeminimo & " Volts"
		Text2.Enabled = False
		Text6.Enabled = False
		Text7.Enabled = False
		Text19.Enabled = False
		Picture2.Enabled = False
		
		' Hides Picture1 and Picture6 in the same layout that text19_KeyPress hides them.
		If Picture1.Visible And Not Picture10.Visible Then
			Picture1.Visible = False
			Picture6.Visible = False
			Picture2.Enabled = False
			
		End If
L1:
		' If Picture1 is still visible, Text2 is re-enabled and focused, but Picture4 is focused
		' right after, so Picture4 ends up with focus.
		If Picture1.Visible Then
			Text2.Enabled = True
			Text2.Focus()
		End If
		
		Picture4.Focus()
		Exit Sub
		Resume Next
		
	End Sub
	
	''' <summary>
	''' Enabling Text16, setting every other box's Tag to 0 and Text2's Tag to 1 marks Text2 as the
	''' single selected box. Text2_Enter repeats the same reset.
	''' </summary>
	Private Sub Text2_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text2.Click
		
		Text16.Enabled = True
		
		
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 1
		
	End Sub
	''' <summary>
	''' Double-click sets the same marker and then calls clo, without resetting the other boxes'
	''' Tags.
	''' </summary>
	Private Sub Text2_DoubleClick(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text2.DoubleClick
		Text2.Tag = 1
		clo()
	End Sub
	
	Private Sub Text2_Enter(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text2.Enter
		
		Text16.Enabled = True
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 1
		
		' fCastIng without portu shows English, portu without fCastIng shows Portuguese, and
		' neither flag shows Spanish. If both flags are set, no branch runs and the panel keeps
		' its old text.
		If fCastIng And Not portu Then
			SSPanel1.Text = " Observes the Voltage Collector - Emitter, if it is superior to Ec(máx) it changes for a transistor that supports this voltage, assigning it with a Click in the next textbox..."
		ElseIf Not fCastIng And Not portu Then 
			SSPanel1.Text = " Observe la tensión Colector - Emisor, si es superior a Ec(máx) cambie por un transistor que soporte dicha tensión, asignandolo con un Click en el cuadro siguiente..."
		ElseIf portu And Not fCastIng
			
			SSPanel1.Text = " Observe a tensão Coletor - Emissor, sem é superior a Ec(máx) cambie por um transistor que suporte essa tensão, inserindo  com um Click em no quadro seguinte..."
		End If
		
	End Sub
	
	Private Sub Text2_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		Dim eventKeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim erre As String
		Dim respuestaerror As Object
		
		eventKeyAscii = LePuCo(eventKeyAscii)
		modificado = True
		Select Case eventKeyAscii
			Case System.Windows.Forms.Keys.Enter
				' An empty box shows an error in the selected language and keeps focus. Any other
				' text, numeric or not, enables Text6 and moves focus there.
				If Text2.Text = "" Then
					
					If fCastIng Then
						respuestaerror = " Place a number..."
					ElseIf portu Then
						respuestaerror = "você deve colocar um número..."
					ElseIf Not fCastIng Then
						respuestaerror = "Debe colocar una cifra..."
					End If
					erre = "Error"
					MsgBox(respuestaerror, MsgBoxStyle.Exclamation, erre)
					
					Text2.Focus()
				Else
					If fCastIng And Not portu Then
						STA70.Text = "It places value of the Manual of Transistor, this it should be superior to the value of calculated Eq." & vbLf & " Esc... predetermined"
					ElseIf Not fCastIng And Not portu Then 
						STA70.Text = " Coloque valor del Manual de Transistor, este debe ser superior al valor de  Eq calculado." & vbLf & "Esc...predeterminado"
					ElseIf portu And Not fCastIng
						
						STA70.Text = " Insere o valor do Manual de Transistor, ele deve ser superior ao valor de  Eq calculado." & vbLf & "Esc...predeterminado"
						
					End If
					
					Text6.Enabled = True
					Text6.Focus()
				End If
			' Escape fills in 80, the same default Text2_Leave applies to values below 0.001, and
			' moves on to Text6.
			Case System.Windows.Forms.Keys.Escape
				If fCastIng And Not portu Then
					STA70.Text = "It places value of the Manual of Transistor, this it should be superior to the value of calculated Eq." & vbLf & " Esc... predetermined"
				ElseIf Not fCastIng And Not portu Then 
					STA70.Text = " Coloque valor del Manual de Transistor, este debe ser superior al valor de  Eq calculado." & vbLf & "Esc...predeterminado"
				ElseIf portu And Not fCastIng
					
					STA70.Text = " Insere o valor do Manual de Transistor, este deve ser superior ao valor de  Eq calculado." & vbLf & "Esc...predeterminado"
					
				End If
				
				Text2.Text = 80
				Text6.Enabled = True
				Text6.Focus()
		End Select
		eventArgs.KeyChar = Chr(eventKeyAscii)
		If eventKeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Leaving Text2 disables Text5 and Text16 and replaces values below 0.001, including blank or
	''' non-numeric text, with 80.
	''' </summary>
	Private Sub Text2_Leave(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text2.Leave
		Text5.Enabled = False
		H = Val(Text2.Text)
		If H < 0.001 Then H = 80
		Text2.Text = CType(H, Single)
		
		Text16.Enabled = False '---- corregidos- botones
		
	End Sub
	
	''' <summary>
	''' Hover help for Text2 in the selected language; only the Spanish and Portuguese texts mention
	''' double-click help.
	''' </summary>
	Private Sub Text2_MouseMove(eventSender As System.Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text2.MouseMove
		status1.Visible = True
		If fCastIng And Not portu Then
			status1.Text = "Gain of static current, (hFE),.. Ic/Ib. To distinguish regarding Hfe,.. Beta for the sign"
		ElseIf Not fCastIng And Not portu Then 
			status1.Text = " Ganancia de corriente estatica, (hFE),.. Ic/Ib. Distinguir respecto de Hfe,.. Beta para la señal" & vbLf & "Doble click Ayuda"
		ElseIf portu And Not fCastIng
			status1.Text = " Ganância de corrente estática, (hFE),.. Ic/Ib. Distinguir respeito de Hfe,.. Beta para a sinal" & vbLf & "Dobe click Ajuda"
		End If
		
	End Sub
	
	Private Sub text21_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text21.Click
		texttag()
	End Sub
	
	Private Sub text21_Enter(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text21.Enter
		texttag()
	End Sub
	
	Private Sub Text21_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text21.KeyPress
		Dim eventKeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim sensibilidad As Object
		Dim fa As Object
		Dim erre As Object
		Dim re As Object
		
		eventKeyAscii = LePuCo(eventKeyAscii)
		modificado = True
		Select Case eventKeyAscii
			Case System.Windows.Forms.Keys.Enter
				' An empty box only shows guidance in STA70 and keeps focus; unlike the other
				' boxes, no message box appears.
				If Text21.Text = "" Then
					If fCastIng Then
						STA70.Text = "It places value of the Manual of Transistor, this it should be superior to the value of calculated Eq." & vbLf & " Esc... predetermined"
					ElseIf Not fCastIng And Not portu Then 
						STA70.Text = " Coloque valor del Manual de Transistor, este debe ser superior al valor de  Eq calculado." & vbLf & "Esc...predeterminado"
					ElseIf Not fCastIng And portu
						
						STA70.Text = " Insere valor do Manual de Transistor, este deve ser superior ao valor de  Eq calculado." & vbLf & "Esc...predeterminado"
					End If
					
					Text21.Focus()
				Else
					
					' Values below 1, including blank or non-numeric text, become 20 before the
					' calculation.
					H = Val(Text21.Text)
					If H < 1 Then H = 20
					Text21.Text = CType(H, String)
					
					fa = Val(Text8.Text)
					erre = Val(Text21.Text)
					
					'nuevo re
					sensibilidad = erre / (fa / 1000)
					res.Text = sensibilidad & " ohms"
					'antiguo re
					re = 25 / fa
					statu17.Text = " R'e =" & CDec(re) & "     ohms"
					res.Visible = True
					statu17.Visible = True
					sta1.Visible = False
					Text15.Enabled = True
					Text15.Focus()
					' Text15 is enabled and focused before its text is overwritten, so the user
					' lands in a box that already holds the computed value.
					Text15.Text = sensibilidad
					
					' ElseIf Not portu catches the Spanish case before portu is tested, so
					' Portuguese appears only when fCastIng is false and portu is true.
					If fCastIng Then
						STA70.Text = "      Specification circuital...        Esc...predetermined value"
					ElseIf Not portu Then 
						STA70.Text = "      Especificación circuital...       Esc...valor predeterminado "
					ElseIf portu Then
						
						
						STA70.Text = "      Especificação do circuito...       Esc...valor predeterminado "
						
					End If
				End If
		End Select
		eventArgs.KeyChar = Chr(eventKeyAscii)
		If eventKeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	Private Sub text21_Leave(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text21.Leave
		
		'************************************************************************************************************
		'	pregunta sobre la variable GLOBAL Eres
		'************************************************************************************************************
		
		Dim V As Object
		Dim Z As Object
		
		' Raises the entry to at least Eres, which text19_Leave computes from Text15 and Text8.
		' With Eres = 0.5, an entry of 0.2 is shown as 0.5.
		V = Val(Text21.Text)
		Z = Eres
		If V < Eres Then V = Eres
		Text21.Text = CType(V, Single)
		
	End Sub
	
	Private Sub text21_MouseMove(eventSender As System.Object, eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text21.MouseMove
		' Hovering only reveals Label19; no handler in this file hides it again.
		Label19.Visible = True
	End Sub
	
	Private Sub Text3_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text3.Click
		' Click clears Text3's Tag. Double-click sets it to 1 and also opens a form chosen by
		' language.
		Text3.Tag = 0
	End Sub
	
	Private Sub Text3_DoubleClick(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text3.DoubleClick
		Text3.Tag = 1
		
		' Spanish and English both open Form21 and call clo, while Portuguese opens Form3 and
		' calls clu. totales then runs in every case, even when both flags are set and no form
		' opens.
		If Not fCastIng And Not portu Then
			
			My.Forms.Form21.Show()
			clo()
			
		ElseIf portu And Not fCastIng
			
			My.Forms.Form3.Show()
			clu()
		ElseIf fCastIng And Not portu
			
			My.Forms.Form21.Show()
			clo()
		End If
		
		totales()
		
	End Sub
	
	Private Sub Text3_Enter(eventSender As System.Object, eventArgs As System.EventArgs) Handles Text3.Enter
		
		' When Picture6 is showing, all three pictures are hidden. Text18 and Text19 are then
		' locked, so the Rb1 step can't be edited once temperature entry begins.
		If Picture6.Visible Then
			
			Picture6.Visible = False
			Picture1.Visible = False
			Picture10.Visible = False
			
			
		End If
		Text18.Enabled = False
		Text19.Enabled = False
		
		Label24.Visible = False
		SSPanel1.Visible = True
		
		If fCastIng Then
			SSPanel1.Text = "It places the ambient temperature in which will operate the circuit, this it will be decisive of the variation of polarization direct Base - Emitter"
		ElseIf portu Then
			SSPanel1.Text = "Asine temperatura ambiente na que trabalhara o circuito, ela determina o valor da polarizaçao direta Base _Emisor"
		ElseIf Not fCastIng Then 
			SSPanel1.Text = " Coloque la temperatura ambiente en la que operará el circuito, esta será determinante de la variacion de polarizacion directa Base - Emisor"
			
		End If
		
	End Sub
	
	Private Sub Text3_KeyPress(eventSender As System.Object, eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress
		Dim eventKeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim erre As String
		Dim respuestaerror As String
		
		eventKeyAscii = LePuCo(eventKeyAscii)
		modificado = True
		Select Case eventKeyAscii
			Case System.Windows.Forms.Keys.Enter
				' Enter on an empty box shows an error and keeps focus. With any text, guidance is
				' shown and Text4 is enabled and focused.
				If Text3.Text = "" Then
					If fCastIng Then
						respuestaerror = " Place a number..."
					ElseIf portu Then
						respuestaerror = "você deve colocar um número..."
					ElseIf Not fCastIng Then
						respuestaerror = "Debe colocar una cifra..."
					End If
					erre = "Error"
					MsgBox(respuestaerror, MsgBoxStyle.Exclamation, erre)
					
					Text3.Focus()
				Else
					If fCastIng Then
						STA70.Text = "For inferior Qic to 10 MA places value from 2,5 to 3" & vbLf & "              For Qic superior to 10 mA places the value 3"
					ElseIf Not portu Then 
						STA70.Text = "Para Qic inferior a 10 mA coloque cifra de 2,5 a 3  " & vbLf & "          Para Qic superior a 10 mA coloque la cifra 3"
					ElseIf portu Then
						STA70.Text = "Para Qic inferior a 10 mA insere cifra de 2,5 a 3  " & vbLf & "          Para Qic superior a 10 mA ibsira a cifra 3"
						
					End If
					Text4.Enabled = True
					Text4.Focus()
				End If
			Case System.Windows.Forms.Keys.Escape
				If fCastIng Then
					STA70.Text = "For inferior Qic to 10 MA places value from 2,5 to 3" & vbLf & "              For Qic superior to 10 mA places the value 3"
				ElseIf Not portu Then 
					STA70.Text = "Para Qic inferior a 10 mA coloque cifra de 2,5 a 3  " & vbLf & "          Para Qic superior a 10 mA coloque la cifra 3"
				ElseIf portu Then
					STA70.Text = "Para Qic inferior a 10 mA insere cifra de 2,5 a 3  " & vbLf & "          Para Qic superior a 10 mA ibsira a cifra 3"
					
				End If
				' Escape sets the default of 70, closes Form21 (which Text3_DoubleClick may have
				' opened), then moves to Text4.
				Text3.Text = 70
				Form21.Close()
				Text4.Enabled = True
				Text4.Focus()
		End Select
		eventArgs.KeyChar = Chr(eventKeyAscii)
		If eventKeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
End Class
