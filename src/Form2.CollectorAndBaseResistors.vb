' Form2's boxes Text17 (RL), Text18 (Rb2) and Text19 (Rb1).
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Public Class Form2
	Inherits System.Windows.Forms.Form
	
    Private Sub Text17_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text17.DoubleClick
		Text17.Tag=1
		Call totales()
        Form14.Show()
    End Sub
	
    ''' <summary>
    ''' Entering the RL box shows Form21's SSCommand1, clears Text11's mark and sets Text17's, then
    ''' fills SSPanel1 and status1 with help in one language. fCastIng is tested first, so English
    ''' wins even when portu is also True; Portuguese needs portu True, and Spanish is the remaining
    ''' case.
    ''' </summary>
    Private Sub Text17_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text17.Enter
        Form21.Controls("SSCommand1").Visible = True
        Text11.Tag = 0
        Text17.Tag = 1
        If fCastIng = True Then
            SSPanel1.Text = "The value of continuous voltage  that is developed on this resistor (ERl), it will be minimum half of the voltage peak - peak  of output (Eopp)."
            status1.Text = "Put  normalizated  resistor " & Chr(10) & "Doble Click help"
        ElseIf portu = True Then
            SSPanel1.Text = "O valor do votage continua em este resistor (ERl), debera ser minimo a mitade  do votage pico - pico da salida (Eopp)."
            status1.Text = "Escreba valor normalizado do resistor " & Chr(10) & "Doble Click  Ayuda"
        ElseIf fCastIng = False Then
            SSPanel1.Text = "El valor de tensión continua que se desarrolle sobre este resistor (ERl), debera ser minimo la mitad  de la tensión pico - pico de salida (Eopp)."
            status1.Text = "Coloque valores normalizados de resistencia " & Chr(10) & "Doble Click Ayuda"
        End If
        sta2.Visible = False
        SSPanel1.Visible = True
        status1.Visible = True
    End Sub

    ''' <summary>
    ''' The key goes through LePuCo before anything else. Whatever code it returns is written back
    ''' into the event at the end, and a 0 marks the key handled so it never reaches the box.
    ''' </summary>
    Private Sub Text17_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text17.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = LePuCo(KeyAscii)
        ' Every key, including ones LePuCo discards, sets modificado.
        modificado = True
        Dim Msg As String
        Dim rP As String
        ' Only Enter commits the entry; other keys pass
        ' through unchecked.
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            ' An empty box on Enter only warns and keeps focus in the box, so the chain of enabled
            ' boxes does not move forward until a value is given.
            If Text17.Text = "" Then
                If fCastIng = True Then
                    Msg = " Place a number..."
                ElseIf portu = True Then
                    Msg = "você deve colocar um número..."
                ElseIf fCastIng = False Then
                    Msg = "Debe colocar una cifra..."
                End If
                rP = "Error"
                MsgBox(Msg, MsgBoxStyle.Exclamation, rP)
                Text17.Focus()
            Else
                H = Val(Text17.Text)
                ' A value below 0.001, including text that Val reads as 0, is replaced by Rl
                ' divided by 1000 and truncated with Fix.
                If H < 0.001 Then H = Fix(Rl / 1000)
                Text17.Text = H
                statu19.Visible = False
                ' ERl is the product of Text8 and RL as typed, for example Text8 2 with RL 4.7
                ' gives 9.4. It goes to both the ER label and TextBox2.
                Erl_Renamed = Val(Text8.Text) * Val(Text17.Text)
                ER.Text = CDec(Erl_Renamed) & "     Volts"
                TextBox2.Text = CDec(Erl_Renamed)
                ER.Visible = True
                sta2.Visible = True
                ' Committing RL enables Text12 and moves focus there, which is the next step in
                ' the entry chain.
                Text12.Enabled = True
                Text12.Focus()
                ' Each language line tests both flags, so when fCastIng and portu are both True
                ' none of them sets STA70.
                If fCastIng = True And portu = False Then STA70.Text = "Value of minimum frequency that operated the circuit, (cutt - off frequency)"
                If fCastIng = False And portu = False Then STA70.Text = " Valor de frecuencia mínima que operara el circuito, (frecuencia de corte)"
                If portu = True And fCastIng = False Then STA70.Text = " Valor da frequência mínima que operara o circuito, (frequência de corte)"
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
	
    ''' <summary>
    ''' Leaving clears the active mark and raises any value below 0.1 to 0.1. A 0.05 accepted by the
    ''' Enter check above is therefore rewritten to 0.1 here.
    ''' </summary>
    Private Sub Text17_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text17.Leave
        Text17.Tag = 0
        sta2.Visible = True
        H = Val(Text17.Text)
        If H < 0.1 Then H = 0.1
        Text17.Text = H
    End Sub

    ''' <summary>
    ''' Shows the same help as Text17_Enter, although the Portuguese wording differs slightly.
    ''' Hovering does not change any Tag.
    ''' </summary>
    Private Sub Text17_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Text17.MouseMove
        status1.Visible = True
        If fCastIng = True Then
            SSPanel1.Text = "The value of continuous voltage  that is developed on this resistor (ERl), it will be minimum half of the voltage peak - peak  of output (Eopp)."
            status1.Text = "Put  normalizated  resistor " & Chr(10) & "Doble Click help"
        ElseIf portu = True Then
            SSPanel1.Text = "O valor do voltagem continua neste resistor (ERl), deverá ter mínimo a metade  do voltagem pico - pico da saída (Eopp)."
            status1.Text = "Escreva valor normalizado do resistor " & Chr(10) & "Duble Clica  Ajuda"
        ElseIf fCastIng = False Then
            SSPanel1.Text = "El valor de tensión continua que se desarrolle sobre este resistor (ERl), debera ser minimo la mitad  de la tensión pico - pico de salida (Eopp)."
            status1.Text = "Coloque valores normalizados de resistencia " & Chr(10) & "Doble Click Ayuda"
        End If
        status1.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking Rb2 clears the Tag of every other input box and sets only Text18's, so Tag 1 marks
    ''' one active box at a time.
    ''' </summary>
    Private Sub Text18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text18.Click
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
        Text7.Tag = 0
        Text18.Tag = 1
    End Sub
	
    ''' <summary>
    ''' The Tag is set before totales runs, so totales sees Text18 as the marked box.
    ''' </summary>
    Private Sub Text18_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text18.DoubleClick
        Form14.Show()
        Text18.Tag = 1
        Call totales()
    End Sub
	
    ''' <summary>
    ''' Repeats the Tag reset from Text18_Click, because focus can arrive by keyboard without a
    ''' click. It also narrows Form21 to 350.
    ''' </summary>
    Private Sub Text18_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text18.Enter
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
        Text7.Tag = 0
        Text18.Tag = 1
        Form21.Width = 350
        status1.Visible = True
        ' The English text is chosen on fCastIng alone, while the Spanish and Portuguese lines
        ' both require fCastIng False.
        If fCastIng = True Then SSPanel1.Text = "If  assigns values but first floor that those calculated will obtain better stability (S), but... smaller entrance impedance (Zin)." + _
        "If  assigns values more high of Rb2, the circuit restitution more unstable, (less ' Drainage ' of sign, but... more entrance Zin)."
        If fCastIng = False And portu = False Then SSPanel1.Text = "Si asigna valores mas bajos que los calculados obtendrá mejor estabilidad ( S ), pero... menor impedancia de entrada ( Zin )." & Chr(10) & "Si asigna valores mas altos de Rb2, el circuito se torna mas inestable, (menos 'Drenaje' de señal, pero...mas Zin de entrada)."
        If portu = True And fCastIng = False Then SSPanel1.Text = "Sim você inserir  valores mais baixos que os calculados obtivera melhor estabilidade ( S ), pero... menor impedância na entrada ( Zin )." & Chr(10) & "Sim você inserir valores mas altos de Rb2, o circuito se torna poço seguro, (menos 'Drenagem' de sinal, pero...mais Zin na entrada)."
    End Sub

    Private Sub Text18_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text18.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        KeyAscii = LePuCo(KeyAscii)
        modificado = True
        Dim S4 As Object
        Dim rp As String
        If KeyAscii = System.Windows.Forms.Keys.Enter Then
            If Text18.Text = "" Then
                If fCastIng = True Then
                    S4 = " Place a number..."
                ElseIf portu = True Then
                    S4 = "você deve colocar um número..."
                ElseIf fCastIng = False Then
                    S4 = "Debe colocar una cifra..."
                End If
                rp = "Error"
                MsgBox(S4, MsgBoxStyle.Exclamation, rp)
                Text18.Focus()
            ElseIf Picture1.Visible = False And Picture10.Visible = False Then
                sta4.Visible = False
                If fCastIng = True Then
                    STA70.Text = "It places a preset of normalized double value, regarding Rb1"
                ElseIf portu = False Then
                    STA70.Text = "Coloque un preset de valor doble normalizado, respecto de Rb1   "
                ElseIf portu = True Then
                    STA70.Text = "Conecte um preset de valor dobre ao normalizado, respeito de Rb1   "
                End If
                statu22.Visible = False
                statu23.Visible = True
                statu24.Visible = True
                statu30.Visible = True
                sta3.Visible = True
                Text19.Enabled = True
                Text19.Focus()
            Else
                ' fCastIng is tested first here too, and Portuguese needs portu True with fCastIng
                ' False.
                If fCastIng = True Then
                    STA70.Text = "The values of entrance impedance don't differ of the values obtained when polarizing them for Base.."
                    statu24.Visible = True
                    statu24.Text = "Without resister Rb1... press ENTER"
                ElseIf fCastIng = False And portu = True Then
                    STA70.Text = " Os valores de impedância de entrada NÃO diferem dos valores obtidos quando o polarizarmos por Base.."
                    statu24.Visible = True
                    statu24.Text = " Sem resistor Rb1...pulse ENTER"
                ElseIf fCastIng = False Then
                    STA70.Text = " Los valores de impedancia de entrada NO difieren de los valores obtenidos al polarizarlos por Base.."
                    statu24.Visible = True
                    statu24.Text = " Sin resistor Rb1...pulse ENTER"
                End If
                Text19.Enabled = True
                Text19.Focus()
            End If
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub
	
    ''' <summary>
    ''' Leaving Rb2 does the main bias calculation. It takes Rb2 from the box, computes Rin, then
    ''' the preset Rb1 (RbU), Zin and the coupling and bypass capacitors, and writes the results to
    ''' the status labels and prefills Text19.
    ''' </summary>
    Private Sub Text18_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text18.Leave
        H = Val(Text18.Text)
        Dim X, Rin, ERload, SysB, Vre, Rei, RbU, Rpa, R1, ZinCbp1, RbTh, C, Cbp1, Cbp2, Cbp1Alt, A, Rb As Object
        ' An empty or near-zero Rb2 becomes 12 and is written back before anything else is
        ' checked.
        If H < 0.001 Then H = 12
        Text18.Text = H
        Rb2 = Rb2
        ' With Text10 empty the handler warns, moves focus to Text10 and returns before any
        ' calculation, leaving the labels as they were.
        If Text10.Text = "" Then
            If fCastIng = True Then
                A = MsgBox("It should place a value", MsgBoxStyle.OkOnly, "Error of data")
            ElseIf portu = False Then
                A = MsgBox("Debe colocar una cifra", MsgBoxStyle.OkOnly, "Error de datos")
            ElseIf portu = True Then
                A = MsgBox("Deve colocar una cifra", MsgBoxStyle.OkOnly, "Erro de dados")
            End If
            Text10.Focus()
            Exit Sub
        End If
        ' X is the value placed in parallel with Rb2. With Picture1 visible it is Text2 times 25
        ' divided by Text8; otherwise it is Text2 times Text15.
        If Picture1.Visible = True Then
            X = Val(Text2.Text) * (25 / Val(Text8.Text))
        Else
            X = CSng(Val(Text2.Text) * Val(Text15.Text))
        End If
        ' This is the product-over-sum parallel combination, in K. Text18 12 and X 1250 (1.25 K)
        ' give about 1.13, which Fix truncates to 1 for display.
        Rin = Val(Text18.Text) * (X / 1000) / (Val(Text18.Text) + X / 1000)
        statu23.Text = "B x Res=" & CDec(X / 1000) & " K" & Chr(10) & "Rin=" & Fix(Rin) & " K"

        ' With Picture10 shown and Picture1 hidden there is no Rb1, so only Label20 and the
        ' statu24 message change in this branch.
        If Picture1.Visible = False And Picture10.Visible = True Then
            Label20.Visible = True
            If fCastIng = True Then
                statu24.Text = "Without resistor Rb1... ENTER pulse"
            Else
                statu24.Text = " Sin resistor Rb1...pulse ENTER"
            End If
        Else
            ERload = Val(Text8.Text) * (Val(Text17.Text) / 1000)
            ' SysB adds ERload back in and Vre subtracts it again, so the Text17 term cancels and
            ' Vre equals Text16 - Text15*Text8/1000 - Text7. For example Text16 12, Text15 1000,
            ' Text8 2 and Text7 0.6 give 12 - 2 - 0.6 = 9.4.
            SysB = Val(Text16.Text) - (Val(Text15.Text) * Val(Text8.Text) / 1000 + Val(Text8.Text) / 1000 * Val(Text17.Text))
            Vre = SysB + ERload - Val(Text7.Text)
            re = Val(Text15.Text) / 1000
            Rei = re * Val(Text8.Text) / 1000
            ' RbU scales Rin by Vre over (Rei*1000 + Text7). With the numbers above, Rei is 1 *
            ' 0.002 = 0.002, so the divisor is 2 + 0.6 = 2.6. That makes RbU about 3.615 times
            ' Rin, about 4.09 for Rin 1.13.
            RbU = (Vre * Rin) / (Rei * 1000 + Val(Text7.Text))
            If fCastIng = True Then
                statu24.Text = " Preset  Rb1= " & CDec(RbU) & " K  Put normalized value..."
            ElseIf portu = False Then
                statu24.Text = " Preset  Rb1= " & CDec(RbU) & " K  Coloque valor comercial..."
            ElseIf portu = True Then
                statu24.Text = " Preset  Rb1= " & CDec(RbU) & " K  Conecte um valor comercial..."
            End If
            statu30.Text = Vre & " Volts"
            ' With Picture1 visible Zin is three branches in parallel: Rb2, RbU and X/1000.
            ' Otherwise it is Rin in parallel with RbU, and Rin already contains Rb2 and X.
            If Picture1.Visible = True Then
                Rpa = (Text18.Text * RbU) / (Text18.Text + RbU)
                Zin = (Rpa * X / 1000) / (Rpa + X / 1000)
            Else
                Zin = Rin * RbU / (Rin + RbU)
            End If
            ' Text15 is in ohms, so it is divided by 1000 to stand in parallel with the K values.
            R1 = (CSng(Text18.Text) / 2 * (CSng(Text15.Text) / 1000) / (CSng(Text18.Text) / 2 + CSng(Text15.Text) / 1000)) * CSng(Text2.Text)
            ZinCbp1 = RbU * R1 / (RbU + R1)
            ' B here is half of Rb2 in parallel with half of RbU. It is a field that is
            ' overwritten with Text15 a few lines below, so its value only lives until RbTh is
            ' computed.
            B = CSng(Text18.Text) / 2 * (RbU / 2) / (CSng(Text18.Text) / 2 + RbU / 2)
            ' RbTh is Text15/1000 in parallel with B, scaled by Text2, and is the impedance used
            ' for Cbp2.
            RbTh = CSng(Text2.Text) * ((CSng(Text15.Text) / 1000 * B) / (Text15.Text / 1000 + B))
            ' Zin is held in K, so it is multiplied by 1000 for the ohms label. TextBox1 gets the
            ' truncated K value.
            statu31.Text = " Zin= " & Fix(Zin * 1000) & "  ohms"
            TextBox1.Text = Fix(Zin)
            statu61.Text = "Zin (Cbp1)= " & Fix(ZinCbp1) & "  K " & Chr(10) & "Zin (Cbp1 y Cbp2)= " & Fix(RbTh) & " K"
            ' Each capacitor is sized so its reactance at the Text12 frequency is one tenth of the
            ' resistance it works against: C = 1e6 / (2*3.14*f*0.1*R). For example f 100 and Zin 1
            ' give 1e6 / 62.8, about 15924, which is shown divided by 1000 as 15.92.
            C = (1 / (2 * 3.14 * Val(Text12.Text) * 0.1 * Zin)) * 1000000
            Cbp1 = (1 / (2 * 3.14 * Val(Text12.Text) * 0.1 * Val(Text9.Text))) * 1000000
            Cbp2 = (1 / (2 * 3.14 * Val(Text12.Text) * 0.1 * RbTh)) * 1000000
        End If
        ' Cbp1Alt is computed on every path and uses half of Rb2 in ohms. The trailing /2 applies
        ' to the whole product because of left-to-right evaluation, which gives the same result as
        ' using Rb2*1000/2. CDbl raises an exception on text Val would accept, such as an empty
        ' Text12.
        Cbp1Alt = (1 / (2 * 3.14 * CDbl(Text12.Text) * 0.1 * (CDbl(Text18.Text) * 1000) / 2)) * 1000000
        statu71.Text = "Cbp1=" & CDec(Cbp1Alt) & ""
        statu32.Text = CSng(C / 1000) & " mf"
        statu33.Text = CSng(Cbp1 / 1000) & " mf"
        ' Dividing by 1000 and multiplying by 1000 leave Cbp2 unchanged, so only Fix's truncation
        ' affects the nf label.
        statu62.Text = "Cin = " & Fix(Cbp2 / 1000 * 1000) & " nf"
        Rb = Val(Text18.Text)
        B = Val(Text15.Text)
        ' Rb2 is in K and Text15 is in ohms, so Text15 is scaled by 1000 before the comparison.
        ' For example Rb2 0.8 against Text15 1000 (1 K) raises the design warning.
        If Rb < (B / 1000) Then
            If fCastIng = True Then A = MsgBox("It is convenient that Rb2 are not smaller to Res...", MsgBoxStyle.OkOnly, "Design approach")
            If fCastIng = False And portu = False Then A = MsgBox("Es conveniente que Rb2 no sea menor a Res...", MsgBoxStyle.OkOnly, "Criterio de diseño")
            If portu = True And fCastIng = False Then A = MsgBox("É conveniente que Rb2 não seja menor a Res...", MsgBoxStyle.OkOnly, "Critério do desenho")
        End If
        ' Text19 is prefilled with the computed Rb1 preset, and Text19_Enter later reads Rb2 back
        ' from Text18.
        Text19.Text = CSng(Val(RbU))
    End Sub
	
    ''' <summary>
    ''' Marks Text19 as the only active box and explains that the preset must be adjusted until the
    ''' collector current matches the circuit parameters.
    ''' </summary>
    Private Sub text19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text19.Click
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
        Text7.Tag = 0
        Text18.Tag = 0
        Text19.Tag = 1
        If fCastIng = True Then STA70.Text = "So that the values of obtained voltage are completed, it will adjust the ' Preset ' that replaces at Rb1 until obtaining a collector current (QIc), similar to the one assigned in those ' Parameters of the Circuit '"
        If fCastIng = False And portu = False Then STA70.Text = "Para que los valores de tensiones obtenidas se cumplan, debera ajustar el ' Preset ' que reemplaza a Rb1 hasta obtener una corriente de colector (QIc), igual a la asignada en los ' Parámetros del Circuito '"
        If fCastIng = False And portu = True Then STA70.Text = "Para que os valores de tensão obtidos se compram, deverá ajustar o ' Preset ' que reempraza a Rb1 hasta obtiver uma corrente de coletor (QIc), igual á inserida nos ' Parâmetros do Circuito '"
    End Sub
	
    ''' <summary>
    ''' Marks Text19 before totales runs and sizes Form21 to 350 by 593.
    ''' </summary>
    Private Sub Text19_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text19.DoubleClick
        Form14.Show()
        Text19.Tag = 1
        Form21.Height = 593
        Form21.Width = 350
        Call totales()
    End Sub
	
    Private Sub text19_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text19.Enter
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
        Text7.Tag = 0
        Text18.Tag = 0
        Text19.Tag = 1
        SSPanel1.Visible = True
        ' Label20 is made visible by Text18_Leave only in the Picture10 branch where Rb1 is
        ' absent, and that choice selects between the two help texts.
        If Label20.Visible = False Then
            If fCastIng = True And portu = False Then SSPanel1.Text = " Design Approach: so that the design parameters are completed, it will adjust the ' Preset ' that replaces at Rb1 until obtaining a collector current (QIc), similar to the one assigned in those ' Parameters of the Circuit '"
            If fCastIng = False And portu = False Then SSPanel1.Text = "Ayuda:  Criterio de diseño: Para que los Parámetros de diseño se cumplan," & Chr(10) & " debera ajustar el ' Preset ' que reemplaza a Rb1 hasta obtener una corriente de colector (QIc), igual a la asignada en los  'Parámetros del Circuito'"
            If fCastIng = False And portu = True Then SSPanel1.Text = "Ajuda:  Critério de desenho: Para que os Parâmetros de desenho se cumpram," & Chr(10) & " deverá ajustar o ' Preset ' no lugar do Rb1 hasta obtiver uma corrente de coletor (QIc), igual a inserida nos 'Parâmetros do Circuito'"
        Else
            If fCastIng = True Then SSPanel1.Text = "Helps: design Approach: so that the design parameters are completed, it will adjust the ' Preset ' that replaces at Rb1 until obtaining a collector current (QIc), similar to the one assigned in those ' Parameters of the Circuit '"
            If fCastIng = False And portu = False Then SSPanel1.Text = "Ayuda:  Los valores de los capacitores son en microFaradios"
            If fCastIng = False And portu = True Then SSPanel1.Text = "Ajuda:  os valores dos capacitores é em microFaradios"
        End If
        ' Rb2 is read again from Text18 and divided by Text15 in K to get S, which is written
        ' truncated to Text10. For example Rb2 12 and Text15 1000 give 12 * 1000 / 1000 = 12.
        ' Text15 goes through res.Text as a string and is converted back for the division.
        Rb2 = Val(Text18.Text)
        res.Text = CSng(Val(Text15.Text))
        S = Rb2 * 1000 / res.Text
        Text10.Text = CSng(Fix(S))
    End Sub
	
    ''' <summary>
    ''' Entering Text19 disables PictureBox1, and nothing in these handlers re-enables it.
    ''' </summary>
    Private Sub Text19_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text19.GotFocus
        PictureBox1.Enabled = False
    End Sub
End Class
