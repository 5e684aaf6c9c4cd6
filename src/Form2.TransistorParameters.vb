' Form2's boxes Text3 (temperature), Text4 (delta Vbe), Text5 (Ec max), Text6 (Ic max), Text7
' (Vbe, Si/Ge) and Text8 (QIc).
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Holds the temperature read back from Text3 in Text4_Leave. It is declared As Object, so
	''' under Option Strict Off the arithmetic it takes part in is late-bound.
	''' </summary>
	Private t As Object
	Private na As Object
	''' <summary>
	''' Result of the emitter formula in Text4_Leave. It stays in the class after Voltaje has been
	''' updated from it.
	''' </summary>
	Private Eres As Object
	Private Ic As Object
	
	
	''' <summary>
	''' Clamps the temperature when the box loses focus: a value below 25 or above 200 is replaced
	''' by 25, and the box is rewritten with the accepted number. Val reads only the leading number,
	''' so "abc" gives 0 and becomes 25, "300" becomes 25, and "40 C" becomes 40.
	''' </summary>
	Private Sub Text3_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.Leave
		
		H = Val(Text3.Text)
		If H < 25 Or H > 200 Then
			H = 25
		End If
		Text3.Text = CStr(H)
	End Sub
	
	''' <summary>
	''' Hover help for the temperature box. When fCastIng is True the English texts are used,
	''' otherwise portu True picks Portuguese, otherwise Spanish. The branch order decides which
	''' text wins when both flags are True.
	''' </summary>
	Private Sub Text3_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text3.MouseMove
		status1.Visible = True
		If fCastIng = True Then
			status1.Text = " Ambient temperature"
			SSPanel1.Text = "Work's temperature of the circuit that you are designing "
			STA70.Text = "It places the ambient temperature in which will operate the circuit, this it will be decisive of the variation of polarization direct Base - Emitter"
		ElseIf portu = True Then 
			status1.Text = " Temperatura ambiente"
			SSPanel1.Text = "Temperatura de trabalho do circuito em desenho"
			STA70.Text = " Escreva temperatura ambiente na que operará o circuito, ela determina  a variação de polarização direta Base - Emissor"
		ElseIf fCastIng = False Then 
			status1.Text = " Temperatura ambiente" & Chr(10)
			SSPanel1.Text = "Temperatura en la cuál trabajará el equipo que está diseñando"
			STA70.Text = " Coloque la temperatura ambiente en la que operará el circuito, esta será determinante de la variacion de polarizacion directa Base - Emisor"
		End If
		' Hovering over this box also hides Picture2 and Picture7 if either of them is showing.
		If Picture2.Visible = True Or Picture7.Visible = True Then
			Picture2.Visible = False
			Picture7.Visible = False
		End If
	End Sub
	
	''' <summary>
	''' Tag values on Text4 are 0 after a click, 1 after a double-click and 2 after entering the
	''' box.
	''' </summary>
	Private Sub Text4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Click
		Text4.Tag = 0
	End Sub
	
	Private Sub Text4_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.DoubleClick
		' The Tag is set before totales() runs, so it is already 1 when that call starts.
		Text4.Tag = 1
		totales()
	End Sub
	
	''' <summary>
	''' Entering Text4 clears Text3's Tag and marks Text4 with 2, a value that neither the click
	''' handler (0) nor the double-click handler (1) sets.
	''' </summary>
	Private Sub Text4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Enter
		Text3.Tag = 0
		Text4.Tag = 2
		' fCastIng True gives English, otherwise portu False gives Spanish, otherwise Portuguese.
		' Every combination of the two flags sets exactly one text.
		If fCastIng = True Then
			SSPanel1.Text = " In the next step you will obtain the minimum voltage of stability that should be present in the Emitter, chord to the ambient temperature of work and the landslide of quiescent current  (delta QIc) elect."
		ElseIf portu = False Then 
			SSPanel1.Text = " En el proximo paso obtendra la tensión mínima de estabilidad que debe estar presente en el Emisor, acorde a la temperatura ambiente de trabajo y el corrimiento de corriente de reposo (delta QIc) elegido."
		ElseIf portu = True And fCastIng = False Then 
			SSPanel1.Text = " No  próximo passo obtivera a tensão mínima de estabilidade que deve ter no Emissor, acorde á temperatura ambiente de trabalho e o corrimento da corrente de reposo (delta QIc) elegido."
		End If
	End Sub
	
	Private Sub Text4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
		
		' KeyChar is held as a Short so it can pass through LePuCo and be compared with Keys
		' values. Keys.Enter (13) and Keys.Escape (27) equal the carriage-return and escape
		' character codes.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		
		KeyAscii = LePuCo(KeyAscii)
		' Any key press marks the data as modified, whatever LePuCo returned for it.
		modificado = True
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			' Enter on an empty box shows a localized error and keeps the focus here. Otherwise
			' Enter enables the QIc box (Text8), moves the focus to it and closes Form21.
			If Text4.Text = "" Then
				Dim msj As String
				
				Dim Titulo1 As String
				If fCastIng = True Then
					msj = " Place a number..."
					
				ElseIf portu = True Then 
					msj = "você deve colocar um número..."
				ElseIf fCastIng = False Then 
					msj = "Debe colocar una cifra..."
				End If
				Titulo1 = "Error"
				MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
				Text4.Focus()
			Else
				Text8.Enabled = True
				Text8.Focus()
				Form21.Close()
				' Both flags False land in the Spanish branch. fCastIng True together with portu
				' True matches no branch and leaves STA70 unchanged.
				If fCastIng = True And portu = False Then
					STA70.Text = " Esc...  predeterminated value.  "
				ElseIf fCastIng = False Then 
					STA70.Text = " Escape... valor predeterminado.  "
				ElseIf portu = True And fCastIng = False Then 
					STA70.Text = " Esc... valor predeterminado.  "
				End If
			End If
		End If
		' Escape fills in the default of 2.5 and moves on to Text8 without the empty check and
		' without closing Form21.
		If KeyAscii = System.Windows.Forms.Keys.Escape Then
			Text4.Text = CStr(2.5)
			Text8.Enabled = True
			Text8.Focus()
			If fCastIng = True Then
				STA70.Text = "                                                                                    Esc...predeterminated value.  "
				
			Else
				STA70.Text = "                                                                                    Escape... valor predeterminado.  "
			End If
		End If
		' Writing the possibly changed code back into KeyChar lets LePuCo's result replace the
		' typed character. A result of 0 sets Handled, so the TextBox discards the key.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' On leaving, the value read into H is clamped to the 2 to 3 mV range named in the hover text,
	''' with 2.5 as the default. For example, 3.5 becomes 2.5 and 2.2 stays 2.2. The emitter voltage
	''' is then recomputed into Voltaje from Text1, Text3 and Text4.
	''' </summary>
	Private Sub Text4_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Leave
		
		' Voltaje and Text8 are enabled first, so they are usable even if the calculation branch
		' is not taken.
		Voltaje.Enabled = True
		Text8.Enabled = True
		Dim vcc As Object
		Dim coefTemp As Object
		H = Val(Text4.Text)
		If H < 2 Or H > 3 Then
			H = 2.5
		End If
		Text4.Text = CStr(H)
		If Text4.Text = "" Then
			If fCastIng = True And portu = False Then
				STA70.Text = " Esc...  predeterminated value.  "
			ElseIf fCastIng = False Then 
				STA70.Text = " Escape... valor predeterminado.  "
			ElseIf portu = True And fCastIng = False Then 
				STA70.Text = " Esc... valor predeterminado.  "
			End If
			
			Text3.Focus()
		Else
			coefTemp = Val(Text4.Text)
			vcc = Val(Text1.Text)
			t = Val(Text3.Text)
			' Eres = (t - 20) x (coefTemp / 1000) x 100 / vcc. This is the drift in volts above 20
			' degrees, expressed as a percentage of vcc. Example: t = 45, coefTemp = 2.5 and vcc =
			' 12 give 25 x 0.0025 = 0.0625 V, and 0.0625 x 100 / 12 = 0.52. A zero or empty Text1
			' makes vcc 0, and the Double division then yields infinity (or NaN when t is 20)
			' instead of raising an error.
			Eres = CSng((t - 20) * (coefTemp / 1000) * 100 / vcc)
			Voltaje.Text = CStr(CSng(Eres))
		End If
	End Sub
	
	''' <summary>
	''' Hover help for delta Vbe. It uses the same flag order as Text3: fCastIng True, then portu
	''' True, then Spanish.
	''' </summary>
	Private Sub Text4_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text4.MouseMove
		status1.Visible = True
		If fCastIng = True Then
			status1.Text = " Increase of value of direct polarization x grade of temperature, according to current Qic, (2 to 3 mV)"
			SSPanel1.Text = " The increase of direct polarization increases the current and the temperature and again the direct polarization, causing the effect call avalanche"
			STA70.Text = " Increase of value of direct polarization x grade of temperature, according to current Qic, (2 to 3 mV)"
		ElseIf portu = True Then 
			status1.Text = " Aumento da tensão de polarização direta x grau de temperatura, acorde a corrente Qic, (2 a 3 mV)"
			SSPanel1.Text = "O aumento da polarização direta  aumenta a corrente e a temperatura, e novamente a polarização direta, provocando o que se conhece como efeito avalancha"
			STA70.Text = " Aumento de tensão de polarização direta x grado de temperatura, acorde a corrente Qic, (2 a 3 mV)"
		ElseIf fCastIng = False Then 
			status1.Text = " Aumento de tensión de polarizacion directa x grado de temperatura, segun corriente Qic, (2 a 3 mV)"
			SSPanel1.Text = "El aumento de polarización directa  aumenta la corriente y la temperatura y nuevamente la polarización directa, provocando lo que se conoce como efecto avalancha"
			STA70.Text = " Aumento de tensión de polarizacion directa x grado de temperatura, segun corriente Qic, (2 a 3 mV)"
		End If
	End Sub
	
	''' <summary>
	''' Clicking Text5 enables Text16 and clears the Tags of Text2, Text8 to Text13 and Text15 to
	''' Text17, then marks Text5 with 1. The Tags of Text3, Text4, Text6 and Text7 are left as they
	''' are.
	''' </summary>
	Private Sub Text5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.Click
		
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
		Text2.Tag = 0
		
		Text5.Tag = 1
		If fCastIng = True Then
			STA70.Text = "It places value of the Manual of Transistors. " & Chr(10) & "Esc = 100 mA"
		ElseIf portu = False Then 
			STA70.Text = " Coloque valor del Manual de Transistores. " & Chr(10) & "Esc = 100 mA"
		ElseIf portu = True Then 
			STA70.Text = "Insere o valor do Manual de Transistores. " & Chr(10) & "Esc = 100 mA"
		End If
	End Sub
	
	''' <summary>
	''' The Tag is set to 1 before totales() runs.
	''' </summary>
	Private Sub Text5_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.DoubleClick
		Text5.Tag = 1
		totales()
	End Sub
	
	''' <summary>
	''' Does the same as Text5_Click, but without changing the STA70 hint.
	''' </summary>
	Private Sub Text5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.Enter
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
		Text2.Tag = 0
		
		Text5.Tag = 1
	End Sub
	
	''' <summary>
	''' KeyPress for Ec max. The Enter key and the other keys take different paths depending on
	''' whether Text16 is enabled.
	''' </summary>
	Private Sub Text5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text5.KeyPress
		
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim msj As String
		Dim xx As Object
		
		Dim Titulo1 As String
		KeyAscii = LePuCo(KeyAscii)
		modificado = True
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			' Enter normalizes Text5 only while Text16 is enabled. Values below 1, including empty
			' or non-numeric text that Val reads as 0, become 25. The focus then always moves to
			' Text16, which is enabled first.
			If Text16.Enabled = True Then
				H = Val(Text5.Text)
				If H < 1 Then
					H = 25
				End If
				Text5.Text = CStr(CSng(H))
			End If
			Text16.Enabled = True
			Text16.Focus()
		Else
			' Any key other than Enter, while Text16 is disabled, either reports an empty Text5 or
			' updates the hint and moves on to Text6. While Text16 is enabled, other keys are only
			' passed through LePuCo.
			If Text16.Enabled = False Then
				If Text5.Text = "" Then
					If fCastIng = True Then
						msj = " Place a number..."
						
					ElseIf portu = True Then 
						msj = "você deve colocar um número..."
					ElseIf fCastIng = False Then 
						msj = "Debe colocar una cifra..."
					End If
					Titulo1 = "Error"
					MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
					Text5.Focus()
				Else
					status40.Visible = False
					' Here only fCastIng picks the text, so the Portuguese setting gets the
					' Spanish hint.
					If fCastIng = True Then
						STA70.Text = "It places value of the Manual of Transistors. " & Chr(10) & "Esc = 100 mA"
					Else
						STA70.Text = " Coloque valor del Manual de Transistores. " & Chr(10) & "Esc = 100 mA"
					End If
					xx = CSng(Text16.Text) - (CSng(Text15.Text) * CSng(Text8.Text) / 1000 + (CSng(Text8.Text)) * CSng(Text17.Text))
					
					Text6.Enabled = True
					Text6.Focus()
				End If
			End If
		End If
		' Same write-back as in the other KeyPress handlers: a code of 0 from LePuCo marks the key
		' as handled.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
		
	End Sub
	
	''' <summary>
	''' Only status1 changes here. When fCastIng and portu are both True, no branch matches and
	''' status1 keeps its previous text.
	''' </summary>
	Private Sub Text5_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text5.MouseMove
		
		status1.Visible = True
		If fCastIng = True And portu = False Then
			status1.Text = "Maximum voltage of Collector-Emitter, fact of the manual"
		ElseIf fCastIng = False And portu = False Then 
			status1.Text = " Tensión máxima de colector-emisor, dato del manual" & Chr(10) & "Doble click Ayuda"
		ElseIf fCastIng = False And portu = True Then 
			status1.Text = " Tensão máxima de Coletor-Emissor, dado do manual" & Chr(10) & "Doble click Ayuda"
		End If
	End Sub
	
	''' <summary>
	''' Clears the same Tags as Text5_Click plus Text5's own, then marks Text6 with 1.
	''' </summary>
	Private Sub Text6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.Click
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 0
		Text5.Tag = 0
		
		Text6.Tag = 1
	End Sub
	
	Private Sub Text6_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.DoubleClick
		Text6.Tag = 1
		totales()
	End Sub
	
	''' <summary>
	''' Entering Text6 resets the Tags as the click does and shows the localized note that values
	''' under 10 mA are refused.
	''' </summary>
	Private Sub Text6_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.Enter
		
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 0
		Text5.Tag = 0
		
		Text6.Tag = 1
		If fCastIng = True And portu = False Then
			STA70.Text = "Maximum current of Collector-Emitter, fact of the manual"
			SSPanel1.Text = " ...than less  10 mA No accept"
		ElseIf fCastIng = False And portu = False Then 
			STA70.Text = " Coloque la corriente máxima que brinda el manual, segun el tipo de transistor."
			SSPanel1.Text = " El programa NO acepta valores inferiores a 10 mA"
		ElseIf portu = True And fCastIng = False Then 
			STA70.Text = " Coloque a corrente máxima que mostra o manual, acorde ao tipo de transistor."
			SSPanel1.Text = " El programa NÃO aceita valores inferiores a 10 mA"
		End If
		
		' An empty maximum current shows the message and keeps the focus here, so it can be filled.
		If Text6.Text = "" Then
			
			Dim msj As String
			
			Dim Titulo1 As String
			If fCastIng = True And portu = False Then
				msj = " Place a number..."
				
			ElseIf portu = True And fCastIng = False Then 
				msj = "você deve colocar um número..."
			ElseIf fCastIng = False And portu = False Then 
				msj = "Debe colocar una cifra..."
			End If
			Titulo1 = "Error"
			MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
			Text6.Focus()
		End If
	End Sub
	
	''' <summary>
	''' KeyPress for Ic max. Enter normalizes the value and checks it against QIc. Escape loads a
	''' default.
	''' </summary>
	Private Sub Text6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim msj As String
		
		Dim z As Object
		Dim Titulo1 As String
		Dim res As String
		KeyAscii = LePuCo(KeyAscii)
		modificado = True
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			' Enter first normalizes the maximum current. Anything below 10, including empty text,
			' becomes 100, so the box holds a number after this step.
			H = Val(Text6.Text)
			If H < 10 Then
				H = 100
			End If
			Text6.Text = CStr(CSng(H))
			If fCastIng = True And portu = False Then
				STA70.Text = "Maximum current of Collector-Emitter, fact of the manual"
				SSPanel1.Text = " ...than less  10 mA No accept"
			ElseIf fCastIng = False And portu = False Then 
				STA70.Text = " Coloque la corriente máxima que brinda el manual, segun el tipo de transistor."
				SSPanel1.Text = " El programa NO acepta valores inferiores a 10 mA"
			ElseIf portu = True And fCastIng = False Then 
				STA70.Text = " Coloque a corrente máxima que mostra o manual, acorde ao tipo de transistor."
				SSPanel1.Text = " El programa NÃO aceita valores inferiores a 10 mA"
			End If
			' Design check: the quiescent current in Text8 may be at most 40% of the maximum.
			' Example: Text6 = 100 gives z = 40, so a Text8 of 40 passes and 40.5 fails. Both
			' values are read with Val, so an empty Text8 counts as 0 and passes.
			z = Val(Text6.Text) * 40 / 100
			Qic = Val(Text8.Text)
			If Qic > z Then
				If fCastIng = True And portu = False Then
					msj = "The current ' QIc ' doesn't should it overcomes the 40% of maxim that supports the transistor."
					
					Titulo1 = "Design approach..."
				ElseIf fCastIng = False And portu = False Then 
					msj = "La corriente ' QIc ', no debe superar el 40% de la máxima que soporta el transistor."
					
					Titulo1 = "Criterio de diseño..."
				ElseIf portu = True And fCastIng = False Then 
					msj = "A corrente ' QIc ', não pode superar o 40% da máxima que suporta o transistor."
					
					Titulo1 = "Critério de desenho..."
				End If
				' On failure the critical message is shown and the focus stays on Text6. The jump
				' skips the remaining Enter, empty-text and Escape handling and goes straight to
				' the key write-back.
				res = MsgBox(msj, MsgBoxStyle.Critical, Titulo1)
				Text6.Focus()

				
				GoTo EventExitSub
			End If
			' With Text16 still empty, the focus goes back to Text15. Otherwise Text7 (Vbe) is
			' enabled and focused.
			If Text16.Text = "" Then
				Text15.Focus()
			Else
				Text7.Enabled = True
				Text7.Focus()
			End If
		End If
		If Text6.Text = "" And KeyAscii = System.Windows.Forms.Keys.Enter Then
			If fCastIng = True Then
				msj = " Place a number..."
				
			ElseIf portu = True Then 
				msj = "você deve colocar um número..."
			ElseIf fCastIng = False Then 
				msj = "Debe colocar una cifra..."
			End If
			Titulo1 = "Error"
			MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
		End If
		' Escape sets the maximum current to 100 without the 40% check and moves on to Text7.
		If KeyAscii = System.Windows.Forms.Keys.Escape Then
			If fCastIng = True And portu = False Then
				STA70.Text = "If Esc pulses, it corresponds to transistor of Silicon. " & Chr(10) & "If it uses transistor of Germanium, assign 0,2 volt"
			ElseIf fCastIng = False And portu = False Then 
				STA70.Text = " Coloque la corriente máxima que brinda el manual, segun el tipo de transistor."
			ElseIf portu = True And fCastIng = False Then 
				STA70.Text = " Insere a corrente máxima que mostra o manual, acorde o  transistor."
			End If
			Text6.Text = CStr(100)
			Text7.Enabled = True
			Text7.Focus()
		End If
		
		
' Both the normal path and the jump from the failed 40% check end here, so LePuCo's result is
' always written back.
EventExitSub: 
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Leaving an empty Text6 shows the error and sends the focus to Text5, the Ec max box, rather
	''' than back to Text6.
	''' </summary>
	Private Sub Text6_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.Leave
		
		If Text6.Text = "" Then
			Dim msj As Object
			
			
			Dim Titulo1 As String
			If fCastIng = True And portu = False Then
				msj = " Place a number..."
				
			ElseIf fCastIng = False And portu = False Then 
				msj = "Debe colocar una cifra..."
			ElseIf portu = True And fCastIng = False Then 
				msj = "você deve colocar um número..."
			End If
			Titulo1 = "Error"
			MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
			Text5.Focus()
		End If
	End Sub
	
	''' <summary>
	''' Hover help for Ic max. When both flags are True, no branch matches and status1 is left as it
	''' was.
	''' </summary>
	Private Sub Text6_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text6.MouseMove
		
		status1.Visible = True
		If fCastIng = True And portu = False Then
			status1.Text = "Maximum current of collector. Date of the manual"
		ElseIf fCastIng = False And portu = False Then 
			status1.Text = " Corriente máxima de colector. Dato del manual" & Chr(10) & "Doble click Ayuda"
		ElseIf portu = True And fCastIng = False Then 
			status1.Text = " Corrente máxima de coletor. Dado do manual" & Chr(10) & "Dobre click Ajuda"
		End If
	End Sub
	
	''' <summary>
	''' Clears the Tags of the same boxes as Text6_Click plus Text6, then marks Text7 with 1.
	''' </summary>
	Private Sub Text7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.Click
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 0
		Text5.Tag = 0
		Text6.Tag = 0
		
		Text7.Tag = 1
	End Sub
	
	Private Sub Text7_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.DoubleClick
		Text7.Tag = 1
		totales()
	End Sub
	
	''' <summary>
	''' Besides resetting the Tags, entering Text7 resizes Form21 to 350 wide by 663 high every
	''' time.
	''' </summary>
	Private Sub Text7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.Enter
		Text15.Tag = 0
		Text8.Tag = 0
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text13.Tag = 0
		Text16.Tag = 0
		Text2.Tag = 0
		Text5.Tag = 0
		Text6.Tag = 0
		
		Text7.Tag = 1
		Form21.Height = 663
		Form21.Width = 350
		If fCastIng = True And portu = False Then
			SSPanel1.Text = "Few options.., better decisions!!"
		ElseIf fCastIng = False And portu = False Then 
			SSPanel1.Text = "Pocas opciones.., mejores decisiones !!"
		ElseIf portu = True And fCastIng = False Then 
			SSPanel1.Text = "Poucas opcionais.., melhores decisões !!"
		End If
	End Sub
	
	''' <summary>
	''' GotFocus and MouseMove both blank STA70 and Label5. The KeyPress handler then writes a new
	''' hint into STA70.
	''' </summary>
	Private Sub Text7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text7.GotFocus
		STA70.Text = ""
		Label5.Text = ""
	End Sub
	
	''' <summary>
	''' KeyPress for Vbe. Both a valid Enter and Escape hand over to Text18, which is where Rb2 is
	''' entered.
	''' </summary>
	Private Sub Text7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text7.KeyPress
		
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim msj As Object
		
		Dim Titulo1 As String
		KeyAscii = LePuCo(KeyAscii)
		
		modificado = True
		If KeyAscii = System.Windows.Forms.Keys.Enter Then
			' Enter on empty text reports the error and jumps to the write-back, so Text18 is not
			' reached.
			If Text7.Text = "" Then
				
				If fCastIng = True And portu = False Then
					msj = " Place a number..."
					
				ElseIf portu = True And fCastIng = False Then 
					msj = "você deve colocar um número..."
				ElseIf fCastIng = False And portu = False Then 
					msj = "Debe colocar una cifra..."
				End If
				Titulo1 = "Error"
				MsgBox(msj, MsgBoxStyle.Exclamation, Titulo1)
				Text7.Focus()
				

				GoTo EventExitSub
			End If
			' A valid Enter hides sta3, shows the Rb2 = S x Res hint and statu22, then enables and
			' focuses Text18.
			sta3.Visible = False
			If fCastIng = True And portu = False Then
				STA70.Text = "It places a normalized value. " & Chr(10) & " The Calculation of Rb2 is obtained by means of  that formulates it: " & Chr(10) & "      Rb2 = S x Res"
			ElseIf fCastIng = False And portu = False Then 
				STA70.Text = "Coloque un valor normalizado. " & Chr(10) & "El Cálculo de Rb2 se obtiene mediante la formula: " & Chr(10) & "      Rb2 = S x Res"
			ElseIf portu = True And fCastIng = False Then 
				STA70.Text = "Insere um valor normalizado. " & Chr(10) & "O Cálculo de Rb2 se obtive mediante a formula: " & Chr(10) & "      Rb2 = S x Res"
			End If
			
			statu22.Visible = True
			Text18.Enabled = True
			Text18.Focus()
		End If
		' Escape stores the 0.6 volt silicon default and follows the same hand-over to Text18 as
		' Enter.
		If KeyAscii = System.Windows.Forms.Keys.Escape Then
			sta3.Visible = False
			If fCastIng = True And portu = False Then
				STA70.Text = "It places a normalized value. " & Chr(10) & " The Calculation of Rb2 is obtained by means of  that formulates it: " & Chr(10) & "      Rb2 = S x Res"
			ElseIf fCastIng = False And portu = False Then 
				STA70.Text = "Coloque un valor normalizado. " & Chr(10) & "El Cálculo de Rb2 se obtiene mediante la formula: " & Chr(10) & "      Rb2 = S x Res"
			ElseIf portu = True And fCastIng = False Then 
				STA70.Text = "Insere um valor normalizado. " & Chr(10) & "O Cálculo de Rb2 se obtive mediante a formula: " & Chr(10) & "      Rb2 = S x Res"
			End If
			Text7.Text = CStr(0.6)
			statu22.Visible = True
			Text18.Enabled = True
			Text18.Focus()
		End If
