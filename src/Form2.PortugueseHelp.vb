Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    '*********************************************************************************************************
    Private Sub clu()
        ' Fills the Form3 help window for the input field whose Tag is 1. The English path hands
        ' off to ingles(). Every other path writes Form3's Text22 here.
        ' English is used only when fCastIng is True and portu is False. Every other combination,
        ' including both set, takes the Else path.
        If fCastIng And Not portu Then
            'todo en castellano
            Form3.Text = " help"
            ' Controls(name) looks a child up by its Name. If no child has that name, the indexer
            ' returns Nothing and setting Visible throws a NullReferenceException. The same
            ' applies to every Form3.Controls lookup in this method.
            Form3.Controls("Label1").Visible = True
            ' On this path Text22 is hidden and Label1 is shown before ingles() runs. Whatever
            ' Portuguese or Spanish text Text22 held from an earlier call is kept but not
            ' displayed.
            Form3.Controls("Text22").Visible = False
            ' ingles() is the last step of the English path. Unlike the Else branch, clu does not
            ' set SSCommand1's caption or Text23 here, so both keep their earlier state unless
            ' ingles() changes them.
            ingles()
        Else
            ' f is declared As Object, so f.Text is bound at run time and this only compiles with
            ' Option Strict Off.
            Dim f As Object
            ' The title is set before any Tag is tested. Form3 is retitled even when no field
            ' matches and Text22 keeps its old text.
            Form3.Text = " Ajuda"
            ' This path shows Text22 and hides Label1, the reverse of the English path, so after
            ' the call only one of the two is visible.
            Form3.Controls("Text22").Visible = True
            Form3.Controls("Label1").Visible = False
            Form3.Controls("Text22").Visible = True
            Form3.Controls("Label1").Visible = False
            ' f holds the Text22 control itself, not a copy of its text, so each f.Text assignment
            ' below writes straight into the box Form3 displays. Because f is Object, Text is
            ' resolved only at run time. If the lookup returned Nothing, the first f.Text
            ' assignment raises a NullReferenceException instead of failing at compile time.
            f = Form3.Controls("Text22")
            ' The tests below are a priority chain. If more than one field has Tag 1, only the
            ' first one in this order gets explained. If none matches, Text22 keeps its previous
            ' text and only Text23 is hidden. An unset Tag (Nothing) compares as 0 and never
            ' matches.
            If Text1.Tag = 1 Then
                ' Each matched branch except the SSCommand3 one sets SSCommand1's caption and
                ' Text22's text together, so the button label and the help text describe the same
                ' field. A new field added to this chain needs both assignments to keep them
                ' paired.
                Form3.Controls("SSCommand1").Text = " Delta QIc..."
                ' The strings break lines with Chr(10) alone, not vbCrLf. Keep that separator when
                ' editing so all texts lay out the same way.
                f.Text = " Você fica no quadrinho correspondente a Parâmetros do Circuito, no quadro do texto :  ~Delta QIc~, no  ele você fixara quanto varia a corrente do Coletor Emissor quando o circuito encontra-se funcionando com certa temperatura ambiente, que fixara no próximo quadrinho. ¿É qual valor é conveniente inserir..? " & Chr(10) & "  Para circuitos críticos (electromedicina) utilize valores de 1 a 3. " & Chr(10) & "Para equipes de uso militar utilize valores de 5 a 7. " & Chr(10) & "Sim no esta seguro dei o valor predeterminado que aparece no quadro de texto (equipes de áudio comerciais)." & Chr(10) & "Sim necessita saber mas faz clico sobre o botou ´Delta QIc´ ou sobre o Ícone da mano escrevendo." & Chr(10) & " Para seguir com o desenho CLIC no quadro 'Delta QIc' e logo pulse Entre  "
            Else
                ' This branch writes the wiring notes but leaves the SSCommand1 caption unchanged,
                ' so the button keeps the caption of the last field shown.
                If SSCommand3.Tag = 1 Then
                    ' SSCommand3 is a button, not an input box, yet it takes part in the same Tag
                    ' = 1 chain. Its text is a checklist from a) to d) followed by a note on what
                    ' "terra" means. A double Chr(10) separates the header, each item and the
                    ' note, which leaves a blank line between them. A single Chr(10) follows the
                    ' note's heading.
                    f.Text = " Importante:  no momento de conectar o circuito deve ter em conta o seguinte:" & Chr(10) & Chr(10) & "  a)  Observe que o Preset que suplanta a Rb1 este em seu máximo valor ôhmico, (ponto médio do cursor levado a um extremo), caso contrario queimara o transistor.... Fez a medição fora do circuito" & Chr(10) & Chr(10) & "  b)  Observe a polaridade ao conectar os capacitores, em alguns desenhos  são electrolíticos" & Chr(10) & Chr(10) & " c)  Coloque um amperímetro entre Coletor y Rl." & Chr(10) & Chr(10) & "  d) Para realizar as medicines em corrente continua deve enviar a terra a entrada de alterna do circuito, (extremo de Cin a terra)" & Chr(10) & Chr(10) & "Aclaração: " & Chr(10) & "Quando me refiro a 'terra' estou fazendo referencia a um ponto comum entre a entrada de sinal e saída do circuito"
                Else
                    ' Text3 holds the working temperature. It is the only field whose text variant
                    ' depends on image2 rather than on Text21, so showing or hiding image2 also
                    ' changes which caption and text appear here.
                    If Text3.Tag = 1 Then
                        ' image2.Visible picks between two texts that differ only in their closing
                        ' sentence. The one captioned "Temperatura..." sends the user to that
                        ' button, and the other tells the user to press Enter.
                        If image2.Visible Then
                            Form3.Controls("SSCommand1").Text = " Temperatura..."
                            f.Text = "Você  encontra-se no quadro correspondente a Parâmetros do Circuito, no quadro de texto de nome: T°, você deverá fixar a que temperatura trabalha o circuito. ¿E que valor é conveniente inserir..?" & Chr(10) & "Para circuitos críticos (electromedicina) utilize (o consulte a os expertos) um valor  o mais exato . Para circuitos standard utilize temperaturas elevadas, superiores a 80 graus, (lembre observar la temperatura máxima que suporta a cápsula do transistor no  Manual de Transistores). Sim não está seguro desse valor predeterminado que aparece no quadro de texto  Sim precisa saber mais faz clica sobre o Ícone da mano escrevendo. Para saber mais pulse 'Temperatura...'"
                        Else
                            Form3.Controls("SSCommand1").Text = " Temperatura"
                            f.Text = "Você  encontra-se no quadro correspondente a Parâmetros do Circuito, no quadro de texto de nome: T°, você deverá fixar a que temperatura trabalha o circuito. ¿E que valor é conveniente inserir..?" & Chr(10) & "Para circuitos críticos (electromedicina) utilize (o consulte a os expertos) um valor  o mais exato . Para circuitos standard utilize temperaturas elevadas, superiores a 80 graus, (lembre observar la temperatura máxima que suporta a cápsula do transistor no  Manual de Transistores). Sim não está seguro desse valor predeterminado que aparece no quadro do texto  Sim precisa saber mais faz clica sobre o Ícone da mano escrevendo. Para contimuar pulse Enter...'"
                        End If
                    Else
                        ' Each Tag is an Object, so "= 1" is a late-bound comparison. An Integer
                        ' or Double 1 matches, and so does the String "1" after conversion. A
                        ' non-numeric String in a Tag raises an InvalidCastException once its test
                        ' is reached.
                        If Text4.Tag = 1 Then
                            Form3.Controls("SSCommand1").Text = " Delta Vbe..."
                            ' Worked number from the text's own figures: at 2 mV per degree and a
                            ' QIc of 1 mA, a capsule 50 degrees above its test temperature shifts
                            ' Vbe by 50 x 2 = 100 mV. At the higher-current rate of up to 3 mV per
                            ' degree, the same rise gives 150 mV.
                            f.Text = " Neste quadro você deverá ingressar o que varia a polarização direta por cada grado de temperatura que subiu a cápsula do transistor. Este dato é extraído do Manual de Transistores. Por exemplo: para o transistor BC548A por cada grau de mais a que é exposto o transistor respeito da temperatura a que foi testado o mesmo, aumenta sua polarização direta (tensão Base - Emissor) 2 milivolt, para corrente de trabalho (QIc)  de 1 miliamper. Em caso de ser superior la corrente de trabalho (QIc), o aumento de polarização direta é de hasta 3 milivolt. ¿Parece complicado verdade?; aclaremos o panorama, o transistor é provado por o fabricante a uma certa temperatura e corrente, em estas condiciones  especifica o valor da variação do voltagem Base - Emissor (deltaVbe) por cada grau de temperatura que aumente a cápsula do mesmo, pois bem você insere este valor e não se preocupe mais pois o  desenho conservador fará que não tinha perigo no resultado final"
                        Else
                            ' Text8 is the quiescent current QIc field. Its text sends the user to
                            ' the ERes box above it and advises the smallest QIc the manual
                            ' allows. The reasons given are that Beta shifts as QIc rises and that
                            ' a larger QIc lowers the input impedance.
                            If Text8.Tag = 1 Then
                                Form3.Controls("SSCommand1").Text = " QIc..."
                                f.Text = " Observe o quadro superior (ERes), ele é a tensão mínima necessária no Emissor, respeito da massa, para lograr a estabilidade do circuito  nas condições antes mencionadas. Agora pode inserir a corrente á que foi provado o transistor acorde ao Manual, logo teremos tempo de mudá-la sim não é suficiente para alimentar á carga (RLw) que propõe os Parâmetros do Circuito. Es conveniente inserir a menor corrente , pois as características de Beta (HFE y hFE) som muito diferentes em a medida que a corrente de reposo (QIc) aumenta. Ademais a más corrente  de Coletor Emissor (QIc)  circule, menor será la impedância da entrada resultante do circuito"
                            Else
                                ' Text15 is the emitter resistor Res. Its two variants, chosen by
                                ' Text21.Visible, differ on r'e. The visible-Text21 text counts
                                ' r'e because Res is bypassed by a capacitor, and the other text
                                ' leaves r'e out as small next to Res.
                                If Text15.Tag = 1 Then
                                    'resistor de rutinte = 25 mV / QIc
                                    If Text21.Visible Then
                                        ' Worked number for r'e = 25 mV / QIc in the bypassed
                                        ' case: QIc = 2 mA gives 12.5 ohms. The matching Vg
                                        ' variant under Text11 then divides RLac by this r'e, so
                                        ' with RLac = 1.25 kOhm the gain is 100.
                                        Form3.Controls("SSCommand1").Text = " Res"
                                        ' Unlike the other variant, this text says that a Res
                                        ' other than the computed one changes QIc and leaves ERes
                                        ' dependent on the supply -Es. It also says a larger Res
                                        ' does not affect Vg. The -Es supply it mentions is the
                                        ' value asked for in the Text21 help further down this
                                        ' chain.
                                        f.Text = " Neste quadro você pode inserir  um valor normalizado de resistência de Emissor (Res). Um quadro referencial  orienta-lo para eleger o valor correto acorde a tolerância elegida do resistor (5%, 10% o 20%). Sim asinar um valor menor  ou maior ao calculado por o programa mudara a corrente de reposo (QIc) e a tensão de estabilidade (ERes) dependerá do valor da tensão de polarização (-Es). Insere valores superiores e tendermos mais estabilidade e não haverá influência sobre a ganância (Vg) pedida em os Parâmetros do Circuito.  Para este desenho consideramos o valor da resistência de Schockley (r'e) por estar Res desacoplada com um capacitor. Para seguir com o desenho: Clica no quadro e, insere o valor normalizado e pulse Enter. Para recordar:" & Chr(10) & "         r'e = 25 mV / Qic" & Chr(10) & "25 mV é a tensão de Schokley e QIc e a corrente de reposo (sem sinal) do transistor."
                                    Else
                                        ' The caption "Res.." with trailing dots belongs to this
                                        ' variant, and the other uses " Res". The caption alone
                                        ' therefore shows which of the two texts is in Text22.
                                        Form3.Controls("SSCommand1").Text = " Res.."
                                        ' Worked number for the formula at the end of the text:
                                        ' r'e = 25 mV / QIc, so QIc = 1 mA gives 25 ohms and QIc =
                                        ' 5 mA gives 5 ohms. Against Res = 1 kOhm that is 2.5 % or
                                        ' less, which is the text's reason for leaving r'e out.
                                        f.Text = " Neste quadro você pode inserir  um valor normalizado de resistência de Emissor (Res). Um quadro referencial  orienta-lo para eleger o valor correto acorde a tolerância elegida do resistor (5%, 10% o 20%). Sim asinar um valor menor  ou maior ao calculado por o programa mudara a corrente de reposo (QIc) mais não a tensão de estabilidade (ERes). Insere valores superiores e tendermos mais estabilidade  pero será mais dificultoso obtiver a ganância (Vg) pedida em os Parâmetros do Circuito.  Para este desenho não consideramos o valor da resistência de Schockley (r'e)r'e) por ser este de um valor pequeno, em ohms, respeito do resistor de Emissor (Res). Para seguir com o desenho: Clica no quadro e, insere o valor normalizado e pulse Enter. Para recordar:" & Chr(10) & "         r'e = 25 mV / Qic" & Chr(10) & "25 mV é a tensão de Schokley e QIc e a corrente de reposo (sem sinal) do transistor."
                                    End If
                                Else
                                    ' Text9 is the load RLw. Its text warns that below 1 kOhm the
                                    ' design may fail because the current would pass 40 % of the
                                    ' transistor's maximum. The Ic(max) help under Text6 quotes
                                    ' the same limit.
                                    If Text9.Tag = 1 Then
                                        Form3.Controls("SSCommand1").Text = " RLw.."
                                        ' Worked number for the suggested trial of RLw = 500 ohms:
                                        ' by Ohm's law, a 5 V peak-to-peak swing across it needs
                                        ' 10 mA peak to peak. Under the 40 % rule that calls for a
                                        ' transistor rated at least 25 mA.
                                        f.Text = " Neste quadro você, pode inserir um valor de resistência de carga (RLw). Esta resistência em Ohms representa a impedância da entrada de uma etapa amplificadora posterior ó um Relay ó um L.E.D. ó um motor." & Chr(10) & " Não colocar um valor menor ou maior ao pedido, o programa calculará a corrente de reposo (QIc) necessária. Sim o valor é inferior a 1 Kohms ode ser que  o desenho não se realize, pois o transistor deverá subministrar muita corrente, ela que excederá o 40% do máximo permitido por o fabricante. " & Chr(10) & " Outro problema é que baixa muito o valor de Beta como assim também aumenta a corrente de perdida Coletor Base (Ico) no qual faze que os resultados obtidos não seriam os esperados. " & Chr(10) & " Tente fazer um desenho com Rlw =500 ohms"
                                    Else
                                        ' Text10 is the stability factor S. It is tested after
                                        ' Text9, so when both have a Tag of 1 only the RLw help is
                                        ' shown.
                                        If Text10.Tag = 1 Then
                                            Form3.Controls("SSCommand1").Text = " S.."
                                            ' The ranges here (1 to 3 for critical circuits, 10
                                            ' for audio) repeat the guidance given for Delta QIc
                                            ' under Text1, so the two texts should be changed
                                            ' together. The lower bound S = 1 follows from Rb2 = S
                                            ' x Res with Rb2 not below Res.
                                            f.Text = "Neste quadro você pode inserir um valor  de estabilidade (S). Este valor é um número, sem unidade, que representa quantidade da corrente continua de polarização e que quantidade da corrente da sinal alterna se derivara a massa. Que valor temos de colocar?, utilizaremos o mesmo critério que aplicamos para inserir o valor da variação da corrente de Coletor respeito da temperatura ambiente (delta QIc); é dizer para circuitos críticos (eletro medicina) colocaremos um valor de 1 a 3, para áudio o valor predeterminado de 10 é suficiente. Como toda hipótese de desenho ela se encontra acatada por os seguintes critérios: o valor do resistor de Base a massa (Rb2) não pode ser menor ao valor do resistor de Emissor (Res), por isso 'S' não pode ser menor a 1 e para o caso particular de amplificadores realimentados por corrente, valores superiores a 10 (Rb2 muito grande respeito de Res) a estabilidade  torna se incerta para todo o espectro de frequências da sinal da entrada. "
                                        Else
                                            ' Text11 is the voltage gain Vg. Both variants define
                                            ' Vg = Eopp / Ein and then bound it by the ratio of
                                            ' the AC load to the emitter path. They differ only in
                                            ' that divisor and in the warning level.
                                            If Text11.Tag = 1 Then
                                                ' Text21.Visible selects the Spanish text, whose
                                                ' gain formula divides by r'e. Otherwise the
                                                ' Portuguese text divides by Res. The same switch
                                                ' decides the texts for Text15 and Text17, so edits
                                                ' to one variant usually belong in the others.
                                                If Text21.Visible Then
                                                    ' The caption "...Vg" puts the dots before the name,
                                                    ' while the other variant uses " Vg..". The caption
                                                    ' therefore shows which gain text is in Text22.
                                                    Form3.Controls("SSCommand1").Text = "...Vg"
                                                    ' Worked number: Vg = RLac / r'e with RLac = 2.5
                                                    ' kOhm and r'e = 25 ohms gives 100, the value this
                                                    ' text warns about. The Portuguese variant with Res
                                                    ' = 250 ohms gives 10, its own warning level.
                                                    f.Text = " En este cuadro UD, puede asignar un valor  de ganancia en tensión(Vg). Este valór es un número, sin unidad, que representa la relación entre la tensión de señal de salida  (Eopp), necesaria para alimentar a la proxima etapa ó suministrar a la carga, y la tensión que entrega el generador, (por ejemplo un microfono):  " & Chr(10) & _
                                    "     Vg = Eopp/Ein. " & Chr(10) & _
                                    "Podemos colocar cualquier valor?, seguramente que no pues este valor, Vg, està también condicionado por la relación entre la carga a la corriente alterna y el valor del resistor de Emisor: " & Chr(10) & _
                                    "     Vg = RLac / r'e " & Chr(10) & _
                                    " Con valores que superen el 100 tendremos muchos inconvenientes en el diseño. Trate de resolver los problemas que le propone el ' Editor de Informes' para entender mejor esta circunstancia. De necesitar un amplificador con ganancias superiores deberá recurrir a dos etapas en cascáda ó al diseño de un amplificador 'Parcialmente Desacoplado'."
                                                Else
                                                    ' Worked number for this variant's Vg = RLac / Res:
                                                    ' RLac = 5 kOhm and Res = 1 kOhm give 5, inside the
                                                    ' limit of 10 the text sets. RLac = 20 kOhm with the
                                                    ' same Res gives 20, which is above it.
                                                    Form3.Controls("SSCommand1").Text = " Vg.."
                                                    ' From here on, the long texts are split over
                                                    ' several source lines with " _" line continuation.
                                                    ' Every indented piece belongs to the same f.Text
                                                    ' assignment, so each piece except the last must end
                                                    ' with "& _" for the statement to compile.
                                                    f.Text = "  Neste quadro você, pode inserir um valor da ganância em tensão(Vg). Este valor é um número, sem unidade, que representa a relação entre a tensão de sinal de saída  (Eopp), necessária para alimentar a uma próxima etapa ou subministrar á carga, e a tensão que entrega o gerador, (por exemplo um microfone):  " & Chr(10) & _
                                    "     Vg = Eopp/Ein. " & Chr(10) & _
                                    "Podemos colocar um valor qualquer?, seguramente que não pois este valor, Vg, esta também condicionado por a relação entre a carga á corrente alterna e o valor do resistor de Emissor: " & Chr(10) & _
                                    "     Vg = RLac / Res " & Chr(10) & _
                                    " Com valores que superam o 10 tenderemos muitos inconvenientes no desenho. De necessitar um amplificador com ganâncias superiores deverá recorrer a dos etapas acasaladas ou ao desenho de um amplificador 'Parcialmente Desacoplado'."
                                                End If
                                            Else
                                                ' Text17 is the collector resistor RL. Both variants
                                                ' give the same formula and the same negative-RL
                                                ' example. They differ in defining RLac as Vg x r'e
                                                ' or as Vg x Res, and in the explanation that
                                                ' follows that line.
                                                If Text17.Tag = 1 Then
                                                    If Text21.Visible Then
                                                        ' Both RL variants use the caption "RL..". Unlike
                                                        ' the Res and Vg fields, the button does not show
                                                        ' which text was chosen, and only the text body and
                                                        ' its last line tell them apart.
                                                        Form3.Controls("SSCommand1").Text = "RL.."
                                                        ' RL = (RLw x RLac) / (RLw - RLac) is positive only
                                                        ' while RLac is smaller than RLw. For example, RLw =
                                                        ' 10 K and RLac = 5 K give 50 / 5 = 10 K. At RLac =
                                                        ' RLw the divisor is zero, and above it RL turns
                                                        ' negative, which is the case the text illustrates.
                                                        f.Text = " En este cuadro UD, puede asignar un valor de resistor de Colector (RL). Esta resistencia (en Kohms), juntamente con la resistencia de carga (RLw), es en donde se desarrollarâ la potencia suministrada por el transistor, es decir el voltaje pico a pico (Eopp) y la corriente de la señal." & Chr(10) & _
                                                    " El cálculo de este resistor resulta de la formula:  " & Chr(10) & _
                                                    " RL = (RLw x RLac) / (Rlw - RLac) " & Chr(10) & _
                                                    " RLw = es un valor fijo de carga " & Chr(10) & _
                                                    " RLac = Vg x r'e " & Chr(10) & _
                                                    " r'e (resistor de juntura Base Emisor) está determinado por la corriente QIc de Colector " & Chr(10) & _
                                                    " Vg es la ganancia deseada, es decir cuanto más grande es Vg, más grande es RLac; entonces si observamos la formula de RL, veremos que RLac puede ser mas grande que RLw y entonces el resultado seria una RL negativa:  " & Chr(10) & _
                                                    " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & Chr(10) & _
                                                    " RL = (20 x 10) / (20 -10) " & Chr(10) & _
                                                    " RL = (200 / -10) = -20 K" & Chr(10) & _
                                                    "..emtonces?? "
                                                    Else
                                                        Form3.Controls("SSCommand1").Text = "RL.."
                                                        ' Here RLac = Vg x Res instead of Vg x r'e. Vg = 5
                                                        ' and Res = 1 K give RLac = 5 K, and with RLw = 10 K
                                                        ' the formula gives RL = 10 K.
                                                        f.Text = "  Neste quadro você, pode inserir um valor  do resistor de Coletor (RL). Esta resistência (em Kohms), juntamente com a resistência de carga (RLw), é em donde se desarrolhara a potencia subministrada por o transistor, é dizer o volts pico a pico (Eopp) e a corrente da sinal." & Chr(10) & _
                                                    " El cálculo de este resistor resulta da formula:  " & Chr(10) & _
                                                    " RL = (RLw x RLac) / (Rlw - RLac) " & Chr(10) & _
                                                    " RLw = é um valor fixo de carga " & Chr(10) & _
                                                    " RLac = Vg x Res " & Chr(10) & _
                                                    " Res (resistor de emissor) está determinado por a estabilidade a certa temperatura " & Chr(10) & _
                                                    " Vg é a ganância desejada, é dizer quanto mais grande é Vg, mais grande é RLac; então sim observamos a formula de RL, veremos que RLac pode ser mais grande que RLw e então o resultado seria uma RL negativa:  " & Chr(10) & _
                                                    " Ejemplo: RLw = 10 K y RLac = 20 K entonces:" & Chr(10) & _
                                                    " RL = (20 x 10) / (20 -10) " & Chr(10) & _
                                                    " RL = (200 / -10) = -20 K" & Chr(10) & _
                                                    "..então?? "
                                                    End If
                                                Else
                                                    ' Text12 is the low cutoff frequency fo. Its text
                                                    ' uses fo for both the input capacitor, named Ccin
                                                    ' there, and Cout, so one value sets the lowest
                                                    ' working frequency at both the input and the
                                                    ' output.
                                                    If Text12.Tag = 1 Then
                                                        Form3.Controls("SSCommand1").Text = " fo..."
                                                        ' Worked number: Cout = 1 / (2 x pi x fo x 0.1 x
                                                        ' RLw) with fo = 20 Hz and RLw = 10 kOhm gives 1 /
                                                        ' 125664, about 7.96 uF. Halving fo doubles Cout,
                                                        ' which is why the text warns against a very small
                                                        ' fo.
                                                        f.Text = "Neste quadro você, pode inserir um valor  de frequência na qual a sinal do gerador diminui um 10 % respeito da sinal que desarrolha em a impedância de entrada (Zin)." & Chr(10) & _
                                                    " Esta frequência é a menor requerida (para um pré-amplificador de áudio é geralmente 20 hertz) para poder calcular o capacitor  (e para isolar a corrente continua de base) entre o gerador  dela sinal e a entrada a  paralelo  Rb1 e Rb2 do transistor, de nome no circuito 'Ccin'." & Chr(10) & _
                                                    " A mesma frequência (fo) se utiliza para calcular o capacitor de saída 'Cout' acorde a  formula: " & Chr(10) & _
                                                    "  Cout = 1 / (2 x ¶ x fo x 0.1 x Rlw )" & Chr(10) & _
                                                    " Assim os valores de capacitores Cin y Cout fixa a frequência menor na  qual trabalhará o circuito." & Chr(10) & _
                                                    " Desde o ponto de vista prático o valor de 'fo' não pode ser muito pequeno pois se fazem muito grande excessivamente estes capacitores"
                                                    Else
                                                        ' Text13 is the peak-to-peak output Eopp. Its text
                                                        ' lets the user press Esc and enter Ein in the next
                                                        ' box instead. clu handles no key itself and only
                                                        ' shows this text.
                                                        If Text13.Tag = 1 Then
                                                            Form3.Controls("SSCommand1").Text = " Eopp..."
                                                            ' Worked number for Eq(min) = Eopp + 1 Volt: an
                                                            ' output of Eopp = 4 V peak to peak needs at least 5
                                                            ' V between Collector and Emitter.
                                                            f.Text = " Neste quadro você, pode inserir um valor  de tensão  alterna  que deverá manejar a carga (RLw) na saída do amplificador. Suponhamos que você não tem este valor, então simplesmente pulsa escape (Esc) e ensira o valor de tensão  eficaz (Ein) no quadro seguinte " & Chr(10) & _
                                                            " Revisamos os componentes da fórmula de ganância..?" & Chr(10) & _
                                                            " Vg = Eopp / Einpp" & Chr(10) & _
                                                            " Vg :      Relação de ganância " & Chr(10) & _
                                                            " Eopp:   Tensão de saída em valor pico-pico" & Chr(10) & _
                                                            " Einpp:   Tensão de entrada em valor pico-pico " & Chr(10) & _
                                                            "  Porque utilizamos valores pico-pico em lugar de utilizar valor eficaz na saída? " & Chr(10) & _
                                                            "  Porque com este dado calculamos a tensão continua Coletor - Emissor " & Chr(10) & _
                                                            "    Eq(min) = Eopp + 1 Volt " & Chr(10) & _
                                                            "  Eq(min) é a mínima tensão continua necessária para 'sustiver' á onda de alterna em todo seu período, (amplificador Clase A), e  sumamos 1 Volt para que o transistor não fique sem tensão em nenhum momento"
                                                        Else
                                                            ' Text16 is the supply Es. Its formula adds the drop
                                                            ' on the emitter resistor, the Collector - Emitter
                                                            ' voltage and the drop on RL. Those three quantities
                                                            ' are explained in the ERes, Eq(min) and RL texts
                                                            ' above, so changes to one may touch the others.
                                                            If Text16.Tag = 1 Then
                                                                Form3.Controls("SSCommand1").Text = "Es..."
                                                                ' Worked number: Es(min) = ERes + EQ + ERL with ERes
                                                                ' = 1 V, EQ = 5 V and ERL = 4 V gives 10 V. The
                                                                ' first sentence asks for 1 V above that, so 11 V.
                                                                f.Text = " Neste quadro você insere o valor da tensão  continua  que ter em sua fonte de alimentação." & Chr(10) & _
                                                                " Esta deve ficar superior em 1 volt respeito da que  pode pedir o programa." & Chr(10) & _
                                                                " Lembre que ao inserir um valor muito elevado, toda a tensão em excesso se distribuirá no Coletor - Emissor." & Chr(10) & _
                                                                " Formula de calculo: " & Chr(10) & _
                                                                " Es(min) = ERes + EQ + ERL" & Chr(10) & _
                                                                " Es(min) = Tensão mínima de fonte" & Chr(10) & _
                                                                " ERes = Tensão de estabilidade do resistor de Emissor" & Chr(10) & _
                                                                " Eq = Tensão Coletor - Emissor" & Chr(10) & _
                                                                " ERL = Tensão no resistor RL"
                                                            Else
                                                                ' Text21 is tested after Text16, so when both have a
                                                                ' Tag of 1 only the Es help is shown. Like the
                                                                ' Text21-visible variants, this text is in Spanish.
                                                                If Text21.Tag = 1 Then
                                                                    ' The leading minus in the caption "-Es..." matches
                                                                    ' the negative supply the text asks for. It also
                                                                    ' tells this help apart from the "Es..." caption
                                                                    ' used for Text16.
                                                                    Form3.Controls("SSCommand1").Text = "-Es..."
                                                                    ' This text is for Text21, the same field whose
                                                                    ' visibility switches the Spanish variants above,
                                                                    ' and it asks for a supply negative with respect to
                                                                    ' ground.
                                                                    f.Text = " En este cuadro UD, asigna el valor de tensión  continua  que tiene disponible en su fuente de alimentación." & Chr(10) & _
                                                                    " Esta debe ser negativa respecto de masa" & Chr(10) & _
                                                                    " Recuerde que puede asignar un valor elevado, superior a la ERes de estabilidad." & Chr(10) & _
                                                                    " Formula de câlculo: " & Chr(10) & _
                                                                    " -Es(min) = ERes + disponibilidad de tensión" & Chr(10) & _
                                                                    " -Es(min) = Tensión mínima de fuente" & Chr(10) & _
                                                                    " ERes = Tensión de estabilidad del resistor de Emisor"
                                                                Else
                                                                    ' Text2 is Beta. Its text explains why a preset
                                                                    ' replaces Rb1 during adjustment. The SSCommand3
                                                                    ' checklist and the Rb1 help under Text19 make the
                                                                    ' same point, so edits should keep all three
                                                                    ' consistent.
                                                                    If Text2.Tag = 1 Then
                                                                        Form3.Controls("SSCommand1").Text = "Beta..."
                                                                        f.Text = " Neste quadro você insere o valor de Beta (á corrente continua e á  alterna), que corresponde ao transistor utilizado e o dado extrai se do Manual de Transistores." & Chr(10) & _
                                                                    "  El valor por você  medido (em um medidor de hFE) ou pegado do manual que escrevera neste quadro de texto, é um valor relativo e aproximado, pois a relação entre a corrente de Coletor e a corrente de Base (Beta), por em quanto fica em funcionamento o circuito, depende da corrente de reposo que ajustemos no equipo (QIc)e da temperatura de trabalho do circuito" & Chr(10) & _
                                                                    "Isso afeta a nossa  predição no calculo para corrente continua (Rb1) e também para o calculo da impedância da entrada (Zin). " & Chr(10) & _
                                                                    " Por isso ao momento do ajuste usamos um 'Preset' substituindo a Rb1, (ajuste em continua) e a 'Zin' é absolutamente por aproximação"
                                                                    Else
                                                                        ' Text5 holds Ec(max). Its text says this box takes
                                                                        ' focus only when the Collector - Emitter voltage
                                                                        ' exceeds the value entered. clu moves no focus and
                                                                        ' only fills Text22.
                                                                        If Text5.Tag = 1 Then
                                                                            Form3.Controls("SSCommand1").Text = "Ec(max)"
                                                                            f.Text = " Neste quadro você insere o valor da tensão  continua máxima que suporta o transistor entre Coletor - Emissor, tomado dos parâmetros do transistor que provém o Manual de Transistores." & Chr(10) & _
                                                                    " Este quadro toma o foco solo quando a tensão Coletor - Emissor excede ovalor colocado em este quadro. " & Chr(10) & _
                                                                    "Para este caso deverá cambiar otipo de transistor."
                                                                        Else
                                                                            ' Text6 holds Ic(max). Worked in reverse: a design
                                                                            ' that needs QIc = 10 mA keeps within the 40 % rule
                                                                            ' only if Ic(max) is at least 10 / 0.4 = 25 mA.
                                                                            If Text6.Tag = 1 Then
                                                                                Form3.Controls("SSCommand1").Text = "Ic(max)"
                                                                                ' The 40 % limit is also quoted in the RLw text
                                                                                ' under Text9, so the two figures should match.
                                                                                ' Example: Ic(max) = 100 mA allows at most 40 mA of
                                                                                ' collector current.
                                                                                f.Text = " Neste quadro você insere o valor da corrente máxima que suposta o transistor entre Coletor - Emissor, tomado de os parâmetros do transistor que provêm o Manual de Transistores." & Chr(10) & _
                                                                   "  Quando a corrente Coleto - Emissor excede o 40 % do valor colocado em este quadro então deverá cambiar o tipo de transistor. " & Chr(10) & _
                                                                   " Considera o autor que valores superiores ao 40 % da máxima corrente suportada por o transistor faz um desenho não escabele, pois entra a jogaBase (Ico), estabilidade (S) e beta (B) que não se pode predizer."
                                                                            Else
                                                                                ' Text7 holds the junction voltage for silicon or
                                                                                ' germanium. Its text is a single sentence with no
                                                                                ' Chr(10), the shortest in the chain.
                                                                                If Text7.Tag = 1 Then
                                                                                    Form3.Controls("SSCommand1").Text = "Si/Ge"
                                                                                    f.Text = " Neste quadro você insere o valor da tensão que corresponde ao tipo de juntura do transistor, Silício ó Germânio"
                                                                                Else
                                                                                    ' Text18 is Rb2. The text says a smaller Rb2 drains
                                                                                    ' more current to ground, which raises stability but
                                                                                    ' lowers the input impedance. That links it to the S
                                                                                    ' help under Text10 and to the input-impedance
                                                                                    ' remark in the QIc help under Text8.
                                                                                    If Text18.Tag = 1 Then
                                                                                        Form3.Controls("SSCommand1").Text = "Rb2"
                                                                                        ' Worked number: Rb2 = S x Res with S = 10 and Res =
                                                                                        ' 1 kOhm gives Rb2 = 10 kOhm, matching the "10 times
                                                                                        ' Res" stated at the start of the text.
                                                                                        f.Text = "Neste quadro você insere o valor da resistência que atua como drenagem da corrente de polarização, juntamente com Rb1. Para este tipo de configuração e pretendendo tiver uma estabilidade de 10, Rb2 é 10 vezes o valor do resistor de Emissor (Res). O valor de estabilidade que em estas práticas nomeamos{S); se estima então o valor, acorde ao tipo de desenhos que estamos buscando e logo calculamos Rb2 com a seguinte formula: " & Chr(10) & _
                                                                " Rb2 = S x Res" & Chr(10) & _
                                                                "S = fator de estabilidade" & Chr(10) & _
                                                                "Res = resistor de emissor" & Chr(10) & _
                                                                " Quanto mais pequeno é o valor de Rb2, mais grande é a estabilidade 'S',porque em continua ó alterna 'drena' muita corrente a massa, obtivemos assim um circuito com estabilidade pero com muito consumo de potencia do gerador de sinal que excita ao pré-amplificador, (baixa impedância de entrada)" & Chr(10) & _
                                                                " É aqui donde entra em jogo o critério do desenhado"
                                                                                    Else
                                                                                        ' Text19 (Rb1) is the last test in the chain and has
                                                                                        ' no Else. A Tag of 1 on a field not listed here, or
                                                                                        ' on no field at all, leaves Text22 and SSCommand1's
                                                                                        ' caption as an earlier call set them.
                                                                                        If Text19.Tag = 1 Then
                                                                                            Form3.Controls("SSCommand1").Text = "Rb1"
                                                                                            ' Worked number for the text's reason to use a
                                                                                            ' preset: collector current is Beta times base
                                                                                            ' current. If the manual gives a Beta of 200 but the
                                                                                            ' working circuit shows 150, a fixed Rb1 computed
                                                                                            ' for 1 mA yields only 0.75 mA, and the preset is
                                                                                            ' turned until QIc reaches the planned value.
                                                                                            f.Text = "Neste quadro você insere o valor da resistência que atua como drenagem da corrente de bias, juntamente com Rb2. Para este tipo de configuração é melhor o uso de um 'Preset' ou resistor ajustável, para poder fixar a corrente de reposo do transistor (Qic) acorde a os parâmetros do circuito. " & Chr(10) & _
                                                                       " ¿Por que no colocamos um resistor fixo tal qual nos oferecem as formulas de cálculo?; a resposta é muito simples, em os cálculos fixamos um valor de beta (B) extraído do manual de Transistores, este valor é valido solo baixo certas condições de temperatura e corrente de coletor - emissor, pero estas condições mudan acorde a os parâmetros de o circuito, fazendo que o beta (hFE) seja não antecipado. Se faz difícil saber exatamente e antecipadamente quanta corrente devemos aplicar na base do transistor para obtiver a corrente de coletor (QIc) pedida"
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Clearing f drops only this local reference. The Text22 control and the text just
            ' written stay on Form3.
            f = Nothing
            ' Text23 is hidden on every non-English call, whichever field matched, including when
            ' none did.
            Form3.Controls("Text23").Visible = False
        End If
    End Sub
End Class
