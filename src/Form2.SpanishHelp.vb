' Fills the shared help window Form21 with guidance for whichever input on this circuit-design
' form is currently flagged, and picks between an English path and a Spanish one. The flags
' fCastIng and portu are read from outside this method and choose the language. Only fCastIng True
' with portu False takes the English path, which hands the text over to ingles(). Every other
' combination writes Spanish text into Form21's Text22 box and sets the caption of Form21's
' SSCommand1 button to a short topic label. The flagged input is found by checking Tag values in a
' fixed order, and the help text depends on that order and on the visibility of image2 and Text21.
Imports System.Drawing.Printing
Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Needs Form21 to hold controls with the keys Label1, Text22, Text23 and SSCommand1. The
    ''' string indexer of a ControlCollection returns Nothing for an unknown key, so any missing key
    ''' here ends in a NullReferenceException when its Visible or Text is set.
    ''' </summary>
    Private Sub clo()
        ' Untyped, so it is an Object. The later z.Text assignments are resolved by late binding
        ' at run time, which needs Option Strict Off.
        Dim z
        ' Both flags are tested and both must match for the English path. For example, fCastIng
        ' True with portu True, or fCastIng False with any portu, falls to the Spanish branch.
        If fCastIng = True And portu = False Then
            ' The English path shows the Label1 control and hides the Text22 box, which is the
            ' opposite of the Spanish branch. Each branch therefore leaves exactly one of the two
            ' help surfaces visible.
            Form21.Text = " Help"
            Form21.Controls("Label1").Visible = True
            Form21.Controls("Text22").Visible = False
            ' All English content comes from ingles(). The caption of SSCommand1 is not set here,
            ' and Text23 is not hidden on this path.
            ingles()
        Else
            ' The window title, Text22 and Label1 are set before any topic is checked. Because of
            ' that, a call in which no Tag matches still switches the window to the Spanish
            ' layout, and Text22 keeps whatever text it held before.
            Form21.Text = " Ayuda"
            Form21.Controls("Text22").Visible = True
            Form21.Controls("Label1").Visible = False
            Form21.Controls("Text22").Visible = True
            Form21.Controls("Label1").Visible = False
            ' Keeps a reference to the Text22 box so that each topic branch below can assign its
            ' help text through z.Text.
            z = Form21.Controls("Text22")
            ' Each input marks itself as the current topic by holding 1 in its Tag. The chain is
            ' an ElseIf ladder, so if several Tags are 1 only the first one in this order (Text1,
            ' SSCommand3, Text3, Text4, Text8 and onward) is used. With Option Strict Off, a Tag
            ' of Nothing compares as 0 and fails the test, and a string Tag "1" is converted and
            ' passes.
            If Text1.Tag = 1 Then
                ' The caption on SSCommand1 names the topic whose extra help the button leads to.
                ' Every branch except SSCommand3 sets it, so the SSCommand3 case keeps the caption
                ' left by an earlier call.
                Form21.Controls("SSCommand1").Text = " Delta QIc..."
                ' The help text is built from string pieces joined with & and Chr(10) line-feed
                ' characters. The same pattern is used in every branch below.
                z.Text = " Usted se encuentra en el cuadro correspondiente a ~Parâmetros del Circuito~, en el cuadro de texto llamado:  ~Delta QIc~, en él ud. deberâ fijar cuanto variarâ la corriente de Colector-Emisor cuando el circuito se encuentre funcionando bajo cierta temperatura ambiente, que fijarâ en el próximo cuadro. ¿Y que valor es conveniente asignar..? " & _
                                            Chr(10) & "  Para circuitos críticos (electromedicina) utilice valores de 1 a 3. " & _
                                            Chr(10) & "Para equipos de uso militar utilice valores de 5 a 7. " & _
                                            Chr(10) & "Si no estâ seguro deje o valor predeterminado que aparece en el cuadro de texto (equipos de audio comerciales)." & _
                                            Chr(10) & "Si necesita saber mâs haga click encima del boton ´Delta QIc´ o encima del Iconode la  mano escrebiendo." & _
                                            Chr(10) & " Para seguir con el diseño, CLIC en el cuadro 'Delta QIc'y luego pulse Enter  "

            ElseIf SSCommand3.Tag = 1 Then
                ' The SSCommand3 topic gives wiring and measurement advice for when the finished
                ' circuit is connected. This branch is the only one that writes text without
                ' touching the SSCommand1 caption.
                z.Text = "Muy Importante: " & _
                    " al momento de conectar el circuito debe tener en cuenta lo siguiente:" & _
                    Chr(10) & Chr(10) & "  a)  Observe que el Preset que reemplaza a Rb1 esté en su máximo valor ohmico, (punto medio del cursor llevado a un extremo), caso contrario quemará el transistor.... Haga la medición fuera del circuito" & _
                    Chr(10) & Chr(10) & "  b)  Observe la polaridad al conectar los capacitores, en algunos diseños  son electrolíticos" & _
                    Chr(10) & Chr(10) & " c)  Coloque un miliamperímetro entre Colector y Rl." & _
                    Chr(10) & Chr(10) & "  d) Para realizar las mediciones en corriente continua debe enviar a masa la entrada de alterna del circuito, (extremo de Cin a masa)" & _
                    Chr(10) & Chr(10) & "Aclaración: " & Chr(10) & "Cuando me refiero a 'masa' estoy haciendo referencia a un punto común entre la entrada de señal y salida del circuito"
            ElseIf Text3.Tag = 1 Then
                ' The temperature topic has two wordings, chosen by whether image2 is visible. The
                ' two versions differ only in the caption text and in the closing instruction of
                ' the help text.
                If image2.Visible = True Then
                    ' While image2 is visible, the caption ends in an ellipsis and the help text
                    ' closes by pointing the user to the 'Temperatura...' button.
                    Form21.Controls("SSCommand1").Text = " Temperatura..."
                    z.Text = "Usted se encuentra en el cuadro correspondiente a Parámetros del Circuito, en el cuadro de texto llamado: T°, en él UD. deberá fijar a que temperatura trabajarâ el circuito. ¿Y que valor es conveniente asignar..?" & _
                        Chr(10) & "Para circuitos críticos (electromedicina) utilice (o consulte a los expertos) un valor  lo mas exacto posible. Para circuitos estándar utilice temperaturas elevadas, superiores a 80 grados, (recuerde observar la temperatura máxima que soporta la cápsula del transistor en el Manual de Transistores). Si no está seguro deje el valor predeterminado que aparece en el cuadro de texto. Sobre la izquierda de este texto podrá UD. hacer uso de un practico conversor de temperatura (Kelvin,Fahrenheit,Centígrados). Luego de realizada la conversión haga Clic sobre el cuadro de texto 'Delta Temp' y el valor obtenido se asignará automáticamente. Si necesita saber más haga clic sobre el Icono de la mano escribiendo. Para saber mâs pulse 'Temperatura...'"
                Else
                    ' When image2 is hidden, the caption has no ellipsis and the help text closes
                    ' by telling the user to press Enter to continue.
                    Form21.Controls("SSCommand1").Text = " Temperatura"
                    z.Text = "Usted se encuentra en el cuadro correspondiente a Parámetros del Circuito, en el cuadro de texto llamado: T°, en él UD. deberá fijar a que temperatura trabajarâ el circuito. ¿Y que valor es conveniente asignar..?" & _
                        Chr(10) & "Para circuitos críticos (electromedicina) utilice (o consulte a los expertos) un valor  lo mas exacto posible. Para circuitos estándar utilice temperaturas elevadas, superiores a 80 grados, (recuerde observar la temperatura máxima que soporta la cápsula del transistor en el Manual de Transistores). Si no está seguro deje el valor predeterminado que aparece en el cuadro de texto. Sobre la izquierda de este texto podrá UD. hacer uso de un practico conversor de temperatura (Kelvin,Fahrenheit,Centígrados). Luego de realizada la conversión haga Clic sobre el cuadro de texto 'Delta Temp' y el valor obtenido se asignará automáticamente. Si necesita saber más haga clic sobre el Icono de la mano escribiendo. Para seguir pulse Enter'"
                End If

            ElseIf Text4.Tag = 1 Then
                ' The Delta Vbe topic explains the drift of the base-emitter voltage per degree.
                ' The help text's example is 2 mV per degree at 1 mA collector current, rising to
                ' about 3 mV at higher currents.
                Form21.Controls("SSCommand1").Text = " Delta Vbe..."
                z.Text = " En este cuadro UD. deberá ingresar la variación de la polarización directa por cada grado de temperatura que sube la cápsula del transistor. Este dato es extraído del Manual de Transistores. Por ejemplo: para el transistor BC548A por cada grado de más a que es expuesto el transistor respecto de la temperatura a la cuál fue probado el mismo, sube su polarización directa (tensión Base - Emisor) 2 milivolt, si la corriente de trabajo (QIc) es de 1 miliamper. En caso de ser superior la corriente de trabajo (QIc), el aumento de polarización directa es de hasta 3 milivolt." & _
                     "¿Parece complicado verdad?; aclaremos el panorama, el transistor es probado por el fabricante a una cierta temperatura y corriente, en esas condiciones nos especifica el valor de la variación del voltaje Base - Emisor (deltaVbe) por cada grado de temperatura que aumente la cápsula del mismo, pues bien UD. coloque ese valor y no se preocupe mas ya que el diseño conservador hará que no corra peligro el resultado final"
            ElseIf Text8.Tag = 1 Then
                ' The QIc topic refers the user to the ERes box shown above it, and recommends the
                ' lowest collector current the transistor datasheet allows.
                Form21.Controls("SSCommand1").Text = " QIc..."
                z.Text = " Observe el cuadro superior (ERes), esta es la tensión mínima necesaria en el Emisor, respecto de masa, para lograr la estabilidad del circuito a las condiciones antes mencionadas. Ahora asigne la corriente a la que fue probado el transistor según el Manual, luego tendremos tiempo de cambiarla si no es suficiente para alimentar a la carga (RLw)que proponen los Parámetros del Circuito. Es conveniente asignar la menor corriente posible, pues las caracteristicas de Beta (HFE y hFE) son muy distintas en la medida que la corriente de reposo (QIc) aumenta. Además cuanta más corriente  de Colector-Emisor (QIc) hagamos circular, menor será la impedancia de entrada resultante del circuito"
            ElseIf Text15.Tag = 1 Then
                ' Text21's visibility selects between two design variants throughout this method.
                ' When it is visible, the text treats Res as bypassed by a capacitor and includes
                ' r'e. When it is hidden, r'e is left out as small next to Res.
                If Text21.Visible = True Then
                    Form21.Controls("SSCommand1").Text = " Res"
                    ' Worked figure for the reminder at the end of the text: with QIc = 1 mA, r'e
                    ' = 25 mV / 1 mA = 25 Ω.
                    z.Text = " En este cuadro UD, puede asignar un valor normalizado de resistencia de Emisor (Res). " & _
                        "Un cuadro referencial lo orienta para elegir el valor correcto según la tolerancia elegida " & _
                        "del resistor (5%, 10% o 20%). Si coloca un valor menor  o mayor al calculado por el programa  " & _
                        "variará la corriente de reposo (QIc) y la tensión de estabilidad (ERes) dependerâ del valor " & _
                        "de la tensión de polarización (-Es). Asignando valores superiores obtendremos máa estabilidad " & _
                        " y no habra influencia sobre la ganancia (Vg) pedida en los Parámetros de Circuito. " & _
                         " Para este diseño consideramos el valor de la resistencia de Schockley (r'e) al estar Res desacoplada con un capacitor. " & _
                         "Para seguir con el diseño: Click en el cuadro, coloque el valor normalizado y pulse Enter. Para recordar:" & Chr(10) & _
                         "  r'e = 25 mV / QIc " & Chr(10) & " En donde 25 mV es la tensión de Schokley y QIc es la corriente de reposo (sin señal) del transistor."
                Else
                    ' In the Text21-hidden variant, the caption "Res.." differs from the visible
                    ' variant's " Res" only in its trailing dots.
                    Form21.Controls("SSCommand1").Text = " Res.."
                    ' This wording says that a changed Res alters QIc but not ERes. The visible
                    ' variant instead ties ERes to the -Es supply.
                    z.Text = " En este cuadro UD, puede asignar un valor normalizado de resistencia de Emisor (Res). " & _
                        "Un cuadro referencial lo orienta para elegir el valor correcto según la tolerancia elegida " & _
                        "del resistor (5%, 10% o 20%). Si coloca un valor menor  o mayor al calculado por el programa" & _
                        " variará la corriente de reposo (QIc) pero no la tensión de estabilidad (ERes). " & _
                        "Asignando valores superiores obtendremos máa estabilidad  pero será mas dificultoso " & _
                        "obtener la ganancia (Vg) pedida en los Parámetros de Circuito.  Para este diseño no " & _
                        "consideramos el valor de la resistencia de Schockley (r'e) por ser este de un valor " & _
                        "pequeño, en ohms, respecto del resistor de Emisor (Res). " & _
                        "Para seguir con el diseño: Click en el cuadro, coloque el valor normalizado y pulse Enter. Para recordar:" & Chr(10) & _
                         "         r'e = 25 mV / QIc " & Chr(10) & " En donde 25 mV es la tensión de Schokley y QIc es la corriente de reposo (sin señal) del transistor."
                End If
            ElseIf Text9.Tag = 1 Then
                ' The RLw topic warns that a load below 1 kΩ will likely push the current past 40%
                ' of the transistor's maximum. For example, with Ic(max) = 100 mA, the limit is 40
                ' mA.
                Form21.Controls("SSCommand1").Text = " RLw.."
                z.Text = " En este cuadro UD, puede asignar un valor de resistencia de carga (RLw). Esta resistencia en Ohms representa la impedancia de entrada de una etapa amplificadora posterior ó un Relee ó un L.E.D. ó un motor." & _
                    Chr(10) & " No colocar un valor menor o mayor al pedido, el programa calculará la corriente de reposo (QIc) necesaria. Si el valor es inferior a 1 Kohms es probable que el diseño no se pueda realizar, ya que el transistor deberá suministrar tanta corriente que excederá el 40% del máximo permitido por el fabricante. " & _
                    Chr(10) & " Otro problema es que baja mucho el valor del Beta como así también aumenta la corriente de pérdida Colector-Base (Ico) lo cual hace que los resultados obtenidos no serian los esperados. " & _
                    Chr(10) & " Los ejercicios propuestos en el icono 'Editor de Informes' tratan de demostrar esta situación."
            ElseIf Text10.Tag = 1 Then
                ' The S topic sets the stability-factor range the text recommends: 1 to 3 for
                ' critical circuits, 10 by default for audio, never below 1, and uncertain above
                ' 10.
                Form21.Controls("SSCommand1").Text = " S.."
                z.Text = " En este cuadro UD, puede asignar un valor  de estabilidad (S). Este valór es un número, sin unidad, que representa cuanta corriente continua de polarización y cuanta corriente de señal alterna se derivarâ a masa. Que valór debemos colocar?, utilizaremos el mismo criterio que aplicamos para asignar el valor de la variación de corriente de Colector respecto de la temperatura ambiente (delta QIc); es decir pra circuitos críticos (eléctromedicina) colocaremos un valor de 1 a 3, para audio el valor predeterminado de 10 es suficiente. Como toda hipótesis de diseño esta se encuentra acotada por los siguientes criterios: el valór de el resistor de Base a masa (Rb2) no debe ser menor al valór del resistor de Emisor (Res), por ello 'S' no puede ser menor a 1 y para el caso particular de amplificadores realimentados por corriente, valores superiores a 10 (Rb2 muy grande respecto de Res) la estabilidad se torna incierta para todo el espectro de frecuencias de la señal de entrada. "
            ElseIf Text11.Tag = 1 Then
                ' The gain topic's two wordings differ in the formula divisor and in the gain
                ' ceiling. The Text21-visible text uses Vg = RLac / r'e and warns above 100. The
                ' other text uses RLac / Res and warns above 10.
                If Text21.Visible = True Then
                    Form21.Controls("SSCommand1").Text = "...Vg"
                    ' Worked figure for this variant: with RLac = 2.5 kΩ and r'e = 25 Ω (QIc = 1
                    ' mA), Vg = 2500 / 25 = 100, which is right at the limit the text warns about.
                    z.Text = " En este cuadro UD, puede asignar un valor  de ganancia en tensión(Vg). Este valór es un número, sin unidad, que representa la relación entre la tensión de señal de salida  (Eopp), necesaria para alimentar a la proxima etapa ó suministrar a la carga, y la tensión que entrega el generador, (por ejemplo un microfono):  " & _
                     Chr(10) & "     Vg = Eopp/Ein. " & Chr(10) & "Podemos colocar cualquier valor?, seguramente que no pues este valor, Vg, està también condicionado por la relación entre la carga a la corriente alterna y el valor del resistor de Emisor: " & _
                     Chr(10) & "     Vg = RLac / r'e " & Chr(10) & " Con valores que superen el 100 tendremos muchos inconvenientes en el diseño. Trate de resolver los problemas que le propone el ' Editor de Informes' para entender mejor esta circunstancia. De necesitar un amplificador con ganancias superiores deberá recurrir a dos etapas en cascáda ó al diseño de un amplificador 'Parcialmente Desacoplado'."
                Else
                    ' Worked figure for the Text21-hidden variant: with RLac = 5 kΩ and Res = 500
                    ' Ω, Vg = 10, which is already at the ceiling this wording names.
                    Form21.Controls("SSCommand1").Text = " Vg.."
                    z.Text = " En este cuadro UD, puede asignar un valor  de ganancia en tensión(Vg). Este valór es un número, sin unidad, que representa la relación entre la tensión de señal de salida  (Eopp), necesaria para alimentar a la proxima etapa ó suministrar a la carga, y la tensión que entrega el generador, (por ejemplo un microfono):  " & _
                     Chr(10) & "     Vg = Eopp/Ein. " & Chr(10) & "Podemos colocar cualquier valor?, seguramente que no pues este valor, Vg, està también condicionado por la relación entre la carga a la corriente alterna y el valor del resistor de Emisor: " & _
                     Chr(10) & "     Vg = RLac / Res " & Chr(10) & " Con valores que superen el 10 tendremos muchos inconvenientes en el diseño. Trate de resolver los problemas que le propone el ' Editor de Informes' para entender mejor esta circunstancia. De necesitar un amplificador con ganancias superiores deberá recurrir a dos etapas en cascáda ó al diseño de un amplificador 'Parcialmente Desacoplado'."
                End If
            ElseIf Text17.Tag = 1 Then
                ' The RL topic's variants differ only in how RLac is defined: Vg × r'e when Text21
                ' is visible, Vg × Res when it is hidden. The same formula, RL = (RLw × RLac) /
                ' (RLw − RLac), is shown in both.
                If Text21.Visible = True Then
                    Form21.Controls("SSCommand1").Text = "RL.."
                    ' Worked figure with RLac below RLw: for RLw = 10 K and RLac = 5 K, RL = 50 /
                    ' 5 = 10 K. The text goes on to show that RLac = 20 K against RLw = 10 K makes
                    ' the denominator −10 and RL = −20 K.
                    z.Text = " En este cuadro UD, puede asignar un valor de resistor de Colector (RL). Esta resistencia (en Kohms), juntamente con la resistencia de carga (RLw), es en donde se desarrollarâ la potencia suministrada por el transistor, es decir el voltaje pico a pico (Eopp) y la corriente de la señal." & _
                    Chr(10) & " El cálculo de este resistor resulta de la formula:  " & _
                    Chr(10) & " RL = (RLw x RLac) / (Rlw - RLac) " & _
                    Chr(10) & " RLw = es un valor fijo de carga " & _
                    Chr(10) & " RLac = Vg x r'e " & _
                    Chr(10) & " r'e (resistor de juntura Base Emisor) está determinado por la corriente QIc de Colector " & _
                    Chr(10) & " Vg es la ganancia deseada, es decir cuanto más grande es Vg, más grande es RLac; entonces si observamos la formula de RL, veremos que RLac puede ser mas grande que RLw y entonces el resultado seria una RL negativa:  " & _
                    Chr(10) & " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & _
                    Chr(10) & " RL = (20 x 10) / (20 -10) " & _
                    Chr(10) & " RL = (200 / -10) = -20 K" & _
                    Chr(10) & "..emtonces?? "
                Else
                    ' The caption here is " más sobre RL..", while the Text21-visible variant uses
                    ' "RL..". The help text differs between the two only in the RLac and Res
                    ' lines.
                    Form21.Controls("SSCommand1").Text = " más sobre RL.."
                    ' In this wording, RLac = Vg × Res. For example, with Vg = 10 and Res = 1 K,
                    ' RLac = 10 K, so an RLw of 10 K makes the RL denominator zero.
                    z.Text = " En este cuadro UD, puede asignar un valor de resistor de Colector (RL). Esta resistencia (en Kohms), juntamente con la resistencia de carga (RLw), es en donde se desarrollarâ la potencia suministrada por el transistor, es decir el voltaje pico a pico (Eopp) y la corriente de la señal." & _
                    Chr(10) & " El cálculo de este resistor resulta de la formula:  " & _
                    Chr(10) & " RL = (RLw x RLac) / (Rlw - RLac) " & _
                    Chr(10) & " RLw = es un valor fijo de carga " & _
                    Chr(10) & " RLac = Vg x Res " & _
                    Chr(10) & " Res (resistor de emisor) está determinado por la estabilidad a cierta temperatura " & _
                    Chr(10) & " Vg es la ganancia deseada, es decir cuanto más grande es Vg, más grande es RLac; entonces si observamos la formula de RL, veremos que RLac puede ser mas grande que RLw y entonces el resultado seria una RL negativa:  " & _
                    Chr(10) & " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & _
                    Chr(10) & " RL = (20 x 10) / (20 -10) " & _
                    Chr(10) & " RL = (200 / -10) = -20 K" & _
                    Chr(10) & "..emtonces?? "
                End If
            ElseIf Text12.Tag = 1 Then
                ' Worked figure for the Cout formula in the text: with fo = 20 Hz and RLw = 10 kΩ,
                ' Cout = 1 / (2π × 20 × 0.1 × 10000) ≈ 1 / 125664 ≈ 8 µF. A lower fo raises this
                ' value in proportion.
                Form21.Controls("SSCommand1").Text = " fo..."
                z.Text = " En este cuadro UD, asigna un valor de frecuencia a la cuál la señal del generador diminuye un 10 % respecto de la señal que se desarrolla en la impedancia de entrada (Zin)." & _
                    Chr(10) & " Esta frecuencia es la menor requerida (para un preamplificador de audio es generalmente 20 hertz) para poder calcular el capacitor de paso (y de aislación de la corriente continua de base) entre el generador de dicha señal y la entrada a la malla Rb1 y Rb2 del transistor, llamado en el circuito 'Ccin'." & _
                    Chr(10) & " La misma frecuencia (fo) se utiliza para calcular el capacitor de salida 'Cout' acorde a la formula: " & _
                    Chr(10) & "  Cout = 1 / (2 x ¶ x fo x 0.1 x Rlw )" & _
                    Chr(10) & " Asi los valores de capacitores Cin y Cout fijan la frecuencia menor a la cual trabajará nuestro circuito." & _
                    Chr(10) & " Desde el punto de vista práctico el valor de 'fo' no puede ser muy pequeño pues se agrandarian excesivamente estos capacitores"
            ElseIf Text13.Tag = 1 Then
                ' The Eopp topic explains peak-to-peak values. Worked figure for Eq(min) = Eopp +
                ' 1 V: an Eopp of 4 V needs at least 5 V from collector to emitter.
                Form21.Controls("SSCommand1").Text = " Eopp..."
                z.Text = " En este cuadro UD, asigna el valor de tensión  alterna  que deberá manejar la carga (RLw) a la salida del amplificador. Supongamos que ud. no tiene este valor, entonces simplemente pulsa escape (Esc) y asigna el valor de tensión eficaz (Ein) en el cuadro siguiente " & _
                    Chr(10) & " Revisamos los componentes de la fórmula de ganancia..?" & _
                    Chr(10) & " Vg = Eopp / Einpp" & _
                    Chr(10) & " Vg :      Relación de ganancia " & _
                    Chr(10) & " Eopp:   Tensión de salida en valor pico-pico" & _
                    Chr(10) & " Einpp:   Tensión de entrada en valor pico-pico " & _
                    Chr(10) & "  Porqué utilizamos valores pico-pico en lugar de utilizar valor eficaz a la salida? " & _
                    Chr(10) & "  Porque con este dáto cálculamos la tensión continua Colector - Emisor " & _
                    Chr(10) & "    Eq(min) = Eopp + 1 Volt " & _
                    Chr(10) & "  Eq(min) es la mínima tensión continua necesaria para 'sostener' a la onda de alterna en todo su período, (amplificador Clase A), y le sumamos 1 Volt para que el transistor no quede sin tensión en ningun momento"

            ElseIf Text16.Tag = 1 Then
                ' The Es topic gives the minimum supply as the sum ERes + EQ + ERL. For example, 1
                ' V + 5 V + 4 V gives Es(min) = 10 V, and the text asks for 1 V more than that.
                Form21.Controls("SSCommand1").Text = "Es..."
                z.Text = " En este cuadro UD, asigna el valor de tensión  continua  que tiene disponible en su fuente de alimentación." & _
                    Chr(10) & " Esta debe ser superior en 1 volt respecto de la que  pide el programa." & _
                    Chr(10) & " Recuerde que si asigna un valor muy elevado, toda la tensión sobrante se distribuirâ en el Colector - Emisor." & _
                    Chr(10) & " Formula de câlculo: " & _
                    Chr(10) & " Es(min) = ERes + EQ + ERL" & _
                    Chr(10) & " Es(min) = Tensión mínima de fuente" & _
                    Chr(10) & " ERes = Tensión de estabilidad del resistor de Emisor" & _
                    Chr(10) & " Eq = Tensión Colector - Emisor" & _
                    Chr(10) & " ERL = Tensión en el resistor RL"
            ElseIf Text21.Tag = 1 Then
                ' Text21 is checked as a topic only after every earlier Tag fails. It is the
                ' negative-supply (-Es) input, and its visibility also selects the variant texts
                ' above.
                Form21.Controls("SSCommand1").Text = "-Es..."
                z.Text = " En este cuadro UD, asigna el valor de tensión  continua  que tiene disponible en su fuente de alimentación." & _
                   Chr(10) & " Esta debe ser negativa respecto de masa" & _
                    Chr(10) & " Recuerde que puede asignar un valor elevado, superior a la ERes de estabilidad." & _
                   Chr(10) & " Formula de câlculo: " & _
                   Chr(10) & " -Es(min) = ERes + disponibilidad de tensión" & _
                   Chr(10) & " -Es(min) = Tensión mínima de fuente" & _
                    Chr(10) & " ERes = Tensión de estabilidad del resistor de Emisor"
            ElseIf Text2.Tag = 1 Then
                ' The Beta topic explains that the datasheet hFE is only approximate. This is the
                ' reason the text gives for tuning Rb1 with a preset and for treating Zin as an
                ' estimate.
                Form21.Controls("SSCommand1").Text = "Beta..."
                z.Text = " En este cuadro UD, asigna el valor de Beta (a la corriente continua y a la alterna), que corresponde al transistor empleado, cuyo dato extraé del Manual de Transistores." & _
                Chr(10) & "  El valor por Ud. medido (en un medidor de hFE) ó el extraido del manual que escribirâ en este cuadro de texto, es un valor relativo y aproximado, pues la relación entre la corriente de Colector y la corriente de Base (Beta), una ves que etâ en funcionamiento el circuito, depende de la corriente de reposo que ajustemos en el equipo (QIc)y de la temperatura de trabajo del circuito" & _
               Chr(10) & "Esto afecta a nuestras predicciones en el câlculo para corriente continua (Rb1) y también para el câlculo de la impedancia de entrada (Zin). " & _
                Chr(10) & " Por ello al momento del ajuste usamos un 'Preset' reemplazando a Rb1, (ajuste en continua) y la 'Zin' es absolutamente por aproximación"
            ElseIf Text5.Tag = 1 Then
                ' The Ec(max) topic tells the user that this box takes focus only when the
                ' collector-emitter voltage exceeds the value entered here.
                Form21.Controls("SSCommand1").Text = "Ec(max)"
                z.Text = " En este cuadro UD, asigna el valor de tensión màxima que soporta el transistor entre Colector - Emisor, tomado de los paràmetros del transistor que provee el Manual de Transistores." & _
                Chr(10) & " Este cuadro toma el foco solo cuando la tensón Colector - Emisor excede el valor colocado en este cuadro. " & _
                Chr(10) & "Para este caso deberà cambiar el tipo de transistor."
            ElseIf Text6.Tag = 1 Then
                ' The Ic(max) topic restates the 40% ceiling given in the RLw topic, this time
                ' from the transistor's side.
                Form21.Controls("SSCommand1").Text = "Ic(max)"
                z.Text = " En este cuadro UD, asigna el valor de corriente màxima que soporta el transistor entre Colector - Emisor, tomado de los paràmetros del transistor que provee el Manual de Transistores." & _
                 Chr(10) & "  Cuando la corriente Colector - Emisor excede el 40 % del valor colocado en este cuadro entonces deberà cambiar el tipo de transistor. " & _
                  Chr(10) & " Considera el autor que valores superiores al 40 % de la màxima corriente soportada por el transistor hace un diseño totalmente inestable, pues entran a jugar otros factores como la pérdida de corriente Colector - Base (Ico), estabilidad (S) y beta (B) totalmente impredecible."
            ElseIf Text7.Tag = 1 Then
                ' The Si/Ge topic is the shortest text in the chain: a single sentence on the
                ' junction voltage for silicon or germanium.
                Form21.Controls("SSCommand1").Text = "Si/Ge"
                z.Text = " En este cuadro UD, asigna el valor de tensión que corresponde al tipo de juntura del transistor, Silicio ó Germanio"
            ElseIf Text18.Tag = 1 Then
                ' Worked figure for Rb2 = S × Res: with S = 10 and Res = 1 kΩ, Rb2 = 10 kΩ. The
                ' text notes that a smaller Rb2 means more stability but a lower input impedance.
                Form21.Controls("SSCommand1").Text = "Rb2"
                z.Text = "En este cuadro UD, asigna el valor de resistencia que actúa como drenaje de la corriente de bias, juntamente con Rb1. Para este tipo de configuración y pretendiendo tener una estabilidad de 10, Rb2 es 10 veces el valor del resistor de Emisor (Res). " & _
                "El valor de estabilidad que en estas prácticas llamamos {S) se estima entonces acorde al tipo de diseño que estamos buscando y luego calculamos Rb2 con la siguiente formula: " & _
                Chr(10) & " Rb2 = S x Res" & Chr(10) & "S = factor de estàbilidad" & _
                    Chr(10) & "Res = resistor de emisor" & _
                    Chr(10) & " Cuanto màs pequeño es el valor de Rb2, mas grande es la estabilidad 'S',porque en continua ó alterna 'drena' mucha corriente a masa, obtenemos así un circuito estable pero con mucho consumo de potencia del generador de señal que excíta a nuestro pre-amplificador, (baja impedancia de entrada)" & _
                    Chr(10) & " Es aquí donde entra en juego el criterio del diseñador"
            ElseIf Text19.Tag = 1 Then
                ' The Rb1 topic is the last test in the chain. If neither it nor any earlier Tag
                ' is 1, no topic text is written and the SSCommand1 caption is left unchanged.
                Form21.Controls("SSCommand1").Text = "Rb1"
                z.Text = "En este cuadro UD, asigna el valor de resistencia que actúa como drenaje de la corriente de bias, juntamente con Rb2. Para este tipo de configuración es aconsejable el uso de un 'Preset' ó resistor ajustable, para poder fijar la corriente de reposo del transistor (Qic) acorde a los paràmetros del circuito. " & _
                   Chr(10) & " ¿Por qué no colocamos un resistor fijo tal cual nos brindan las formulas de cálculo?; la respuesta es muy simple, en los cálculos fijamos un valor de beta (B) extraído del manual de Transistores, este valor es valido solo bajo ciertas condiciones de temperatura y corriente de colector - emisor, pero estas condiciones cambian acorde a los parámetros de nuestro circuito, haciendo que el beta (hFE) sea totalmente impredecible. Se hace difícil saber exactamente y anticipadamente cuanta corriente debemos aplicar a la base del transistor para obtener la corriente de colector (QIc) pedida"

            End If
            ' Releases the local reference to Text22. The control itself stays on Form21 with the
            ' text just assigned.
            z = Nothing
            Dim q
            ' Text23 is looked up the same way as the other controls, so a missing key would make
            ' q Nothing and fail on the next line.
            q = Form21.Controls("Text23")
                ' Text23 is hidden on every Spanish call, whichever topic matched. The English
                ' path never touches it.
                q.Visible = False
        End If

    End Sub
End Class
