' Fills a help panel on Form21 with guidance for the input box on this form that is currently
' flagged, by finding the first text box in a fixed list whose Tag converts to 1. The matching
' branch writes a short caption into Form21's SSCommand1 control and a longer explanation into its
' Label1 control, both looked up by name through Form21.Controls. For the emitter resistor, gain
' and collector resistor boxes, the visibility of Text21 selects between two wordings: one based
' on the junction resistance r'e and one based on the emitter resistor Res. The chain relies on
' the Tag of the box being edited holding 1; if several boxes are flagged, the one tested first
' wins. Form21's Text23 control is hidden at the end of every call, whether or not a branch
' matched.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

#Region "RUTINAS"

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are on Form21's controls. Each
    ''' condition applies CDbl to a Tag. A Tag of Nothing converts to 0 and is skipped, but a Tag
    ''' holding non-numeric text throws before any later box is tested.
    ''' </summary>
    Private Sub ingles()
        ' Declared without a type, so texto is an Object and every .Text assignment made through
        ' it below is resolved late-bound at run time, which needs Option Strict to be off.
        Dim texto
        ' Controls finds the label by its Name. The string indexer gives Nothing when no control
        ' has that name, and the first texto.Text assignment would then fail.
        texto = Form21.Controls("Label1")
        ' Branches are tested from top to bottom and only the first with Tag = 1 runs, so the
        ' order of this chain decides precedence. For example, with both Text1 and Text3 flagged,
        ' only the Delta QIc help appears.
        If CDbl(Text1.Tag) = 1 Then
            ' The caption is set through the Control returned by Controls, so the assignment works
            ' for any control type named SSCommand1.
            Form21.Controls("SSCommand1").Text = " Delta QIc..."
            ' vbLf breaks the label text into paragraphs, and & _ continues the literal over
            ' several source lines. The ranges offered to the user are 1 to 3 for critical
            ' circuits and 5 to 7 for military equipment, with the box's default for anything
            ' else.
            texto.Text = " You are in the textbox corresponding to ~ Circuit's Parâmeters ~, it's called: " & vbLf & _
                                         " ~ Delta QIc ~, in him you  fix as how much change the current of Collector-Emmiter when the circuit is working under certain ambient temperature that you assign in the next  textbox" & vbLf & _
                                         " And that value is convenient to assign..? " & vbLf & _
                                         " For critical circuits (medical uses) does it use values from 1 to 3. " & vbLf & _
                                         " For  military's equipament, use values from 5 to 7. " & vbLf & _
                                         "If not sure,  leaves the predetermined value that  appears in the text bo, (equipament for audio commercial). " & vbLf & _
                                         "If you needs to know makes click on the button ´Delta QIc´ or on the Icon of the writing hand ." & vbLf & _
                                         "to continue with the design CLICK in the  textbox 'Delta QIc' and then Enter pulse "


        ElseIf CDbl(Text3.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " Temperatura..."
            ' This text has no vbLf breaks, unlike the Delta QIc text, so it reaches the label as
            ' a single paragraph that points the user to the temperature converter and the Delta
            ' Temp box.
            texto.Text = " You are in the text box corresponding to ~ Circuit's Parâmeters ~, it's called:   'T'" & vbLf & _
                                         " You will fix working  temperature to the circuit. And which value is convenient to assign..? " & vbLf & _
                                         "For critical circuits (medical circuit) it uses (or consult to the experts) a value him but exact possible. For circuits standard it uses high temperatures, superiors to 80 grades, (remember to observe the maximum temperature that supports the capsule of the transistor in the Manual of Transistors). If it is not sure it lets the predetermined value that appears in the text Box. On the left of this text  you will be able  to make use of an practice converter of temperature (Kelvin,Fahrenheit,Centígrados). after having carried out the conversion  makes Click on the text Box 'Delta Temp' and the obtained value will be assigned automatically. If you needs to know more, makes click on the Icon of the hand writing. To know more pulses 'Temperature... '"

        ElseIf CDbl(Text4.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " Delta Vbe..."
            ' The Delta Vbe help is a single sentence, the shortest text in the chain after the
            ' Si/Ge one.
            texto.Text = "In this Box you will enter the variation on direct polarization for each grade of temperature that goes up the  transistor capsule. "
        ElseIf CDbl(Text8.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " QIc..."
            ' The QIc help refers to the ERes box shown above and advises the smallest quiescent
            ' current, because Beta shifts with QIc and a larger QIc lowers the input impedance.
            texto.Text = " Observe el cuadro superior (ERes), esta es la tensión mínima necesaria en el Emisor, respecto de masa, para lograr la estabilidad del circuito a las condiciones antes mencionadas. Ahora asigne la corriente a la que fue probado el transistor según el Manual, luego tendremos tiempo de cambiarla si no es suficiente para alimentar a la carga (RLw)que proponen los Parámetros del Circuito. Es conveniente asignar la menor corriente posible, pues las caracteristicas de Beta (HFE y hFE) son muy distintas en la medida que la corriente de reposo (QIc) aumenta. Además cuanta más corriente  de Colector-Emisor (QIc) hagamos circular, menor será la impedancia de entrada resultante del circuito"
        ElseIf CDbl(Text15.Tag) = 1 Then
            ' Text21's visibility switches between two circuit variants. When it is visible, the
            ' help takes r'e into account and mentions the negative supply -Es; when it is hidden,
            ' r'e is ignored as small next to Res.
            If Text21.Visible = True Then
                ' The two captions differ only in their trailing dots (" Res" versus " Res.."), so
                ' the caption alone shows which variant of the text was loaded.
                Form21.Controls("SSCommand1").Text = " Res"
                ' Worked reminder: r'e = 25 mV / QIc gives r'e = 25 Ω for QIc = 1 mA, and r'e = 5
                ' Ω for QIc = 5 mA.
                texto.Text = " En este cuadro UD, puede asignar un valor normalizado de resistencia de Emisor (Res). Un cuadro referencial lo orienta para elegir el valor correcto según la tolerancia elegida del resistor (5%, 10% o 20%). Si coloca un valor menor  o mayor al calculado por el programa  variará la corriente de reposo (QIc) y la tensión de estabilidad (ERes) dependerâ del valor de la tensión de polarización (-Es). Asignando valores superiores obtendremos máa estabilidad  y no habra influencia sobre la ganancia (Vg) pedida en los Parámetros de Circuito.  Para este diseño consideramos el valor de la resistencia de Schockley (r'e) al estar Res desacoplada con un capacitor. Para seguir con el diseño: Click en el cuadro, coloque el valor normalizado y pulse Enter. Para recordar:" & vbLf & _
                                             "  r'e = 25 mV / QIc " & vbLf & " En donde 25 mV es la tensión de Schokley y QIc es la corriente de reposo (sin señal) del transistor."
            Else
                Form21.Controls("SSCommand1").Text = " Res.."
                ' In this variant the text says a different Res shifts QIc but leaves ERes
                ' unchanged. A larger Res also makes the requested gain harder to reach, because
                ' gain here is RLac / Res.
                texto.Text = " En este cuadro UD, puede asignar un valor normalizado de resistencia de Emisor (Res). Un cuadro referencial lo orienta para elegir el valor correcto según la tolerancia elegida del resistor (5%, 10% o 20%). Si coloca un valor menor  o mayor al calculado por el programa variará la corriente de reposo (QIc) pero no la tensión de estabilidad (ERes). Asignando valores superiores obtendremos máa estabilidad  pero será mas dificultoso obtener la ganancia (Vg) pedida en los Parámetros de Circuito.  Para este diseño no consideramos el valor de la resistencia de Schockley (r'e) por ser este de un valor pequeño, en ohms, respecto del resistor de Emisor (Res). Para seguir con el diseño: Click en el cuadro, coloque el valor normalizado y pulse Enter. Para recordar:" & vbLf & _
                                                  "         r'e = 25 mV / QIc " & vbLf & " En donde 25 mV es la tensión de Schokley y QIc es la corriente de reposo (sin señal) del transistor."
            End If
        ElseIf CDbl(Text9.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " RLw.."
            ' The RLw help warns that a load below 1 kΩ would need more than 40 % of the
            ' manufacturer's maximum current. For example, with Ic(max) = 100 mA that limit is 40
            ' mA.
            texto.Text = " En este cuadro UD, puede asignar un valor de resistencia de carga (RLw). Esta resistencia en Ohms representa la impedancia de entrada de una etapa amplificadora posterior ó un Relee ó un L.E.D. ó un motor." & vbLf & _
            " No colocar un valor menor o mayor al pedido, el programa calculará la corriente de reposo (QIc) necesaria. Si el valor es inferior a 1 Kohms es probable que el diseño no se pueda realizar, ya que el transistor deberá suministrar tanta corriente que excederá el 40% del máximo permitido por el fabricante. " & vbLf & _
            " Otro problema es que baja mucho el valor del Beta como así también aumenta la corriente de pérdida Colector-Base (Ico) lo cual hace que los resultados obtenidos no serian los esperados. " & vbLf & _
            " Los ejercicios propuestos en el icono 'Editor de Informes' tratan de demostrar esta situación."
        ElseIf CDbl(Text10.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " S.."
            ' The text bounds S below by 1, since Rb2 may not be smaller than Res, and gives 10 as
            ' the audio default. It recommends the same 1 to 3 range as Delta QIc for critical
            ' circuits.
            texto.Text = " En este cuadro UD, puede asignar un valor  de estabilidad (S). Este valór es un número, sin unidad, que representa cuanta corriente continua de polarización y cuanta corriente de señal alterna se derivarâ a masa. Que valór debemos colocar?, utilizaremos el mismo criterio que aplicamos para asignar el valor de la variación de corriente de Colector respecto de la temperatura ambiente (delta QIc); es decir pra circuitos críticos (eléctromedicina) colocaremos un valor de 1 a 3, para audio el valor predeterminado de 10 es suficiente. Como toda hipótesis de diseño esta se encuentra acotada por los siguientes criterios: el valór de el resistor de Base a masa (Rb2) no debe ser menor al valór del resistor de Emisor (Res), por ello 'S' no puede ser menor a 1 y para el caso particular de amplificadores realimentados por corriente, valores superiores a 10 (Rb2 muy grande respecto de Res) la estabilidad se torna incierta para todo el espectro de frecuencias de la señal de entrada. "

        ElseIf CDbl(Text11.Tag) = 1 Then
            ' This is the same Text21 switch as for Res. The visible variant derives gain from r'e
            ' and the hidden one from Res, and the advised upper limit differs tenfold between
            ' them (100 against 10).
            If Text21.Visible = True Then
                Form21.Controls("SSCommand1").Text = "...Vg"
                ' Worked case for Vg = RLac / r'e: with r'e = 25 Ω, the suggested ceiling of 100
                ' corresponds to RLac = 2.5 kΩ.
                texto.Text = " En este cuadro UD, puede asignar un valor  de ganancia en tensión(Vg). Este valór es un número, sin unidad, que representa la relación entre la tensión de señal de salida  (Eopp), necesaria para alimentar a la proxima etapa ó suministrar a la carga, y la tensión que entrega el generador, (por ejemplo un microfono):  " & vbLf & _
                             "     Vg = Eopp/Ein. " & vbLf & _
                             "Podemos colocar cualquier valor?, seguramente que no pues este valor, Vg, està también condicionado por la relación entre la carga a la corriente alterna y el valor del resistor de Emisor: " & vbLf & _
                             "     Vg = RLac / r'e " & vbLf & _
                             " Con valores que superen el 100 tendremos muchos inconvenientes en el diseño. Trate de resolver los problemas que le propone el ' Editor de Informes' para entender mejor esta circunstancia. De necesitar un amplificador con ganancias superiores deberá recurrir a dos etapas en cascáda ó al diseño de un amplificador 'Parcialmente Desacoplado'."

            Else
                Form21.Controls("SSCommand1").Text = " Vg.."
                ' Worked case for Vg = RLac / Res: with Res = 1 kΩ, the advised ceiling of 10
                ' corresponds to RLac = 10 kΩ.
                texto.Text = " En este cuadro UD, puede asignar un valor  de ganancia en tensión(Vg). Este valór es un número, sin unidad, que representa la relación entre la tensión de señal de salida  (Eopp), necesaria para alimentar a la proxima etapa ó suministrar a la carga, y la tensión que entrega el generador, (por ejemplo un microfono):  " & vbLf & _
                             "     Vg = Eopp/Ein. " & vbLf & _
                             "Podemos colocar cualquier valor?, seguramente que no pues este valor, Vg, està también condicionado por la relación entre la carga a la corriente alterna y el valor del resistor de Emisor: " & vbLf & _
                             "     Vg = RLac / Res " & vbLf & _
                             " Con valores que superen el 10 tendremos muchos inconvenientes en el diseño. Trate de resolver los problemas que le propone el ' Editor de Informes' para entender mejor esta circunstancia. De necesitar un amplificador con ganancias superiores deberá recurrir a dos etapas en cascáda ó al diseño de un amplificador 'Parcialmente Desacoplado'."

            End If
        ElseIf CDbl(Text17.Tag) = 1 Then
            ' This is the third use of the Text21 switch. The two RL texts differ only in how RLac
            ' is formed: Vg x r'e here and Vg x Res in the Else part.
            If Text21.Visible = True Then
                Form21.Controls("SSCommand1").Text = "RL.."
                ' RL = (RLw x RLac) / (RLw - RLac) turns negative whenever RLac exceeds RLw. With
                ' RLw = 10 K and RLac = 20 K, the denominator is 10 - 20 = -10, so RL is 200 / -10
                ' = -20 K, which is the case the text ends on.
                texto.Text = " En este cuadro UD, puede asignar un valor de resistor de Colector (RL). Esta resistencia (en Kohms), juntamente con la resistencia de carga (RLw), es en donde se desarrollarâ la potencia suministrada por el transistor, es decir el voltaje pico a pico (Eopp) y la corriente de la señal." & vbLf & _
                             " El cálculo de este resistor resulta de la formula:  " & vbLf & _
                             " RL = (RLw x RLac) / (Rlw - RLac) " & vbLf & _
                             " RLw = es un valor fijo de carga " & vbLf & _
                             " RLac = Vg x r'e " & vbLf & _
                             " r'e (resistor de juntura Base Emisor) está determinado por la corriente QIc de Colector " & vbLf & _
                             " Vg es la ganancia deseada, es decir cuanto más grande es Vg, más grande es RLac; entonces si observamos la formula de RL, veremos que RLac puede ser mas grande que RLw y entonces el resultado seria una RL negativa:  " & vbLf & _
                             " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & vbLf & _
                             " RL = (20 x 10) / (20 -10) " & vbLf & _
                             " RL = (200 / -10) = -20 K" & vbLf & _
                             "..emtonces?? "
            Else
                Form21.Controls("SSCommand1").Text = " más sobre RL.."
                ' Worked case: with Vg = 10 and Res = 1 K, RLac = 10 K. If RLw is also 10 K, the
                ' denominator is zero, so RL grows without bound as RLac approaches RLw.
                texto.Text = " En este cuadro UD, puede asignar un valor de resistor de Colector (RL). Esta resistencia (en Kohms), juntamente con la resistencia de carga (RLw), es en donde se desarrollarâ la potencia suministrada por el transistor, es decir el voltaje pico a pico (Eopp) y la corriente de la señal." & vbLf & _
                             " El cálculo de este resistor resulta de la formula:  " & vbLf & _
                             " RL = (RLw x RLac) / (Rlw - RLac) " & vbLf & _
                             " RLw = es un valor fijo de carga " & vbLf & _
                             " RLac = Vg x Res " & vbLf & _
                             " Res (resistor de emisor) está determinado por la estabilidad a cierta temperatura " & vbLf & _
                             " Vg es la ganancia deseada, es decir cuanto más grande es Vg, más grande es RLac; entonces si observamos la formula de RL, veremos que RLac puede ser mas grande que RLw y entonces el resultado seria una RL negativa:  " & vbLf & _
                             " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & vbLf & _
                             " RL = (20 x 10) / (20 -10) " & vbLf & _
                             " RL = (200 / -10) = -20 K" & vbLf & _
                             "..emtonces?? "
            End If
        ElseIf CDbl(Text12.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " fo..."
            ' Worked value of the quoted Cout formula: with fo = 20 Hz and RLw = 10 kΩ, 2 x π x 20
            ' x 0.1 x 10000 is about 125 664, so Cout is about 8 µF. Halving fo doubles Cout,
            ' which is why the text warns against a very small fo.
            texto.Text = " En este cuadro UD, asigna un valor de frecuencia a la cuál la señal del generador diminuye un 10 % respecto de la señal que se desarrolla en la impedancia de entrada (Zin)." & vbLf & _
                             " Esta frecuencia es la menor requerida (para un preamplificador de audio es generalmente 20 hertz) para poder calcular el capacitor de paso (y de aislación de la corriente continua de base) entre el generador de dicha señal y la entrada a la malla Rb1 y Rb2 del transistor, llamado en el circuito 'Ccin'." & vbLf & _
                             " La misma frecuencia (fo) se utiliza para calcular el capacitor de salida 'Cout' acorde a la formula: " & vbLf & _
                             "  Cout = 1 / (2 x ¶ x fo x 0.1 x Rlw )" & vbLf & _
                             " Asi los valores de capacitores Cin y Cout fijan la frecuencia menor a la cual trabajará nuestro circuito." & vbLf & _
                             " Desde el punto de vista práctico el valor de 'fo' no puede ser muy pequeño pues se agrandarian excesivamente estos capacitores"

        ElseIf CDbl(Text13.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = " Eopp..."
            ' Eq(min) = Eopp + 1 V, so an output swing of 8 V peak-to-peak needs at least 9 V of
            ' collector-emitter DC. The text also tells the user to press Esc and enter Ein
            ' instead when Eopp is not known.
            texto.Text = " En este cuadro UD, asigna el valor de tensión  alterna  que deberá manejar la carga (RLw) a la salida del amplificador. Supongamos que ud. no tiene este valor, entonces simplemente pulsa escape (Esc) y asigna el valor de tensión eficaz (Ein) en el cuadro siguiente " & vbLf & _
                             " Revisamos los componentes de la fórmula de ganancia..?" & vbLf & _
                             " Vg = Eopp / Einpp" & vbLf & _
                             " Vg :      Relación de ganancia " & vbLf & _
                             " Eopp:   Tensión de salida en valor pico-pico" & vbLf & _
                             " Einpp:   Tensión de entrada en valor pico-pico " & vbLf & _
                             "  Porqué utilizamos valores pico-pico en lugar de utilizar valor eficaz a la salida? " & vbLf & _
                             "  Porque con este dáto cálculamos la tensión continua Colector - Emisor " & vbLf & _
                             "    Eq(min) = Eopp + 1 Volt " & vbLf & _
                             "  Eq(min) es la mínima tensión continua necesaria para 'sostener' a la onda de alterna en todo su período, (amplificador Clase A), y le sumamos 1 Volt para que el transistor no quede sin tensión en ningun momento"

        ElseIf CDbl(Text16.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Es..."
            ' Es(min) is the sum of three drops. For example, ERes = 1 V, Eq = 9 V and ERL = 5 V
            ' give 15 V, and because the text asks for a supply 1 V above what the program
            ' requests, the user would enter 16 V.
            texto.Text = " En este cuadro UD, asigna el valor de tensión  continua  que tiene disponible en su fuente de alimentación." & vbLf & _
                             " Esta debe ser superior en 1 volt respecto de la que  pide el programa." & vbLf & _
                             " Recuerde que si asigna un valor muy elevado, toda la tensión sobrante se distribuirâ en el Colector - Emisor." & vbLf & _
                             " Formula de câlculo: " & vbLf & _
                             " Es(min) = ERes + EQ + ERL" & vbLf & _
                             " Es(min) = Tensión mínima de fuente" & vbLf & _
                             " ERes = Tensión de estabilidad del resistor de Emisor" & vbLf & _
                             " Eq = Tensión Colector - Emisor" & vbLf & _
                             " ERL = Tensión en el resistor RL"
        ElseIf CDbl(Text21.Tag) = 1 Then
            ' Text21 has its own branch for the negative supply -Es. It is tested after Text16, so
            ' when both Tags are 1 the positive-supply help is the one shown.
            Form21.Controls("SSCommand1").Text = "-Es..."
            texto.Text = " En este cuadro UD, asigna el valor de tensión  continua  que tiene disponible en su fuente de alimentación." & vbLf & _
                             " Esta debe ser negativa respecto de masa" & vbLf & _
                             " Recuerde que puede asignar un valor elevado, superior a la ERes de estabilidad." & vbLf & _
                             " Formula de câlculo: " & vbLf & _
                             " -Es(min) = ERes + disponibilidad de tensión" & vbLf & _
                             " -Es(min) = Tensión mínima de fuente" & vbLf & _
                             " ERes = Tensión de estabilidad del resistor de Emisor"
        ElseIf CDbl(Text2.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Beta..."
            ' The Beta help explains that hFE depends on QIc and on temperature, which is why the
            ' text replaces Rb1 with a preset and treats Zin as only approximate.
            texto.Text = " En este cuadro UD, asigna el valor de Beta (a la corriente continua y a la alterna), que corresponde al transistor empleado, cuyo dato extraé del Manual de Transistores." & vbLf & _
                             "  El valor por Ud. medido (en un medidor de hFE) ó el extraido del manual que escribirâ en este cuadro de texto, es un valor relativo y aproximado, pues la relación entre la corriente de Colector y la corriente de Base (Beta), una ves que etâ en funcionamiento el circuito, depende de la corriente de reposo que ajustemos en el equipo (QIc)y de la temperatura de trabajo del circuito" & vbLf & _
                             "Esto afecta a nuestras predicciones en el câlculo para corriente continua (Rb1) y también para el câlculo de la impedancia de entrada (Zin). " & vbLf & _
                             " Por ello al momento del ajuste usamos un 'Preset' reemplazando a Rb1, (ajuste en continua) y la 'Zin' es absolutamente por aproximación"
        ElseIf CDbl(Text5.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Ec(max)"
            ' The text says this box takes focus only when the collector-emitter voltage exceeds
            ' the entered value; this method itself only shows the help and moves no focus.
            texto.Text = " En este cuadro UD, asigna el valor de tensión màxima que soporta el transistor entre Colector - Emisor, tomado de los paràmetros del transistor que provee el Manual de Transistores." & vbLf & _
                             " Este cuadro toma el foco solo cuando la tensón Colector - Emisor excede el valor colocado en este cuadro. " & vbLf & _
                             "Para este caso deberà cambiar el tipo de transistor."
        ElseIf CDbl(Text6.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Ic(max)"
            ' Worked case of the 40 % rule: with Ic(max) = 200 mA, any collector current above 80
            ' mA calls for another transistor according to this text.
            texto.Text = " En este cuadro UD, asigna el valor de corriente màxima que soporta el transistor entre Colector - Emisor, tomado de los paràmetros del transistor que provee el Manual de Transistores." & vbLf & _
                             "  Cuando la corriente Colector - Emisor excede el 40 % del valor colocado en este cuadro entonces deberà cambiar el tipo de transistor. " & vbLf & _
            " Considera el autor que valores superiores al 40 % de la màxima corriente soportada por el transistor hace un diseño totalmente inestable, pues entran a jugar otros factores como la pérdida de corriente Colector - Base (Ico), estabilidad (S) y beta (B) totalmente impredecible."
        ElseIf CDbl(Text7.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Si/Ge"
            ' The help only names the two junction types, silicon and germanium, which matches the
            ' Si/Ge caption.
            texto.Text = " En este cuadro UD, asigna el valor de tensión que corresponde al tipo de juntura del transistor, Silicio ó Germanio"
        ElseIf CDbl(Text18.Tag) = 1 Then
            Form21.Controls("SSCommand1").Text = "Rb2"
            ' Worked case of Rb2 = S x Res: S = 10 and Res = 470 Ω give Rb2 = 4.7 kΩ. The text
            ' adds that a smaller Rb2 improves stability but lowers the input impedance.
            texto.Text = "En este cuadro UD, asigna el valor de resistencia que actúa como drenaje de la corriente de bias, juntamente con Rb1. Para este tipo de configuración y pretendiendo tener una estabilidad de 10, Rb2 es 10 veces el valor del resistor de Emisor (Res). El valor de estabilidad que en estas prácticas llamamos {S) se estima entonces acorde al tipo de diseño que estamos buscando y luego calculamos Rb2 con la siguiente formula: " & vbLf & _
            " Rb2 = S x Res" & vbLf & _
            "S = factor de estàbilidad" & vbLf & _
            "Res = resistor de emisor" & vbLf & _
            " Cuanto màs pequeño es el valor de Rb2, mas grande es la estabilidad 'S',porque en continua ó alterna 'drena' mucha corriente a masa, obtenemos así un circuito estable pero con mucho consumo de potencia del generador de señal que excíta a nuestro pre-amplificador, (baja impedancia de entrada)" & vbLf & _
            " Es aquí donde entra en juego el criterio del diseñador"
        ElseIf CDbl(Text19.Tag) = 1 Then
            ' This is the last branch of the chain, so Text19's help appears only when no earlier
            ' box has a Tag of 1.
            Form21.Controls("SSCommand1").Text = "Rb1"
            texto.Text = "En este cuadro UD, asigna el valor de resistencia que actúa como drenaje de la corriente de bias, juntamente con Rb2. Para este tipo de configuración es aconsejable el uso de un 'Preset' ó resistor ajustable, para poder fijar la corriente de reposo del transistor (Qic) acorde a los paràmetros del circuito. " & vbLf & _
            " ¿Por qué no colocamos un resistor fijo tal cual nos brindan las formulas de cálculo?; la respuesta es muy simple, en los cálculos fijamos un valor de beta (B) extraído del manual de Transistores, este valor es valido solo bajo ciertas condiciones de temperatura y corriente de colector - emisor, pero estas condiciones cambian acorde a los parámetros de nuestro circuito, haciendo que el beta (hFE) sea totalmente impredecible. Se hace difícil saber exactamente y anticipadamente cuanta corriente debemos aplicar a la base del transistor para obtener la corriente de colector (QIc) pedida"
        End If
        ' Clears only the local reference; Label1 stays on Form21 and keeps the text just written
        ' to it.
        texto = Nothing
        ' Runs after the chain whether or not a branch matched, so Text23 is hidden on every call.
        ' If no control named Text23 exists, this line fails even when nothing else changed.
        Form21.Controls("Text23").Visible = False
    End Sub

#End Region

End Class
