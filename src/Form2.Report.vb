' Assembles a plain-text lab report for a common-emitter transistor design by joining fixed
' exercise text with the current contents of the form's text boxes and labels. A single flag picks
' an English or a Spanish layout, and the visibility of image2 and Text21 picks the circuit
' variant whose title, exercise values and result heading are emitted. The method only reads
' control state and changes nothing on the form, so the result lines carry whatever the design
' fields hold at the moment of the call. The finished text comes back as one string.
Partial Public Class Form2
  Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the report as one string. Its sections depend on the language flag and on which of
    ''' image2 and Text21 are visible. Both hidden means base bias without bypass, only image2
    ''' visible means base bias with bypass, and both visible means emitter bias with bypass.
    ''' The report is returned to the caller.
    ''' </summary>
    Private Function PrintTxt() As String
        ' Only one of the two accumulators is filled, chosen by fCastIng: t2 holds the English
        ' text and t1 the Spanish text. Both start as Nothing, and Visual Basic string
        ' concatenation treats Nothing as an empty string, so the first += simply yields its
        ' literal.
        Dim t1, t2 As String
        ' Asigna texto si fCastIng vale true
        If fCastIng = True Then
            ' The English header is written once, before the variant is examined; the Spanish
            ' branch instead repeats its header inside each variant block.
            t2 += "                Report Design" & vbCrLf
            t2 += "        Student: " & vbCrLf
            t2 += "        Course: " & vbCrLf
            ' Today and TimeOfDay are joined as Date values, so their text follows the current
            ' culture's date and time formats and reflects the moment the report is built.
            t2 += "        Date: " & Today & vbCrLf
            t2 += "        Time: " & TimeOfDay & vbCrLf
            ' And evaluates both visibility checks. The three conditions are mutually exclusive,
            ' and the fourth combination (image2 hidden, Text21 visible) matches none of them, so
            ' for it the English report has only the shared header, instructions and results.
            If image2.Visible = False And Text21.Visible = False Then
                t2 += "                  Common Emitter, Feedback for Current, polarized for Base" & vbCrLf & vbCrLf
                t2 += "        Exercise N° 1 " & vbCrLf
                t2 += "                Make a design with predetermined data : " & vbCrLf
                t2 += "                Then it varied Rb1 until obtaining the current Qic according to Circuit  Parameters... " & vbCrLf
                t2 += "        Exercise N° 2 " & vbCrLf
                t2 += "                Make a design with the following data : " & vbCrLf
                t2 += "	%/\Qic =  1 " & vbCrLf
                t2 += "	T (ºC) =  90 °" & vbCrLf
                t2 += "	/\Vbe = 3 mV" & vbCrLf
                t2 += "        Exercise N° 3 " & vbCrLf
                t2 += "	Rlw  =  2 kohm" & vbCrLf
                t2 += "	S = 1" & vbCrLf
                t2 += "	Vg =  2" & vbCrLf
                t2 += "        Exercise N° 4 " & vbCrLf
                t2 += "	Rlw (Kohm) =  1 kohm" & vbCrLf
                t2 += "	 S = 1" & vbCrLf
                t2 += "	Vg = 10" & vbCrLf
            ElseIf image2.Visible = True And Text21.Visible = False Then
                ' Same exercise text as the base-bias block except for the title and the supply
                ' values Vg in exercises 3 and 4: 55 and 200 instead of 2 and 10.
                t2 += "                  Common Emitter, Feedback for Current, polarized for Base, Bypass" & vbCrLf & vbCrLf
                t2 += "        Exercise N° 1 " & vbCrLf
                t2 += "                Make a design with predetermined data : " & vbCrLf
                t2 += "                Then it varied Rb1 until obtaining the current Qic according to Circuit  Parameters... " & vbCrLf
                t2 += "        Exercise N° 2 " & vbCrLf
                t2 += "                Make a design with the following data : " & vbCrLf
                t2 += "	%/\Qic =  1 " & vbCrLf
                t2 += "	T (ºC) =  90 °" & vbCrLf
                t2 += "	/\Vbe = 3 mV" & vbCrLf
                t2 += "        Exercise N° 3 " & vbCrLf
                t2 += "	Rlw  =  2 kohm" & vbCrLf
                t2 += "	S = 1" & vbCrLf
                t2 += "	Vg =  55" & vbCrLf
                t2 += "        Exercise N° 4 " & vbCrLf
                t2 += "	Rlw (Kohm) =  1 kohm" & vbCrLf
                t2 += "	 S = 1" & vbCrLf
                t2 += "	Vg = 200" & vbCrLf
            ElseIf image2.Visible = True And Text21.Visible = True Then
                ' In this emitter-bias block, exercise 1 has no follow-up line about varying Rb1.
                ' The exercise values otherwise match the bypass block.
                t2 += "                  Common Emitter, Feedback for Current, polarized for Emitter, Bypass" & vbCrLf & vbCrLf
                t2 += "        Exercise N° 1 " & vbCrLf
                t2 += "                Make a design with predetermined data : " & vbCrLf
                t2 += "        Exercise N° 2 " & vbCrLf
                t2 += "                Make a design with the following data : " & vbCrLf
                t2 += "	%/\Qic =  1 " & vbCrLf
                t2 += "	T (ºC) =  90 °" & vbCrLf
                t2 += "	/\Vbe = 3 mV" & vbCrLf
                t2 += "        Exercise N° 3 " & vbCrLf
                t2 += "	Rlw  =  2 kohm" & vbCrLf
                t2 += "	S = 1" & vbCrLf
                t2 += "	Vg =  55" & vbCrLf
                t2 += "        Exercise N° 4 " & vbCrLf
                t2 += "	Rlw (Kohm) =  1 kohm" & vbCrLf
                t2 += "	 S = 1" & vbCrLf
                t2 += "	Vg = 200" & vbCrLf
            End If
            ' These closing instructions follow whichever exercise block ran, including the case
            ' where none did.
            t2 += "	 Arrives at the end of the exercises assigning predetermined  and normalized values." & vbCrLf
            t2 += "	 Remembers to save the results in a file with the Text Editor" & vbCrLf
            t2 += "        " & vbCrLf
            ' The result heading repeats the three visibility tests as independent Ifs rather than
            ' an ElseIf chain. Because the conditions cannot overlap, at most one heading is
            ' added.
            If image2.Visible = True And Text21.Visible = False Then
                t2 += "        Result of Bypass design: " & vbCrLf
            End If
            If image2.Visible = True And Text21.Visible = True Then
                t2 += "        Result of  Bypass polarized by Emitter design: " & vbCrLf
            End If
            If image2.Visible = False And Text21.Visible = False Then
                t2 += "        Result of polarized by Base design without Bypass: " & vbCrLf
            End If
            ' Result lines copy control text verbatim, with no formatting or validation, so an
            ' empty box leaves a label with nothing after it. Here + acts like & because both
            ' operands are String.
            t2 += "	%/\Qic = " + Text1.Text + vbCrLf
            t2 += "	T (ºC) = " + Text3.Text + vbCrLf
            t2 += "	/\Vbe = " + Text4.Text + vbCrLf
            t2 += "	Qic (mA) = " + Text8.Text + vbCrLf
            t2 += "	Res = " + Text15.Text + vbCrLf
            t2 += "	Rlw (Kohm) = " + Text9.Text + vbCrLf
            t2 += "	S = " + Text10.Text + vbCrLf
            t2 += "	Vg) = " + Text11.Text + vbCrLf
            t2 += "	RL (kohm) = " + Text17.Text + vbCrLf
            t2 += "	fo = " + Text12.Text + vbCrLf
            t2 += "	Eopp = " + Text13.Text + vbCrLf
            t2 += "	Es = " + Text16.Text + vbCrLf
            t2 += "	Beta (hFE) = " + Text2.Text + vbCrLf
            t2 += "	Ic (mA)= " + Text6.Text + vbCrLf
            t2 += "	Si / Ge = " + Text7.Text + vbCrLf
            t2 += "	Rb2 (kohm) = " + Text18.Text + vbCrLf
            t2 += "	Rb1 (kohm) = " + Text19.Text + vbCrLf
            ' Text21's text is written without a label and whether or not the control is visible,
            ' so in the base-bias variants the hidden box's content still appears.
            t2 += "	" + Text21.Text + vbCrLf
            t2 += "	Current Qic = " + Label24.Text + vbCrLf
            ' statu25's text is also written without a prefix, so this line carries whatever
            ' caption it currently shows.
            t2 += "	" + statu25.Text + vbCrLf
            t2 += "	ERes = " + VRes.Text + vbCrLf
            t2 += "	ERL = " + ER.Text + vbCrLf & vbCrLf
            ' The questionnaire is fixed text and is the same for all variants.
            t2 += "	Answer the following questionnaire : " & vbCrLf
            t2 += "	That parameters define the voltage of stability, ERes..?" & vbCrLf
            t2 += "	To that parameters influence the different load values Rlw..?" & vbCrLf
            t2 += "	To that parameters influence to elevate Vg..?" & vbCrLf
            t2 += "	To that parameters influence to rise ERes..?" & vbCrLf
            t2 += "	Does you mention and do justify which voltage  influence " & vbCrLf
            t2 += "	in the cutting off the output sign Eopp..?" & vbCrLf
            t2 += "	Like bigger entrance impedance is obtained..?" & vbCrLf
            t2 += "	Which the advantages and disadvantages are of using " & vbCrLf
            t2 += "	circuits Bypass..?" & vbCrLf
            t2 += "	Which the advantages and disadvantages are of using circuits" & vbCrLf
            t2 += "	polarized by Emitter..?" & vbCrLf
        Else
            ' The Spanish layout uses three independent Ifs on the same visibility pairs. Each
            ' block carries its own header, title and exercise values. When image2 is hidden and
            ' Text21 is visible, none of them runs and the report starts directly at the result
            ' lines.
            If image2.Visible = True And Text21.Visible = True Then
                t1 += "                Elaboración de Informe" & vbCrLf
                t1 += "        Alumno: " & vbCrLf
                t1 += "        Curso: " & vbCrLf
                t1 += "        Fecha: " & Today & vbCrLf
                t1 += "        Hora: " & TimeOfDay & vbCrLf
                t1 += "                Emisor Común Realimentado p/ corriente, polarizado p/ Emisor, totalmente desacoplado" & vbCrLf & vbCrLf
                t1 += "        Ejercicio N° 1 " & vbCrLf
                t1 += "                Realice un diseño con datos predeterminados: " & vbCrLf
                t1 += "                Luego Comience otro cambiando valores de fuente de alimentación ó  valores de Res y observe resultados ... " & vbCrLf
                t1 += "        Ejercicio N° 2 " & vbCrLf
                t1 += "                Realice un diseño con los siguientes datos : " & vbCrLf
                t1 += "	%/\Qic =  1 " & vbCrLf
                t1 += "	T (ºC) =  90 °" & vbCrLf
                t1 += "	/\Vbe = 3 mV" & vbCrLf
                t1 += "        Ejercicio N° 3 " & vbCrLf
                t1 += "	Rlw  =  2 kohm" & vbCrLf
                t1 += "	S = 1" & vbCrLf
                t1 += "	Vg = 300" & vbCrLf
                t1 += "	Copie y Pegue cada uno de los resultados obtenidos en un archivo ..." & vbCrLf
                t1 += "        Ejercicio N° 4 " & vbCrLf
                t1 += "	Rlw (Kohm) =  2 kohm" & vbCrLf
                t1 += "	 S = 1" & vbCrLf
                t1 += "	Vg = 20" & vbCrLf
                t1 += "	Llegue al final de los ejercicios asignando valores predeterminados y normalizados." & vbCrLf
                t1 += "	Recuerde salvar los resultados obtenidos para cada diseño en un archivo" & vbCrLf
                t1 += "	con el Editor de Textos" & vbCrLf
                t1 += "        " & vbCrLf
            End If
            ' This base-bias block uses the same exercise values as the English one (Vg 2 and 10).
            ' The emitter-bias block above uses Vg 300 and 20 and Rlw 2 kohm in exercise 4.
            If image2.Visible = False And Text21.Visible = False Then
                t1 += "                Elaboración de Informe" & vbCrLf
                t1 += "        Alumno: " & vbCrLf
                t1 += "        Curso: " & vbCrLf
                t1 += "        Fecha: " & Today & vbCrLf
                t1 += "        Hora: " & TimeOfDay & vbCrLf
                t1 += "                Emisor Común Realimentado p/ corriente, polarizado p/ Base" & vbCrLf & vbCrLf
                t1 += "        Ejercicio N° 1 " & vbCrLf
                t1 += "                Realice un diseño con datos predeterminados: " & vbCrLf
                t1 += "                Luego varíe Rb1 hasta obtener la corriente Qic según Parámetros circuitales... " & vbCrLf
                t1 += "        Ejercicio N° 2 " & vbCrLf
                t1 += "                Realice un diseño con los siguientes datos : " & vbCrLf
                t1 += "	%/\Qic =  1 " & vbCrLf
                t1 += "	T (ºC) =  90 °" & vbCrLf
                t1 += "	/\Vbe = 3 mV" & vbCrLf
                t1 += "        Ejercicio N° 3 " & vbCrLf
                t1 += "	Rlw  =  2 kohm" & vbCrLf
                t1 += "	S = 1" & vbCrLf
                t1 += "	Vg =  2" & vbCrLf
                t1 += "	Copie y Pegue cada uno de los resultados obtenidos en un archivo ..." & vbCrLf
                t1 += "        Ejercicio N° 4 " & vbCrLf
                t1 += "	Rlw (Kohm) =  1 kohm" & vbCrLf
                t1 += "	 S = 1" & vbCrLf
                t1 += "	Vg = 10" & vbCrLf
                t1 += "	Llegue al final de los ejercicios asignando valores predeterminados y normalizados." & vbCrLf
                t1 += "	Recuerde salvar los resultados obtenidos para cada diseño en un archivo" & vbCrLf
                t1 += "	con el Editor de Textos" & vbCrLf
                t1 += "        " & vbCrLf
            End If
            ' Spanish bypass variant, with its own heading and Vg values of 200 and 350.
            If image2.Visible = True And Text21.Visible = False Then
                t1 += "                Elaboración de Informe Desacoplado" & vbCrLf
                t1 += "        Alumno: " & vbCrLf
                t1 += "        Curso: " & vbCrLf
                t1 += "        Fecha: " & Today & vbCrLf
                t1 += "        Hora: " & TimeOfDay & vbCrLf
                t1 += "                Emisor Común Realimentado p/ corriente, polarizado p/ Base Totalmente Desacoplado" & vbCrLf & vbCrLf
                t1 += "        Ejercicio N° 1 " & vbCrLf
                t1 += "                Realice un diseño con datos predeterminados: " & vbCrLf
                t1 += "        Ejercicio N° 2 " & vbCrLf
                t1 += "                Realice un diseño con los siguientes datos : " & vbCrLf
                t1 += "	%/\Qic =  1 " & vbCrLf
                t1 += "	T (ºC) =  90 °" & vbCrLf
                t1 += "	/\Vbe = 3 mV" & vbCrLf
                t1 += "        Ejercicio N° 3 " & vbCrLf
                t1 += "	Rlw  =  2 kohm" & vbCrLf
                t1 += "	S = 1" & vbCrLf
                t1 += "	Vg =  200" & vbCrLf
                t1 += "	Copie y Pegue cada uno de los resultados obtenidos en un archivo ..." & vbCrLf
                t1 += "        Ejercicio N° 4 " & vbCrLf
                t1 += "	Rlw (Kohm) =  1 kohm" & vbCrLf
                t1 += "	 S = 1" & vbCrLf
                t1 += "	Vg = 350" & vbCrLf
                t1 += "	Llegue al final de los ejercicios asignando valores predeterminados y normalizados." & vbCrLf
                t1 += "	Recuerde salvar los resultados obtenidos para cada diseño en un archivo" & vbCrLf
                t1 += "	con el Editor de Textos" & vbCrLf
                t1 += "        " & vbCrLf
            End If
            ' Only the two base-bias variants, which ask for Rb1 to be calibrated, check the
            ' resulting current. The emitter-bias variant skips the check.
            If image2.Visible = True And Text21.Visible = False Then
                t1 += "        Resultados de diseño Desacoplado: " & vbCrLf
                t1 += "	Corriente Qic obtenida (calibrando Rb1)= " & Label24.Text & vbCrLf
                ' These variables are declared As Object, so the arithmetic and comparisons below
                ' are late-bound and resolved at run time on the boxed values.
                Dim t3, t4, a, b As Object
                ' Val reads only the leading numeric part of Text8's text and returns a Double. It
                ' gives 0 when no digits lead.
                t3 = Val(Text8.Text)
                ' If na cannot be converted to Decimal, CDec raises an exception and no report is
                ' returned.
                t4 = CDec(na)
                ' a and b form a band of plus or minus 10% around the target. Multiplying the
                ' Decimal by the Double literal 0.1 gives Double results. Example: na = 5 gives a
                ' = 4.5 and b = 5.5.
                a = t4 - (t4 * 0.1)
                b = t4 + (t4 * 0.1)
                ' Or evaluates both sides, and the warning is added only when the measured value
                ' lies outside the band. With a band of 4.5 to 5.5, a Text8 value of 5.8 adds the
                ' warning, while 5.2 or exactly 5.5 does not.
                If t3 > b Or t3 < a Then
                    t1 += "	El valor de corriente obtenido con el ajuste de Rb1" & vbCrLf
                    t1 += "	NO es igual a la Qic deseada, por favor, Realícelo nuevamente " & vbCrLf
                    t1 += "	Tenga en cuenta qu los valores de tensiones y resistencias dependen de Qic... " & vbCrLf
                End If
            End If
            ' Emitter-bias results print only Text21's text here, without the Qic or ERes lines
            ' that the other Spanish variants add.
            If image2.Visible = True And Text21.Visible = True Then
                t1 += "        Resultados de diseño Polarizado por Emisor desacoplado: " & vbCrLf
                t1 += "	" + Text21.Text + vbCrLf
            End If
            If image2.Visible = False And Text21.Visible = False Then
                t1 += "        Resultados de diseño polarizado por Base s/desacoplar: " & vbCrLf
                t1 += "	Corriente Qic = " & Label24.Text & vbCrLf
                t1 += "	ERes = " & VRes.Text & vbCrLf
                ' This is the same plus-or-minus 10% check as in the bypass block, computed
                ' separately. A change to the tolerance has to be made in both places.
                Dim t3, t4, a, b As Object
                t3 = Val(Text8.Text)
                t4 = CDec(na)
                a = t4 - (t4 * 0.1)
                b = t4 + (t4 * 0.1)
                If t3 > b Or t3 < a Then
                    t1 += "	El valor de corriente obtenido con el ajuste de Rb1" & vbCrLf
                    t1 += "	NO es igual a la Qic deseada, por favor, Realícelo nuevamente " & vbCrLf
                    t1 += "	Tenga en cuenta que los valores de tensiones y resistencias dependen de Qic... " & vbCrLf
                End If
            End If
            ' The common Spanish result lines follow whichever variant block ran. Unlike the
            ' English list, they omit Text21, Label24 and VRes, which appear only in the variant
            ' blocks above.
            t1 += "	%/\Qic = " & Text1.Text & vbCrLf
            t1 += "	T (ºC) = " & Text3.Text & vbCrLf
            t1 += "	/\Vbe = " & Text4.Text & vbCrLf
            t1 += "	Qic (mA) = " & Text8.Text & vbCrLf
            t1 += "	Res = " & Text15.Text & vbCrLf
            t1 += "	Rlw (Kohm) = " & Text9.Text & vbCrLf
            t1 += "	S = " & Text10.Text & vbCrLf
            t1 += "	Vg) = " & Text11.Text & vbCrLf
            t1 += "	RL (kohm) = " & Text17.Text & vbCrLf
            t1 += "	fo = " & Text12.Text & vbCrLf
            t1 += "	Eopp = " & Text13.Text & vbCrLf
            t1 += "	Es = " & Text16.Text & vbCrLf
            t1 += "	Beta (hFE) = " & Text2.Text & vbCrLf
            t1 += "	Ic (mA)= " & Text6.Text & vbCrLf
            t1 += "	Si / Ge = " & Text7.Text & vbCrLf
            t1 += "	Rb2 (kohm) = " & Text18.Text & vbCrLf
            t1 += "	Rb1 (kohm) = " & Text19.Text & vbCrLf
            t1 += "	" & statu25.Text & vbCrLf
            t1 += "	ERL = " & ER.Text & vbCrLf
            ' Unlike the English report, no blank line separates ERL from the questionnaire.
            t1 += "	Conteste el siguiente cuestionario: " & vbCrLf
            t1 += "	Que parámetros definen la tensión de estabilidad Eres..?" & vbCrLf
            t1 += "	A que parámetros influye los distintos valores de carga Rlw ..?" & vbCrLf
            t1 += "	A que parámetros influye elevar Vg ..?" & vbCrLf
            t1 += "	A que parámetros influye elevar ERes ..?" & vbCrLf
            t1 += "	Mencione y justifique cuales son las tensiones que influyen en el recorte de la señal..?" & vbCrLf
            t1 += "	Como se obtiene mayor impedancia de entrada..?" & vbCrLf
            t1 += "	Cuales son las ventajas  y desventajas de utilizar circuitos desacoplados ..?" & vbCrLf
            t1 += "	Cuales son las ventajas  y desventajas de utilizar circuitos polarizados por Emisor ..?" & vbCrLf
            ' The Spanish text alone ends with this recommendation line.
            t1 += "	Aconsejo continuar con el diseño de Inversor de Fase" & vbCrLf
        End If
        ' Returns the accumulator that the chosen branch filled. The other one is still Nothing
        ' and is never returned.
        Return If(fCastIng = True, t2, t1)
    End Function

End Class
