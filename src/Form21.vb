''' <summary>
''' Shows help text about designing a transistor amplifier stage in the text box Text22, one page
''' per click of two buttons, and sizes itself by which of two panels on Form2 is visible.
''' SSCommand1_Click treats the button's current caption as its state. Each caption it knows writes
''' a page and usually sets a new caption, so the next click moves on. A caption it does not know
''' closes the form. Many topics hide SSCommand1 and show SSCommand2, whose handler works the same
''' way and either closes the form or hands control back by restoring SSCommand1 and its caption. On
''' close, focus goes back to a Form2 field picked by that field's Tag, and SSCommand3.Tag on Form2
''' is cleared, so the two forms share state through those Tag values.
''' </summary>
Friend Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the window size from Form2's panel visibility. If Picture7 and Picture2 are both
    ''' visible or both hidden, neither branch runs and the designer size is kept. Example: Picture7
    ''' visible with Picture2 hidden gives the wide 1000 by 663 layout.
    ''' </summary>
    Private Sub Form21_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If Form2.Picture7.Visible = True And Form2.Picture2.Visible = False Then
            Me.Height = 663
            Me.Width = 1000
            ' Form2's Text19 stays disabled after this form closes, because nothing in this form
            ' enables it again.
            Form2.Text19.Enabled = False
        ElseIf Form2.Picture7.Visible = False And Form2.Picture2.Visible = True Then
            Me.Height = 593
            Me.Width = 350
        End If
    End Sub

    ''' <summary>
    ''' Sends focus back to the Form2 field whose Tag is 1. Text1 is checked before Text3, so if
    ''' both are tagged only Text1 gets focus.
    ''' </summary>
    Private Sub Form21_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' CDbl turns the Tag into a number. A Tag of Nothing converts to 0 and skips this branch.
        ' A non-numeric string Tag makes CDbl throw before the focus change and the resets below.
        If CDbl(Form2.Text1.Tag) = 1 Then
            Form2.Text1.Focus()
            ' Only Text1's flag is cleared. Text3.Tag keeps its 1, so a later close would focus
            ' Text3 unless Form2 changes it first.
            Form2.Text1.Tag = 0
        ElseIf Form2.Text3.Tag = 1 Then
            Form2.Text3.Focus()
        End If
        ' Runs on every close whichever branch ran, so Form2 sees SSCommand3.Tag as 0 once this
        ' form is gone.
        Form2.SSCommand3.Tag = 0
    End Sub

    ''' <summary>
    ''' Works as a state machine keyed on SSCommand1.Text. Each branch writes one page into Text22
    ''' and often sets the caption that selects the next branch. Captions must match exactly,
    ''' including leading spaces and trailing dots, so " Vg.." and " Vg", or " S.." and " S...", are
    ''' separate states with different pages. Branches that leave the caption unchanged show the
    ''' same page again on every further click.
    ''' </summary>
    Private Sub SSCommand1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand1.Click
        ' The first topic has two language versions of the same text, chosen by portu while
        ' fCastIng is False. If fCastIng is True, neither inner branch runs, so Text22 and the
        ' caption stay as they were and the click changes nothing.
        If SSCommand1.Text = " Delta QIc..." Then
            If fCastIng = False And portu = False Then
                Me.Text22.Text = " Si como diseñadores del circuito nos hacemos la pregunta: ¿en qué porcentaje permitiremos que varíe la corriente de trabajo (corriente de reposo QIc) del transistor a la máxima temperatura ambiente?.., entonces obtendremos la respuesta al significado del término ´Delta QIc´ Y el criterio que adoptaremos para saber que valor (en %) debe variar esa corriente, es bastante conservador pues en circuitos realimentados por corriente, (...una resistencia  en el Emisor del transistor para estabilizar la polarización del mismo), con variaciones de temperatura de mas del 200%, no afectan al funcionamiento del circuito. ¿Y cuanta variacion optaremos nosotros?, no mas del 10% para circuitos de audio y un mínimo del 1% para diseños críticos como los usados en electromedicina ó usos militares "
                ' " Salir..." matches no branch below, so the next click falls to the final Else
                ' and closes the form.
                SSCommand1.Text = " Salir..."
            ElseIf fCastIng = False And portu = True Then
                Me.Text22.Text = " Sim sendo designadores do circuito fazemos a pergunta: ¿em qual porcentagem permitiremos que mude a corrente de trabalho (corrente de reposo QIc) do transistor na máxima temperatura ambiente?.., então teremos a resposta a o significado do termo ´Delta QIc´ É o critério que adotaremos para saber que valor (em %) deve variar essa corrente, é bastante conservador pois em circuitos realimentados por corrente, (...uma resistência  no Emissor do transistor para estabilizar a polarização do mesmo), com variações de temperatura de mas de 200%, no afeta ao funcionamento do circuito. ¿E quanta variação optaremos nos?, no mais do 10% para circuitos de áudio e um mínimo de 1% para desenhos críticos como os usados em electromedicina ou usos militares "
                ' Like the Spanish exit caption, " Sair..." matches no branch, so the next click
                ' closes the form.
                SSCommand1.Text = " Sair..."
            End If
        ElseIf SSCommand1.Text = "Continua Hoja 2" Then
            Me.Text22.Text = "Hoja 2" & Chr(10) & "  T°(amb) -> es la temperatura done trabaja el circuito" & Chr(10) & "  20°  ->  es la temperatura a la cual fueron medidos los parámetros de el transistor, segun Manual de Transistores." & Chr(10) & "   0,0025V ->  es la variación de la polarización directa por cada grado de temperatura que sube la capsula del transistor" & Chr(10) & "   delta Qic -> es la variación que admitiremos de la corriente de reposo a esa variación de temperatura. Como esta variación es en porcentaje, multiplicamos por cien toda la ecuación. delta Qic es un numero entre 1 y 10" & Chr(10) & Chr(10) & "3)  Asignaremos un valor de corriente de reposo (QIc) en primera instancia, igual a la que brinda el Manual, para la cual se cumplen las especificaciones de parámetros de transistor. Con ello podremos calcular el valor de resistencia de emisor (Res):" & Chr(10) & "                       Eres" & Chr(10) & "          Res = ---------" & Chr(10) & "                       Qic"
            SSCommand1.Text = "Continua Hoja 3"
        ElseIf SSCommand1.Text = "Continua Hoja 3" Then
            ' Page 3 carries the worked example. With 50 degrees ambient, 20 degrees reference,
            ' 0.0025 V per degree and 10 percent, (50 - 20) x 0.0025 / 10 x 100 gives 0.75 V, and
            ' 0.75 V at 1 mA gives 750 ohms for the emitter resistor.
            Me.Text22.Text = " Hoja 3  Ejemplo:" & Chr(10) & "  Si los parámetros del transistor BC548 (20°, Icmax, Ecmax, B, etc..), fueron medidos a una corriente de 1 mA y si queremos que la corriente no varie mas de un 10 % a una temperatura ambiente de 50° :" & Chr(10) & "                   (50° - 20°) x 0.0025V" & Chr(10) & "  ERes = ---------------------------------- x 100 = 0,75 Volts" & Chr(10) & "                              10" & Chr(10) & "  Res = 0.75V / 0.001 A = 750 ohms" & Chr(10) & " " & Chr(10) & " 4) La tensión alterna (Eopp) se desarrollara en el circuito a la salida sobre una carga que denominaremos: RLac:" & Chr(10) & "    RLac = RL // RLw" & Chr(10) & " RL = resistor de alimentación de C.C. para el colector" & Chr(10) & " RLw = carga sobre la que actuara el circuito (Ej: Parlante, foco...)" & Chr(10) & "La ganancia del circuito (Vg) dependerá de la relación: " & Chr(10) & " Vg = RLac / Res:" & Chr(10) & "Mayor  Res, mas realimentación para la señal alterna y  disminuirá la ganancia..."
            SSCommand1.Text = "Continua Hoja 4"
        ElseIf SSCommand1.Text = "Continua Hoja 4" Then
            Me.Text22.Text = "Hoja 4" & Chr(10) & " Como la ganancia, (Vg) la designamos en los parámetros circuitales, podemos calcular RLac:" & Chr(10) & " " & Chr(10) & "        5)               RLac = Vg x Res" & Chr(10) & Chr(10) & "    Y que es RLac..?; es la resistencia a la señal alternada  que se genera a la salida del transistor." & Chr(10) & "Este dato es útil para calcular el valor de RL, es decir la resistencia que debe ir conectada en el colector del transistor, como veremos en la hoja 5"
            ' Image2 is shown only with page 4. The page 5 branch hides it again before writing
            ' its own text.
            Image2.Visible = True
            SSCommand1.Text = "Continua Hoja 5"

        ElseIf SSCommand1.Text = "Continua Hoja 5" Then
            ' Turns off the image that page 4 showed, so page 5 appears as text only.
            Image2.Visible = False
            SSCommand1.Text = "Continua Hoja 6"
            Me.Text22.Text = "Hoja 5" & Chr(10) & "6) Para obtener la formula de RL partimos del siguiente razonamiento matematico:" & Chr(10) & Chr(10) & "   RLac = (Rl x RLw) / (Rl + RLw)" & Chr(10) & "(Ecuación de resistencias en paralelo)" & Chr(10) & "Entonces:" & Chr(10) & Chr(10) & " RLac x (RL + RLw) = RL x RLw" & Chr(10) & " RLac x RL + RLac x RLw = RL x RLw" & Chr(10) & " (RLac x RL) - (RL x RLw) = - RLac x RLwv" & Chr(10) & "RL x (RLac - RLw) = - RLac x RLw" & Chr(10) & Chr(10) & "            (-RLac x RLw) x (-1)          Rlac x RLw" & Chr(10) & "RL = --------------------------------- = ----------------------" & Chr(10) & "              ( RLac - RLw) x (-1)          -Rlac + RLw" & Chr(10) & " " & Chr(10) & " entonces resolviendo obtenemos  la formula:" & Chr(10) & " " & Chr(10) & "            RLw * RLac" & Chr(10) & "RL = --------------------" & Chr(10) & "              Rlw -Rlac"
        ElseIf SSCommand1.Text = "Continua Hoja 6" Then
            ' Page 6 ends by pointing to page 7, and the caption set next makes the following
            ' click show it.
            Me.Text22.Text = "Hoja 6" & Chr(10) & " En caso de obtener una RL negativa, nos indica que la corriente designada Qic, no es suficiente para desarrollar la potencia deseada en la carga. De suceder esto agregaremos mas Qic, de a pasos de 1 mA, hasta obtener una RL positiva " & Chr(10) & Chr(10) & "  7) Realizando por ley de Ohm:" & Chr(10) & "           ERL = Qic x RL" & Chr(10) & Chr(10) & " Esta tensión no puede ser menor a la mitad de Eopp:" & Chr(10) & "         ERL > 1/2 Eopp" & Chr(10) & " " & Chr(10) & " 8) Asignamos una tensión mínima a EQ :" & Chr(10) & "                     Eq = Eopp + 1" & Chr(10) & " " & Chr(10) & "  9) Obtenemos la tensión de fuente de alimentación necesaria:" & Chr(10) & "          Es = Erl + Eq + Eres" & Chr(10) & " " & Chr(10) & "El paso siguiente es calcular el resistor de Base Rb2, Click en el Boton para pasar a la  Hoja 7."
            SSCommand1.Text = "Continua Hoja 7"
        ElseIf SSCommand1.Text = "Continua Hoja 7" Then
            SSCommand1.Text = "Continua Hoja 8"
            Me.Text22.Text = "  Hoja 7" & Chr(10) & "  10) El resistor  Rb2 deriva una parte de la señal de entrada a masa, proporcionando un factor de estabilidad en el circuito dado por la formula:" & Chr(10) & "                     Rb2" & Chr(10) & "          S = ----------" & Chr(10) & "                      Res" & Chr(10) & "       'S' es un indice de estabilidad." & Chr(10) & "  Si 'S' vale 1, Rb2 y Res son iguales, es decir se deriva tanta señal a masa como la que se realimenta en Res." & Chr(10) & " Si necesitamos mucha estabilidad circuital podemos asignarb un valor 'S' de 3 a 5 " & Chr(10) & " Podemos asignar un valor tipico para 'S'  de 10" & Chr(10) & Chr(10) & " 11)  Calculamos Rb2:" & Chr(10) & "                Rb2 = S x Res " & Chr(10) & " " & Chr(10) & " 12)  Calculamos la resistencia equivalente que se le presenta al generador de señales, Rint :" & Chr(10) & "                    Rint = Rb2 // ( B x Res )" & Chr(10) & "  (Beta lo tomamos del valor típico brindado por el manual)"
        ElseIf SSCommand1.Text = "Continua Hoja 8" Then
            SSCommand1.Text = "Continua Hoja 9"
            Me.Text22.Text = "  Hoja 8" & Chr(10) & "13)  Teniendo en cuenta las siguientes formulas :" & Chr(10) & "                     ERb2 = Eres + Vj" & Chr(10) & "  Vj es la tensión de polarización necesaria : Silicio = 0.6 V" & Chr(10) & "                      ERb1 = Es - ERb2" & Chr(10) & " Podemos calcular Rb1: " & Chr(10) & "                           ERb1 x Rint" & Chr(10) & "        Rb1 = ---------------------" & Chr(10) & "                            Eres Vj" & Chr(10) & "   14)  Calculo de impedancias :" & Chr(10) & "Para este tipo de circuito, la impedancia de entrada esta dada predominantemente por la formula:" & Chr(10) & "             Zin = Rb1 // Rb2 // (B x Res)" & Chr(10) & "  Por que es importante conocer este dato..?" & Chr(10) & "  Aparte de una cuestión de diseño, (nos permite calcular el capacitor de entrada como el de salida), podemos estimar cual sera el requerimiento de potencia necesaria para excitar al amplificador por parte del generador:"
        ElseIf SSCommand1.Text = "Continua Hoja 9" Then
            SSCommand1.Text = "Continua Hoja 10"
            Me.Text22.Text = "  Hoja 9" & Chr(10) & " Potencia para excitar al circuito desde el generador:" & Chr(10) & "                      E^2        " & Chr(10) & "         Po = -----------   " & Chr(10) & "                    R(Zin)" & Chr(10) & "       E= Tension de entrada alterna, (Ein eficaz)" & Chr(10) & "       Po= Potencia de entrada o de excitación" & Chr(10) & "       R(Zin) = Impedancia de entrada " & Chr(10) & "   Si calculamos la potencia de salida con la siguiente fórmula:" & Chr(10) & "                 Vs^2 " & Chr(10) & "      Ps = ------------              " & Chr(10) & "                  Rlw" & Chr(10) & "   Vs= Voltaje en salida de señal, (valor eficaz)" & Chr(10) & "    Ps= Potencia suministrada por el circuito (eficaz)" & Chr(10) & "    RLw = Carga en alterna, ej. entrada de otro amplificador " & Chr(10) & Chr(10) & " Ahora podemos calcular ganancia de potencia:" & Chr(10) & "                    Ps" & Chr(10) & "         Pg = -------" & Chr(10) & "                    Po"
        ElseIf SSCommand1.Text = "Continua Hoja 10" Then
            ' This is the last page of the chain. The caption "Salir" set here is matched further
            ' down by the branch that closes the form.
            SSCommand1.Text = "Salir"
            Me.Text22.Text = "    Hoja 10" & Chr(10) & " En el calculo de capacitores de entrada y salida, consideraremos que estos representaran una reactancia, (resistencia), a cierta frecuencia que designamos como frecuencia de corte, fo, y es a la cual la tensión que entrega el generador disminuye un 10 % en la entrada del circuito, e igual criterio a la salida. Para ello esta resistencia (reactancia) la estimamos en una décima parte de la impedancia de entrada, (o salida):" & Chr(10) & "             Xcin = 0.1 Zin" & Chr(10) & "             Xcoo = 0.1 RLw" & Chr(10) & "   Entonces: " & Chr(10) & "     15)  Calclculo de capacitor de entrada y salida:" & Chr(10) & Chr(10) & "                                 1" & Chr(10) & "       Cin = ----------------------------------" & Chr(10) & "                      6.28 x fo x 0.1 x Zin" & Chr(10) & Chr(10) & "                                 1" & Chr(10) & "       Coo = ---------------------------------" & Chr(10) & "                  6.28 x fo x 0.1 x Rlw"
        ElseIf SSCommand1.Text = " Temperatura" Then
            ' The temperature topic writes its page and replaces the caption.
            Me.Text22.Text = " El trabajar el circuito en ambientes con temperaturas muy elevadas, resulta en el diseño que debemos colocar un elevado valor de resistor de emisor (Res), esto provocara una enorme dificultad para obtener una ganancia (Vg) deseada," & Chr(10) & "           Vg = RLac / Res   " & Chr(10) & "siendo en algunos casos imposible de realizar este diseño. Pruebe de realizar un circuito con estos valores: Vg = 15; RLw = 2K; Temperatura = 180 Grados Centigrados. Para ser este diseño posible deberá contar con una fuente de alimentación de 420 volts (valor de tensión muy impractico) y deberá circular 35 mA por el Colector Emisor (con este valor de corriente el Beta del transistor es muy impredecible...)"
            SSCommand1.Text = " Mas sobre temperatura"
            ' The caption left after this line is " Salir a Temperatura..", which matches no
            ' branch, so the next click closes the form.
            SSCommand1.Text = " Salir a Temperatura.."
        ElseIf SSCommand1.Text = " Delta Vbe..." Then
            ' This topic does not change the caption, so further clicks rewrite the same text and
            ' the form stays open until closed another way.
            Me.Text22.Text = " Cuando se opera el transistor en corientes de Colector-Emisor inferior a 1 miliAmper, la variación de la polarización Base-Emisor, (delta Vbe) es de 3 miliVolt por cada grado centigrado que aumenta la temperatura de la cápsula. Entre 1 mA y 10 mA la variación es de 2.5 mV x °C y a partir de los 10 mA esta polarización varía en 2 miliVolts x °C"
        ElseIf SSCommand1.Text = " QIc..." Then
            ' The two QIc captions differ only in leading spaces. This one gives the general text,
            ' and the three-space variant below says gain is unity. Neither branch changes the
            ' caption.
            Me.Text22.Text = " Los parámetros que influyen para tener que asignar más corriente (QIc) al transistor son: excesiva carga (pequeño valor de RLw); elevada ganancia, es decir alto valor de la relación tensión de salida respecto de la entrada," & Chr(10) & "          Vg = Eopp / Ein  " & Chr(10) & " Además tomemos como criterio que no conviene sobrepasar el 40% del valor maximo de corriente que soporta el transistor (Icmax) valor este tomado del manual de Transistores"
        ElseIf SSCommand1.Text = "   QIc..." Then
            Me.Text22.Text = " Los parámetros que influyen para tener que asignar más corriente (QIc) al transistor son: excesiva carga (pequeño valor de RLw); (en este caso la ganancia (Vg), es decir valor de la relación tensión de salida respecto de la entrada, NO es relevante ya que es unitario." & Chr(10) & "          Vg = Eopp / Ein  " & Chr(10) & " Además tomemos como criterio que no conviene sobrepasar el 40% del valor maximo de corriente que soporta el transistor (Icmax) valor este tomado del manual de Transistores"
        ElseIf SSCommand1.Text = " Resistor Emisor" Then
            Me.Text22.Text = "Sobre este resistor se desarrolla la misma tensión de señal alterna que en la entrada, (en amplitud y fase). Esta tensión se opone a la que se desarrolla en el paralelo RLac, (resistencia de carga a la señal alterna compuesta por el resistor de Colector RL y el resistor de carga RLw, RL//RLW), de esta manera llegamos a la formula de ganancia de señal:" & Chr(10) & "         Vg = RLac / r'e." & Chr(10) & " Sobre la carga tendriamos una señal en fase respecto de la señal en entrada, comportandose entonces este resistor como una verdadera resistencia de carga del circuito de entrada."
        ElseIf SSCommand1.Text = " Res.." Then
            ' The Res topic has two parts. This branch shows the first part and sets "   Res..."
            ' with three leading spaces, which the next branch matches.
            Me.Text22.Text = "Sobre este resistor se desarrolla la misma tensión de señal alterna que en la entrada, (en amplitud y fase). Esta tensión se opone a la que se desarrolla en el paralelo RLac, (resistencia de carga a la señal alterna compuesta por el resistor de Colector RL y el resistor de carga RLw, RL//RLW), de esta manera llegamos a la formula de ganancia de señal:" & Chr(10) & "         Vg = RLac / Res." & Chr(10) & "Si el valor de Res fuese igual a RLac la ganancia seria de valor unitario. Sbre la carga tendriamos una señal 180° desfasada respecto de la señal que podriamos obtener en Res, comportandose entonces este resistor como una verdadera resistencia de carga del circuito."
            SSCommand1.Text = "   Res..."
        ElseIf SSCommand1.Text = "   Res..." Then
            ' Shows the second Res part and then sets "Salir", so the click after this one closes
            ' the form.
            Me.Text22.Text = " ...entonces, si es una etapa amplificadora posterior a la cual le debemos aplicar la señal y NO hay capacitor de acople, el valor de Res NO puede ser inferior a 10 (diez) veces el valor de RLw. " & Chr(10) & " En caso de haber un capacitor de desacople (Ccout) el valor (Res) se puede disminuir , pero debemos considerar entonces la corriente de colector Emisor (QIc) que no es conveniente que supere el 10 % del valor màximo fijado por el Manual de Transistores" & Chr(10) & " Tambien debemos considerar que la impedancia de entrada disminuirà sensiblemente, no debiendo ser menor a la pedida en los 'Paràmetros de Circuito'"
            SSCommand1.Text = "Salir"
        ElseIf SSCommand1.Text = " RLw.." Then
            ' The RLw explanation keeps the caption, so it repeats on every click.
            Me.Text22.Text = "Cuando nos referimos a 'RLw' representamos a la carga de todo el circuito, (transistor y componentes) y la nombramos como una 'Resistencia de carga en donde se realiza un trabajo' " & Chr(10) & " Significa entonces RLW :" & Chr(10) & "   R = Resistencia (Resistance) " & Chr(10) & "   L = Carga (Load) " & Chr(10) & "   W = Watt " & Chr(10) & " Esta resistencia la expresamos en Ohm, y puede ser una lámpara , un Relay y/o generalmente la entrada de otra etapa amplificadora" & Chr(10) & " La potencia que se desarrolla en RLw se expresa con la siguiente fórmula:" & Chr(10) & " P = (Eo)^2 / RLw" & Chr(10) & " En donde:" & Chr(10) & " P  = Potencia en Watts" & Chr(10) & " (Eo)^2 = Tension de salida en valor eficaz elevada al cuadrado" & Chr(10) & " Rlw = carga en ohms"
        ElseIf SSCommand1.Text = " S.." Then
            ' The two S captions give two versions of the text. This one states S = Rb2 / Res, and
            ' the " S..." variant states Rb1 = S x RL. Neither changes the caption.
            Me.Text22.Text = "La ganancia en corriente de un transistor depende en gran medida de los resistores de polarización Rb1 y Rb2. Si consideramos solamente a Rb2, este deriva una parte de la señal de entrada (en corriente) a masa, (efecto Miller) y esta no está disponible para su amplificación. Ello reulta beneficioso pues el circuito a la entrada se vuelve mas estable ya que aparecen sensiblemente reducida la variacion del Beta con la temperatura, el punto de trabajo (QIc) y la diferencia al reemplazar el transistor. Así la ganancia del circuito se vuelve casi independiente del 'beta'. La fórmula aplicada es: " & Chr(10) & "        S = Rb2 / Res " & Chr(10) & " No consideramos Beta pues este tiene poca significación con estabilidades (S) de 1 a 10  "
        ElseIf SSCommand1.Text = " S..." Then
            Me.Text22.Text = "La ganancia en corriente de un transistor depende en gran medida de los resistores de polarización Rb1 y Rb2. Si consideramos solamente a Rb2, este deriva una parte de la señal de entrada (en corriente) a masa, (efecto Miller) y esta no está disponible para su amplificación. Ello reulta beneficioso pues el circuito a la entrada se vuelve mas estable ya que aparecen sensiblemente reducida la variación del Beta con la temperatura, el punto de trabajo (QIc) y la diferencia al reemplazar el transistor. Así la ganancia del circuito se vuelve casi independiente del 'beta'. La fórmula aplicada es: " & Chr(10) & "        Rb1 = S x RL " & Chr(10) & " No consideramos Beta pues este tiene poca significación con estabilidades (S) de 10 a 20  "
        ElseIf SSCommand1.Text = " Vg.." Then
            ' From here on, most topics swap buttons: SSCommand1 is hidden and SSCommand2 appears
            ' with a caption that SSCommand2_Click handles. SSCommand1 keeps the caption " Vg..",
            ' and that is the caption SSCommand2_Click restores when it hands back.
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " mas sobre Vg.."
            Me.Text22.Text = "Veamos los componentes de la formula:" & Chr(10) & "     Vg = Eopp / Einpp" & Chr(10) & " Eopp = Tensión pico a pico de salida" & Chr(10) & " Einpp = Tensión pico a pico de entrada " & Chr(10) & "Que tensión de señal máxima puede manejar nuestro circuito? " & Chr(10) & " Este valor está condicionado por la tensión máxima Colector - Emisor que soporta el transistor en corriente continua (Ecmáx), y este es un dato extraido de las características del transistor." & Chr(10) & "Hasta cuanta ganancia (Vg) máxima podriamos obtener?" & Chr(10) & "Dependiendo del valor de la carga (RLw), a más ganancia tendremos que asignar más Corriente de Colector (QIc) y esto nos lleva a tener que resolver muchos problemas." & Chr(10) & "Cuales problemas?" & Chr(10) & "Aumento de corriente (hasta un 40 % del valor máximo que soporta el transistor ), significa un valor de tensión de fuente de alimentación muy elevado, ademas la impedancia de entrada (Zin) se hace muy reducida. "
        ElseIf SSCommand1.Text = " Vg" Then
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            ' The " Vg" variant gives SSCommand2 its own caption, so the follow-up page uses the
            ' r'e wording instead of Res.
            SSCommand2.Text = " mas sobre Vg"
            Me.Text22.Text = "Veamos los componentes de la formula:" & Chr(10) & "     Vg = Eopp / Einpp" & Chr(10) & " Eopp = Tensión pico a pico de salida" & Chr(10) & " Einpp = Tensión pico a pico de entrada " & Chr(10) & "Que tensión de señal máxima puede manejar nuestro circuito? " & Chr(10) & " Este valor está condicionado por la tensión máxima Colector - Emisor que soporta el transistor en corriente continua (Ecmáx), y este es un dato extraido de las características del transistor." & Chr(10) & "Hasta cuanta ganancia (Vg) máxima podriamos obtener?" & Chr(10) & "Dependiendo del valor de la carga (RLw), a más ganancia tendremos que asignar más Corriente de Colector (QIc) y esto nos lleva a tener que resolver muchos problemas." & Chr(10) & "Cuales problemas?" & Chr(10) & "Aumento de corriente (hasta un 40 % del valor máximo que soporta el transistor ), significa un valor de tensión de fuente de alimentación muy elevado, ademas la impedancia de entrada (Zin) se hace muy reducida. "
        ElseIf SSCommand1.Text = " más sobre RL.." Then
            ' All three RL topics exit through " Salir de RL", which SSCommand2_Click matches to
            ' close the form.
            Me.Text22.Text = "Indudablemente NO podemos comprar una resistencia de valor negativo..., pero si podemos aumentar la coriente de reposo (QIc) para disminuir el valor de Res, (resistencia de emisor), manteniendo la tensión de estabilidad (ERes). La tarea principal de este programa es calcular el valór de RL en función de la QIc de trabajo que fija el usuario. Cuando esta corriente es excesiva ó insuficiente, el programa le pedirà que cambie el valor de corriente de reposo (QIc). En realidad el paràmetro determinante de el valor de la corriente QIc es la carga RLw. La tensión de continua que se debe desarrollar sobre la resistencia (RL) deberà ser de un valor mínimo (Ecmin) de la mitad de Eopp, para que no se produzcan recortes (distorsiones) de la señal de salida. Si debe cambiar QIc, hagalo de a 1 mA, pues con valores excesivos tampoco es posible el diseño"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = " fo..." Then
            Me.Text22.Text = " Veamos la fórmula de cálculo de 'Cin':" & Chr(10) & " Cin = 1 / (2 x ¶ x fo x 0,1 x Zin)" & Chr(10) & " (2 x ¶) = comportamiento de la función durante 180° de la onda" & Chr(10) & " (fo) = frecuencia de corte seleccionada " & Chr(10) & " (0,1 x Zin) = es el 10% del valor de la impedancia de etrada (Zin), es decir la reactancia (en ohms) en serie que presentará el capacitor a la señal del generador" & Chr(10) & " Por la primera ley de Kirchoff deducimos que allí caerá el 10% de la tensión de entrada." & Chr(10) & " Entonces para valores bajos de 'fo' obtendremos valores elevados de Cin" & Chr(10) & " Si cambiamos la formula así:" & Chr(10) & " Xc (0,1 x Zin) = 1 / (2 x ¶ x fo x Cin)" & Chr(10) & " Vemos que para valores bajos de 'fo', obtenemos valores elevados de Xc, por ejemplo para 'fo' = 0 (corriente continua) obtenemos Xc = infinita" & Chr(10) & " Lo cual tiene logica, ¿verdad..?"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            ' SSCommand2_Click has no case for " Salir de fo", so clicking it runs that handler's
            ' Else, which resets the buttons and closes the form.
            SSCommand2.Text = " Salir de fo"
        ElseIf SSCommand1.Text = " Eopp..." Then
            ' The page's example uses a microphone giving 100 mV feeding an amplifier that needs 1
            ' V rms, so Vg is 10. The DC minimums EQ and ERL follow from Eopp.
            Me.Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & Chr(10) & "ERL(min) = Eopp / 2" & Chr(10) & " Esto es así para evitar recortes en la parte superior de la señal" & Chr(10) & "Veamos un ejemplo practico:" & Chr(10) & "Suponga que tiene un micrófono que entrega 100 milivolts y desea alimentar un amplificador que a su entrada necesita ser excitado con 1 volt eficaz; entonces:" & Chr(10) & " Vg = Eo(rms) / Ein(rms) " & Chr(10) & " Vg = 10 (veces)" & Chr(10) & " Eopp = Eo(rms) x 1.41 x 2" & Chr(10) & " Eopp = 2.48 Volts pico pico" & Chr(10) & " EQ(min) = 3,48 volts" & Chr(10) & " ERL(min) = 1,24 volts" & Chr(10) & " EQ(min y ERL(min) son valores de tensión continua."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            ' SSCommand2_Click has no case for "   mas Eopp...", so a click on it closes the form
            ' through that handler's Else.
            SSCommand2.Text = "   mas Eopp..."
        ElseIf SSCommand1.Text = "  mas Eopp..." Then
            ' This and the next branch give shorter Eopp texts. Both set "  Salir de Eopp", which
            ' SSCommand2_Click also handles through its Else by closing.
            Me.Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & Chr(10) & "ERL(min) = Eopp / 2" & Chr(10) & " Esto es así para evitar recortes en la parte superior de la señal"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "  Salir de Eopp"
        ElseIf SSCommand1.Text = "  mas Eopp...." Then
            Me.Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & Chr(10) & "ERL(min) = Eopp / 2" & Chr(10) & " Esto es así para evitar recortes en la parte superior de la señal" & Chr(10) & "Para este circuito RL es el resistor Res (resistor de Emisor) "
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "  Salir de Eopp"
        ElseIf SSCommand1.Text = " Eopp" Then
            ' This variant adds the rule that ERL is three times EQ. Its SSCommand2 caption "
            ' mas Eopp" again reaches the closing Else of SSCommand2_Click.
            Me.Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & Chr(10) & "ERL(min) = Eopp / 2" & Chr(10) & " Esto es así para evitar recortes en la parte superior de la señal" & Chr(10) & "Pero por cuestiones de estabilidad (S), necesitamos hacer la ERL tres veces mas grande que EQ, entonces:" & Chr(10) & "Veamos un ejemplo practico:" & Chr(10) & "Suponga que tiene un micrófono que entrega 100 milivolts y desea alimentar un amplificador que a su entrada necesita ser excitado con 1 volt eficaz; entonces:" & Chr(10) & " Vg = Eo(rms) / Ein(rms) " & Chr(10) & " Vg = 10 (veces)" & Chr(10) & " Eopp = Eo(rms) x 1.41 x 2" & Chr(10) & " Eopp = 2.48 Volts pico pico" & Chr(10) & " EQ(min) = Eopp X 0.66 = 1,63 volts" & Chr(10) & " ERL(min) = Eq X 3 = 4,89 volts" & Chr(10) & " EQ(min y ERL(min) son valores de tensión continua."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "   mas Eopp"
        ElseIf SSCommand1.Text = " más sobre RL" Then
            ' " más sobre RL" and "RL.." differ only in the stated minimum for the DC voltage on
            ' RL relative to EQ. Both use the same " Salir de RL" exit.
            Me.Text22.Text = "Indudablemente NO podemos comprar una resistencia de valor negativo..., pero si podemos aumentar la coriente de reposo (QIc) para disminuir el valor de r'e, (resistecia de Schockley. La tarea principal de este programa es calcular el valór de RL en función de la QIc de trabajo que fija el usuario. Cuando esta corriente es excesiva ó insuficiente, el programa le pedirà que cambie el valor de corriente de reposo (QIc). En realidad el paràmetro determinante de el valor de la corriente QIc es la carga RLw. La tensión de continua que se debe desarrollar sobre la resistencia (RL) deberà ser de un valor mínimo (Ecmin) de la mitad de Eopp y un valor minimo en continua de tres veces el valor de Tensión Colector Emisor (EQ) para que no se produzcan recortes (distorsiones) de la señal de salida y asegurar la Estabilidad (S) Si debe cambiar QIc, hagalo de a 1 mA, pues con valores excesivos tampoco es posible el diseño"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = "RL.." Then
            Me.Text22.Text = "Indudablemente NO podemos comprar una resistencia de valor negativo..., pero si podemos aumentar la coriente de reposo (QIc) para disminuir el valor de r'e, (resistecia de Schockley. La tarea principal de este programa es calcular el valór de RL en función de la QIc de trabajo que fija el usuario. Cuando esta corriente es excesiva ó insuficiente, el programa le pedirà que cambie el valor de corriente de reposo (QIc). En realidad el paràmetro determinante de el valor de la corriente QIc es la carga RLw. La tensión de continua que se debe desarrollar sobre la resistencia (RL) deberà ser de un valor mínimo (Ecmin) de la mitad de Eopp y un valor minimo en continua de la mitad del valor de Tensión Colector Emisor (EQ) para que no se produzcan recortes (distorsiones) de la señal de salida y asegurar la Estabilidad (S) Si debe cambiar QIc, hagalo de a 1 mA, pues con valores excesivos tampoco es posible el diseño"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = "Rb1" Then
            ' Both Rb1 variants set SSCommand2 to "Rb1". SSCommand2_Click has no case for that
            ' caption, so clicking it closes the form. The variants differ in whether S is taken
            ' against RL or against RLac.
            Me.Text22.Text = "Algunas inquisiciones:" & Chr(10) & "Primero: " & Chr(10) & " Cuando Ud. pulse Enter el programa calculara el valor de la estabilidad (S) con la formula" & Chr(10) & " S = Rb1 / RL " & Chr(10) & " Segundo caso: " & Chr(10) & " El valor de Rb1 obtenido debe ser dividido en dos y reemplazado por un Preset, la otra mitad por un resistor fijo, en ambos casos de valor aproximado, pues debemos conectar un capacitor de Bootstrapping según veremos mas adelante" & Chr(10) & "Ejemplo:" & Chr(10) & " Rb1 = 105 kohm" & Chr(10) & "Preset = 47 Kohm " & Chr(10) & " Resistor fijo = 68 kohm " & Chr(10) & " En la union del Preset con el Resistor va conectado el capacitor de Boot...."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Rb1"
        ElseIf SSCommand1.Text = "Rb1." Then
            Me.Text22.Text = "Algunas inquisiciones:" & Chr(10) & "Primero: " & Chr(10) & " Cuando Ud. pulse Enter el programa calculara el valor de la estabilidad (S) con la formula" & Chr(10) & " S = Rb1 / RLac " & Chr(10) & " Segundo caso: " & Chr(10) & " El valor de S obtenido es la estabilidad a la señal alterna, ya que utilizamos: " & Chr(10) & " RLac = Res // Rlw"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Rb1"
        ElseIf SSCommand1.Text = "Mas información" Then
            ' Starts a cycle with the schematic. SSCommand2 gets "Esquema de Boots..", which
            ' SSCommand2_Click turns back into SSCommand1 captioned " Volver...". The " Volver..."
            ' branch below restores "Mas información", so the user can go round until closing.
            Me.Text22.Text = "Un procedimiento similar es el que se utiliza para Rb1; supongamos que Rb1 dio como valor 180 Kohms, conectamos un extremo de un Preset de 200 Kohm a la Fuente de Alimentación y lo ajustamos en 120 Kohm, (2/3 de 180), luego conectamos un resistor normalizado de 47 Kohm  y el capacitor Cbp2 al otro extremo del Preset" & Chr(10) & " El otro extremo de el resistor de 47 Kohm va conectado a la Base del Transistor y el extremo libre del capacitor se conecta al Emisor del Transistor" & Chr(10) & " Y para que sirve...?" & Chr(10) & "Sirve para ´levantar´ la impedancia de entrada del circuito, es decir hacerla mas elevada, recordemos que impedancia (Z) es la resistencia que presenta el circuito a la señal de alterna del generador (ejemplo: microfono..) que lo alimenta. " & Chr(10) & "Pulse el boton de abajo para ver el esquema..."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Esquema de Boots.."
        ElseIf SSCommand1.Text = "Mais informacção" Then
            Me.Text22.Text = "Um procedimento similar é o que se utiliza para Rb1; suponhamos que Rb1 deu como valor 180 Kohms, conectamos um extremo de u Preset de 200 Kohm á Fonte de Alimentação e  ajustamos em 120 Kohm, (2/3 de 180), logo conectamos um resistor normalizado de 47 Kohm  e o capacitor Cbp2 ao outro extremo do Preset" & Chr(10) & " O outro extremo do resistor de 47 Kohm vai conectado á Base do Transistor e o extremo livre do capacitor  conecta se ao Emissor do Transistor" & Chr(10) & " E para que serve...?" & Chr(10) & "Serve para  ficar maior a impedância da entrada do circuito, é dizer fazer mais elevada, lembremos que impedância (Z) é a resistência que oferece eo circuito á sinal da alterna do gerador (exemplo: microfone..) que o alimenta. " & Chr(10) & "Pulse o botou para sair..."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            ' "Sair" has no case in SSCommand2_Click, so the Portuguese version leaves through
            ' that handler's Else rather than through the schematic.
            SSCommand2.Text = "Sair"
        ElseIf SSCommand2.Text = "Sair" Then
            Me.Close()
        ElseIf SSCommand1.Text = "Salir" Then
            Me.Close()
        ElseIf SSCommand1.Text = " Volver..." Then
            ' Restores the caption that started the bootstrap topic, so the next click shows its
            ' follow-up text and swaps the buttons again.
            SSCommand1.Text = "Mas información"
            ' Image1 and Text22 are made visible here and in the schematic step of
            ' SSCommand2_Click. Nothing in this form hides either of them.
            Image1.Visible = True
            Text22.Visible = True
            Me.Text22.Text = "Que es Bootstrap?" & Chr(10) & "Como se hace? " & Chr(10) & "Para que sirve...?" & Chr(10) & "La primer pregunta se responde si entendemos que al ingresar una parte de la señal de entrada por Emisor,(realimentación, entonces la corriente acompaña mas lentamente a la tensión y produce el efecto de aumentar la resistencia de entrada a la corriente alterna.  " & Chr(10) & "La segunda pregunta se responde conectando dos capacitores electroliticos de la siguiente manera: los extremos de los capacitores se conectan al Emisor del Transistor, luego cada extremo libre se conecta a Rb1 y Rb2 de la siguiente manera:" & Chr(10) & "Se divide Rb1 en tres partes y a las 2/3  partes comenzando de masa se conecta el capacitor Cbp1" & Chr(10) & "Ejemplo; si Rb2 vale 12 Kohms, entonces la reemplazo por un Presetde 10 Kohm y ajusto el mismo a el valor de 7,3 Kohm, luego agrego una resistencia de 4,7 Kohm la cual su otro extremo va conectado a la Base del Transistor; " & Chr(10) & "Pulse el boton.."
        Else
            ' Every unmatched caption ends here, for example " Salir...", " Sair..." or " Salir a
            ' Temperatura..". The buttons are reset to SSCommand1 alone with " Salir" before
            ' closing, which also matches no branch, so a reopened form in that state would close
            ' on its first click.
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Salir"
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Handles the follow-up button shown by the topics above. It either writes a second page and
    ''' returns control to SSCommand1 with the caption that leads back into the same topic, or it
    ''' closes the form.
    ''' </summary>
    Private Sub SSCommand2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand2.Click
        If SSCommand2.Text = " mas sobre Vg.." Then
            Me.Text22.Text = " Para el análisis :" & Chr(10) & "  Vg = RLac / Res" & Chr(10) & " Podemos deducir que a valores de Res mas elevados, menos valór de ganancia (Vg) obtenemos, es decir el circuito se torna mas estable, pues se produce mucha señal de realimentación negativa en Res" & Chr(10) & " Aqui es donde el técnico debe adoptar su propio criterio y optar entre la estabilidad a la temperatura (ERes) ó la ganancia elevada (Vg)" & Chr(10) & " De no ser posible esta opción de compromiso se debe pensar en realizar un diseño 'Parcialmente Desacoplado'"
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            ' SSCommand1 comes back as " Vg..". Its next click shows the first Vg page and swaps
            ' the buttons again, so the two Vg pages alternate until the form is closed.
            SSCommand1.Text = " Vg.."
        ElseIf SSCommand2.Text = " mas sobre Vg" Then
            Me.Text22.Text = " Para el análisis :" & Chr(10) & "  Vg = RLac / r'e" & Chr(10) & " Podemos deducir que a valores de r'e mas elevados, menos valór de ganancia (Vg) obtenemos, es decir el circuito se torna mas estable, pues circula menos corriente QIc" & Chr(10) & " Aqui es donde el técnico debe adoptar su propio criterio y optar entre la estabilidad ó la ganancia elevada (Vg)" & Chr(10) & " Es aconsejable colocar un resistor de 100 ohms en el Emisor, luego de terminado el diseño para proveer de algo de realimentación por coriente, cuando se trabaja en valores bajos de corriente (QIc)."
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            ' The " Vg" variant returns " Vg", keeping the user in the r'e version of the topic
            ' rather than switching to the Res version.
            SSCommand1.Text = " Vg"
        ElseIf SSCommand2.Text = " Salir de RL" Then
            ' This is the shared exit for the RL topics.
            Me.Close()
        ElseIf SSCommand2.Text = "Esquema de Boots.." Then
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            Text22.Visible = True
            Image1.Visible = True
            ' The schematic step leaves the Text22 content as it was and brings SSCommand1 back as
            ' " Volver...", which SSCommand1_Click maps back to the bootstrap explanation.
            SSCommand1.Text = " Volver..."
        Else
            ' Any other caption lands here and closes the form after resetting the buttons. This
            ' includes " Salir de fo", "  Salir de Eopp", "   mas Eopp...", "   mas Eopp", "Rb1"
            ' and "Sair".
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Salir"
            Me.Close()
        End If
    End Sub
End Class