EventExitSub: 
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Vbe is kept within 0.2 to 0.7 volts. Anything outside that range, including 0 from empty
	''' text, becomes 0.6. For example, 0.3 stays 0.3 and 0.8 becomes 0.6.
	''' </summary>
	Private Sub Text7_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.Leave
		
		H = Val(Text7.Text)
		If H < 0.2 Or H > 0.7 Then
			H = 0.6
		End If
		Text7.Text = CStr(CSng(H))
	End Sub
	
	''' <summary>
	''' Hovering clears the STA70 and Label5 hints and shows the Enter default in status1. When both
	''' flags are True, status1 keeps its previous text.
	''' </summary>
	Private Sub Text7_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text7.MouseMove
		
		status1.Visible = True
		STA70.Text = ""
		Label5.Text = ""
		If fCastIng = True And portu = False Then
			status1.Text = "If Enter presses 0,6 volts it is assigned for  silicon"
		ElseIf fCastIng = False And portu = False Then 
			status1.Text = " Enter se asigna 0,6 volts para trans. de silicio" & Chr(10) & "Doble click Ayuda"
		ElseIf portu = True And fCastIng = False Then 
			status1.Text = " Enter  acena se 0,6 volts para trans. de silício" & Chr(10) & "Dobre click Ajuda"
		End If
	End Sub
	
	''' <summary>
	''' Text8's click marks itself with 1 and clears Text4, Text9 to Text12, Text15 and Text17.
	''' Unlike the other Click handlers, it leaves Text2, Text13 and Text16 unchanged.
	''' </summary>
	Private Sub Text8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.Click
		
		Text15.Tag = 0
		Text8.Tag = 1
		Text9.Tag = 0
		Text11.Tag = 0
		Text12.Tag = 0
		Text10.Tag = 0
		Text17.Tag = 0
		Text4.Tag = 0
	End Sub
	
	''' <summary>
	''' Text4's Tag is cleared and Text8's set before totales() runs.
	''' </summary>
	Private Sub Text8_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.DoubleClick
		Text4.Tag = 0
		Text8.Tag = 1
		totales()
	End Sub
	
	Private Sub Text8_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text8.Enter
		' Entering Text8 disables Text1, Text3 and Text4. The vcc, temperature and delta Vbe
		' values that fed Voltaje can then no longer be edited from these boxes.
		Text1.Enabled = False
		Text3.Enabled = False
		Text4.Enabled = False
		If fCastIng = True And portu = False Then
			SSPanel1.Text = " It is advisable to assign the current to which the parameters of the transistor were proven, according to data of the manual"
		ElseIf fCastIng = False And portu = False Then 
			SSPanel1.Text = " Es aconsejable asignar la corriente a la cual fueron probados los Parámetros del transistor, segun datos del manual"
		ElseIf portu = True And fCastIng = False Then 
			SSPanel1.Text = " É conveniente acenar a corrente á qual foi provados os Parâmetros do transistor, acorde dados do manual"
		End If
	End Sub
End Class
