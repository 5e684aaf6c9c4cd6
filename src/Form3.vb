' Form3 is a help window that shows pages of explanatory text about designing a single-transistor
' amplifier stage in the text box Text22. When it loads, its size depends on which of two panels
' is visible on Form2. When it closes, it returns focus to a Form2 text box whose Tag is 1. The
' caption of SSCommand1 is the only state kept between clicks: each click matches the exact
' caption, writes a page of text and usually sets the next caption, so the caption present before
' the first click picks the topic. For side topics, SSCommand1 is hidden and SSCommand2 is shown;
' SSCommand2's caption then decides whether to go back to SSCommand1 or close the form.
Option Explicit On
Friend Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sizes the window to suit the Form2 panel the user came from. If Picture7 is shown and
    ''' Picture2 is hidden, the window becomes wide (1000 by 663) and Form2's Text19 is disabled
    ''' while help is open. In the reverse case it becomes a narrow 350 by 563 column. If both
    ''' panels are visible or both are hidden, neither branch runs and the designer size stays.
    ''' </summary>
    Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        If Form2.Picture7.Visible = True And Form2.Picture2.Visible = False Then
            Me.Height = 663
            Me.Width = 1000
            Form2.Text19.Enabled = False
        ElseIf Form2.Picture7.Visible = False And Form2.Picture2.Visible = True Then
            Me.Height = 563
            Me.Width = 350
        End If
    End Sub

    ''' <summary>
    ''' Tag works as a flag that tells which Form2 field asked for help. CDbl turns a Nothing Tag
    ''' into 0, so that case skips the first branch, but a non-numeric string in Tag would make the
    ''' conversion throw. Text1's flag is reset to 0 after focus returns, so a later close does not
    ''' jump back to Text1 unless the flag is set again. Text3's Tag is compared through a
    ''' late-bound Object comparison and is left as it is.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If CDbl(Form2.Text1.Tag) = 1 Then
            Form2.Text1.Focus()
            Form2.Text1.Tag = 0
        ElseIf Form2.Text3.Tag = 1 Then
            Form2.Text3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A chain of exact string matches on the button's own caption, with leading spaces and the
    ''' number of dots counting. For example, " QIc..." and "   QIc..." differ only in spaces and
    ''' reach different branches. A branch that sets a caption matched by no test, such as "
    ''' Sair..." or "Sair", makes the next click fall through to the final Else, which resets the
    ''' buttons and closes the form.
    ''' </summary>
    Private Sub SSCommand1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand1.Click
        ' Single-page topic. The new caption " Sair..." has a leading space and three dots, so no
        ' test matches it, and the next click reaches the Else branch and closes the form.
        If SSCommand1.Text = " Delta QIc..." Then
            Text22.Text = " Sim sendo designadores do circuito fazemos a pergunta: ¿em qual porcentagem permitiremos que varie a corrente de trabalho (corrente de reposo QIc) do transistor na máxima temperatura ambiente?.., então teremos a resposta a o significado do termo ´Delta QIc´ É o critério que adotaremos para saber que valor (em %) deve variar essa corrente, é bastante conservador pois em circuitos realimentados por corrente, (...uma resistência  no Emissor do transistor para estabilizar a polarização do mesmo), com variações de temperatura de mas de 200%, no afeta ao funcionamento do circuito. ¿E quanta variação optaremos nos?, no mais do 10% para circuitos de áudio e um mínimo de 1% para desenhos críticos como os usados em electromedicina ou usos militares "
            SSCommand1.Text = " Sair..."
        ElseIf SSCommand1.Text = "Continua folha 2" Then
            Text22.Text = "Folha 2" & vbLf & "  T°(amb) -> é a temperatura aonde trabalha o circuito" & vbLf & "  20°  ->  é a temperatura na qual foram medidos os parâmetros do  transistor, acorde Manual de Transistores." & vbLf & "   0,0025V ->  é a variação da polarização direta por cada grau da temperatura que aumenta a capsula do transistor" & vbLf & "   delta Qic -> é a variação que admitiremos da corrente de reposo a está variação de temperatura. Esta variação é em porcentagem, então multiplicamos por cem toda a equação. delta Qic é um numero entre 1 y 10" & vbLf & vbLf & "3)  Insira um valor de corrente de reposo (QIc) em primeira instancia, igual á que brinda o Manual, na qual se cumprem as especificações de parâmetros do transistor. Asim poderemos calcular o valor da resistência de emissor (Res):" & vbLf & "                       Eres" & vbLf & "          Res = ---------" & vbLf & "                       Qic"
            SSCommand1.Text = "Continua folha 3"
        ElseIf SSCommand1.Text = "Continua folha 3" Then
            ' The page shows a worked example: (50 - 20) x 0.0025 V / 10 x 100 gives ERes = 0.75
            ' V, and 0.75 V / 0.001 A gives Res = 750 ohms.
            Text22.Text = " folha 3  Exemplo:" & vbLf & "  Sim  os parâmetros do transistor BC548 (20°, Icmax, Ecmax, B, etc..), foram medidos a uma corrente de 1 mA e  queremos que a corrente no varie mas de um 10 % a una temperatura ambiente de 50° :" & vbLf & "                   (50° - 20°) x 0.0025V" & vbLf & "  ERes = ---------------------------------- x 100 = 0,75 Volts" & vbLf & "                              10" & vbLf & "  Res = 0.75V / 0.001 A = 750 ohms" & vbLf & " " & vbLf & " 4) La tensão alterna (Eopp) se desarrolhará em o circuito na saída sobre uma carga que denominaremos: RLac:" & vbLf & "    RLac = RL // RLw" & vbLf & " RL = resistor de alimentação de C.C. para o Coletor" & vbLf & " RLw = carga aonde atuará o circuito (Ej: Falante, lâmpada...)" & vbLf & "A ganância do circuito (Vg) dependerá de la relação: " & vbLf & " Vg = RLac / Res:" & vbLf & "Maior  Res, mais realimentação para a sinal alterna e  diminuirá a ganância..."
            SSCommand1.Text = "Continua folha 4"
        ElseIf SSCommand1.Text = "Continua folha 4" Then
            Text22.Text = "folha 4" & vbLf & " A ganância, (Vg) é assinada em os parâmetros do circuito, podemos calcular RLac:" & vbLf & " " & vbLf & "        5)               RLac = Vg x Res" & vbLf & vbLf & "    E que é RLac..?; é a resistência á sinal alternada  que fica na saída do transistor." & vbLf & "Este dato é útil para calcular o valor da RL, é dizer a resistência que deve ir conectada no coletor do transistor,  ver na folha 5"
            ' Image2 goes with page 4 only. The next click, in the "Continua folha 5" branch,
            ' hides it again before page 5 is shown.
            Image2.Visible = True
            SSCommand1.Text = "Continua folha 5"
        ElseIf SSCommand1.Text = "Continua folha 5" Then
            Image2.Visible = False
            ' Here the caption is set before the text, unlike the neighbouring branches. Both are
            ' plain property writes in the same handler, so the order makes no visible difference.
            SSCommand1.Text = "Continua folha 6"
            Text22.Text = "folha 5" & vbLf & "6) Para obtiver a formula da RL partimos do seguinte razoamento matemático:" & vbLf & vbLf & "   RLac = (Rl x RLw) / (Rl + RLw)" & vbLf & "(Equação de resistências em paralelo)" & vbLf & "Então:" & vbLf & vbLf & " RLac x (RL + RLw) = RL x RLw" & vbLf & " RLac x RL + RLac x RLw = RL x RLw" & vbLf & " (RLac x RL) - (RL x RLw) = - RLac x RLwv" & vbLf & "RL x (RLac - RLw) = - RLac x RLw" & vbLf & vbLf & "            (-RLac x RLw) x (-1)          Rlac x RLw" & vbLf & "RL = --------------------------------- = ----------------------" & vbLf & "              ( RLac - RLw) x (-1)          -Rlac + RLw" & vbLf & " " & vbLf & " então resolvendo obtivemos  a formula:" & vbLf & " " & vbLf & "            RLw * RLac" & vbLf & "RL = --------------------" & vbLf & "              Rlw -Rlac"

        ElseIf SSCommand1.Text = "Continua folha 6" Then
            ' Page 6 explains what a negative RL means and how the supply voltage is built up as
            ' Es = Erl + Eq + Eres.
            Text22.Text = "folha 6" & vbLf & " No caso de obtiver uma RL negativa, indica-nos que a corrente designada Qic, no é suficiente para desarrolhar a potencia desejada na carga. De suceder isso agregaremos mais Qic, de  passos de 1 mA, hasta obtiver una RL positiva " & vbLf & vbLf & "  7) Realizando por lei de Ohm:" & vbLf & "           ERL = Qic x RL" & vbLf & vbLf & " Esta tensão no pode ser menor a  metade de Eopp:" & vbLf & "         ERL > 1/2 Eopp" & vbLf & " " & vbLf & " 8) Assinamos uma tensão mínima a EQ :" & vbLf & "                     Eq = Eopp + 1" & vbLf & " " & vbLf & "  9) Obtivemos a tensão de fonte de alimentação necessária:" & vbLf & "          Es = Erl + Eq + Eres" & vbLf & " " & vbLf & "El passo seguinte é calcular o resistor de Base Rb2, Clica no Botou para outra folha 7."
            SSCommand1.Text = "Continua folha 7"

        ElseIf SSCommand1.Text = "Continua folha 7" Then

            ' Page 7 covers the stability index S = Rb2 / Res and the formulas for Rb2 and Rint.
            SSCommand1.Text = "Continua folha 8"
            Text22.Text = "  folha 7" & vbLf & "  10) O resistor  Rb2 deriva uma parte da sinal de entrada a massa,(terra), proporcionando um fator de estabilidade em o circuito dado por a formula:" & vbLf & "                     Rb2" & vbLf & "          S = ----------" & vbLf & "                      Res" & vbLf & "       'S' e um índice de estabilidade." & vbLf & "  Si 'S' vale 1, Rb2 e Res som iguales, então se deriva tanta sinal a massa enquanto se realimenta em Res." & vbLf & " Sim necessitamos muita estabilidade no circuito podemos inserir um valor 'S' de 3 a 5 " & vbLf & " Podemos inserir um valor típico para 'S'  de 10" & vbLf & vbLf & " 11)  Calculamos Rb2:" & vbLf & "                Rb2 = S x Res " & vbLf & " " & vbLf & " 12)  Calculamos a resistência equivalente que se  mostra ao gerador de sinales, Rint :" & vbLf & "                    Rint = Rb2 // ( B x Res )" & vbLf & "  (Beta é tomado do valor típico brindado por o manual)"


        ElseIf SSCommand1.Text = "Continua folha 8" Then
            ' Page 8 gives the formulas for Rb1 and Zin.
            SSCommand1.Text = "Continua folha 9"

            Text22.Text = "  folha 8" & vbLf & "13)  Tenha em conta as seguintes formulas :" & vbLf & "                     ERb2 = Eres + Vj" & vbLf & "  Vj é a tensão de polarização necessária : Silicio = 0.6 V" & vbLf & "                      ERb1 = Es - ERb2" & vbLf & " Pode calcular Rb1: " & vbLf & "                           ERb1 x Rint" & vbLf & "        Rb1 = ---------------------" & vbLf & "                            Eres Vj" & vbLf & "   14)  Calculo de impedâncias :" & vbLf & "Para este tipo de circuito, a impedância da entrada é dada predominantemente por  formula:" & vbLf & "             Zin = Rb1 // Rb2 // (B x Res)" & vbLf & "  Por que é importante conhecer o dado..?" & vbLf & "  É o jeito do desenho, ( permite—nos  calcular o capacitor da entrada e o de saída), podemos estimar qual será o requerimento de potencia necessária para excitar ao amplificador por parte do gerador em na entrada"

        ElseIf SSCommand1.Text = "Continua folha 9" Then
            ' Page 9 gives the drive power, output power and power gain.
            SSCommand1.Text = "Continua folha 10"
            Text22.Text = "  folha 9" & vbLf & " Potencia para excitar ao circuito desde o gerador:" & vbLf & "                      E^2        " & vbLf & "         Po = -----------   " & vbLf & "                    R(Zin)" & vbLf & "       E= Tensão da entrada alterna, (Ein eficaz)" & vbLf & "       Po= Potencia da entrada ou de excitação" & vbLf & "       R(Zin) = Impedância da entrada " & vbLf & "   Sim calculamos a potencia de saída com a seguinte fórmula:" & vbLf & "                 Vs^2 " & vbLf & "      Ps = ------------              " & vbLf & "                  Rlw" & vbLf & "   Vs= Voltagem em saída da sinal, (valor eficaz)" & vbLf & "    Ps= Potencia entregada por o circuito (eficaz)" & vbLf & "    RLw = Carga em  alterna, ej. entrada de outro amplificador " & vbLf & vbLf & " Agora podemos calcular ganância de potencia:" & vbLf & "                    Ps" & vbLf & "         Pg = -------" & vbLf & "                    Po"

        ElseIf SSCommand1.Text = "Continua folha 10" Then
            ' "Sair" is not matched by any test, so after page 10 the next click ends up in the
            ' Else branch and closes the window.
            SSCommand1.Text = "Sair"
            Text22.Text = "    folha 10" & vbLf & " No calculo de capacitores da entrada e saída, consideraremos que eles representarem uma reatância, (resistência), a certa frequência que designamos como frequência de corte, fo, e é a onde a tensão que entrega o gerador diminui un 10 % na entrada do circuito, e igual critério na saída. então esta resistência (reatância) estimamos em uma décima parte da impedância da entrada, (ou saída):" & vbLf & "             Xcin = 0.1 Zin" & vbLf & "             Xcoo = 0.1 RLw" & vbLf & "   Então: " & vbLf & "     15)  Cálculo de capacitor de entrada e saída:" & vbLf & vbLf & "                                 1" & vbLf & "       Cin = ----------------------------------" & vbLf & "                      6.28 x fo x 0.1 x Zin" & vbLf & vbLf & "                                 1" & vbLf & "       Coo = ---------------------------------" & vbLf & "                  6.28 x fo x 0.1 x Rlw"

        ElseIf SSCommand1.Text = " Temperatura" Then
            ' A temperature topic that ends with the caption " Sair da Temperatura..". That
            ' caption matches nothing, so the next click closes the form.
            Text22.Text = " Ao trabalhar o circuito em ambientes com temperaturas  elevadas, resulta neste desenho que devemos colocar um elevado valor de resistor de emissor (Res), isso provocara uma enorme dificulta para obtiver uma ganância (Vg) desejada," & vbLf & "           Vg = RLac / Res   " & vbLf & "sendo em alguns casos não puder  realizar este desenho. Faz o teste de realizar um circuito com estes valores: Vg = 15; RLw = 2K; Temperatura = 180 Graus Centigrados. Para fazer este desenho  deverá ter  uma fonte de alimentação de 420 volts (valor de tensão  sem praticidade e deverá circular 35 mA por o Coletor Emissor (com este valor de corrente o Beta do transistor é muito  instável ...)"
            SSCommand1.Text = " Mais sobre temperatura"
            SSCommand1.Text = " Sair da Temperatura.."
        ElseIf SSCommand1.Text = " Delta Vbe..." Then
            ' The caption is not changed here, so each further click shows the same text again and
            ' the form stays open.
            Text22.Text = " Quando trabalha o transistor em correntes de Coletor  Emissor inferior a 1 miliAmper, a variação da polarização Base  Emissor, (delta Vbe) é de 3 miliVolt por cada grau centigrado que aumenta a temperatura da cápsula. Entre 1 mA y 10 mA a variação é de 2.5 mV x °C e a partir dos 10 mA esta polarização muda a 2 miliVolts x °C"
        ElseIf SSCommand1.Text = " QIc..." Then
            ' "Sair.." matches the branch near the end that only closes the form, so the next
            ' click closes the window.
            Text22.Text = " Os parâmetros que influem para ter que inserir mais corrente (QIc) ao transistor som: excessiva carga (pequeno valor de RLw); elevada ganância,  é dizer alto valor da relação tensão da saída respeito da entrada," & vbLf & "          Vg = Eopp / Ein  " & vbLf & " Ademais tomemos o critério que não é conveniente superar o 40% do valor máximo da corrente que suporta o transistor (Icmax) valor este tomado do manual de Transistores"
            SSCommand1.Text = "Sair.."
        ElseIf SSCommand1.Text = "   QIc..." Then
            ' For these captions the click does nothing: the text and caption stay as they are and
            ' the form stays open.
            Return
        ElseIf SSCommand1.Text = " Resistor Emisor" Then
            Return
        ElseIf SSCommand1.Text = " Res.." Then
            ' After the Res explanation, the caption "Sair.." makes the next click close the form.
            Text22.Text = "Neste resistor se desarrolha a mesma tensão de sinal alterna que na entrada, (em amplitude e fase). Esta tensão opõe-se á que se desarrolha no paralelo RLac, (resistência de carga a  sinal alterna composta por o resistor de Coletor RL e o resistor de carga RLw, RL//RLW), desta maneira se faz a  formula de ganância de sinal:" & vbLf & "         Vg = RLac / Res." & vbLf & "Sim o valor de Res fosse igual a RLac a ganância seria de valor unitário. Na carga tiniríamos una sinal 180° defasada respeito da sinal que poderíamos obtiver em Res, comportando se então este resistor como uma verdadeira resistência de carga do circuito."
            SSCommand1.Text = "Sair.."
        ElseIf SSCommand1.Text = " RLw.." Then
            ' The caption stays " RLw..", so repeated clicks show the same text again.
            Text22.Text = "Sim falamos da 'RLw' representamos a  carga de todo o circuito, (transistor y componentes) e  como uma 'Resistência de carga em donde se realiza um trabalho' " & vbLf & " Significa então RLW :" & vbLf & "   R = Resistência (Resistance) " & vbLf & "   L = Carga (Load) " & vbLf & "   W = Watt " & vbLf & " Esta resistência a expressamos em Ohm, e pode ser uma lâmpada , um Relai e/ou geralmente a entrada de outra etapa amplificadora" & vbLf & " La potencia que se desarrolha em RLw  expressa-se com a seguinte fórmula:" & vbLf & " P = (Eo)^2 / RLw" & vbLf & " Então" & vbLf & " P  = Potencia em Watts" & vbLf & " (Eo)^2 = Tensão de saída em valor eficaz elevada ao quadrado" & vbLf & " Rlw = carga em ohms"

        ElseIf SSCommand1.Text = " S.." Then
            ' After the S explanation, the caption "Sair.." makes the next click close the form.
            Text22.Text = "A ganância em corrente de um transistor depende em grande medida dos resistores de polarização Rb1 y Rb2. Sim consideramos solo a Rb2, este deriva uma parte da sinal da entrada (em corrente) a massa, (efeito Miller) e esta não está para sua amplificação. Isto resulta em benefícios pois o circuito na entrada volve se mais estabilizado pois aparecem muito reduzida a variação do Beta com a temperatura, o ponto de trabalho (QIc) e a diferencia ao mudar o transistor. Então a ganância do circuito se volta quase independente do 'beta'. La fórmula aplicada é: " & vbLf & "        S = Rb2 / Res " & vbLf & " Não consideramos Beta pois ela tem pequena significação com estabilidades (S) de 1 a 10  "
            SSCommand1.Text = "Sair.."
        ElseIf SSCommand1.Text = " S..." Then
            Return
        ElseIf SSCommand1.Text = " Vg.." Then
            ' Hands control to SSCommand2. Its caption " mais sobre Vg.." is matched first in
            ' SSCommand2_Click, which shows a second page and brings SSCommand1 back with " Vg..".
            ' The two buttons can therefore alternate between the two Vg pages indefinitely. The "
            ' Vg" branch below is the Spanish version and uses the same hand-off without the
            ' trailing dots.
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " mais sobre Vg.."
            Text22.Text = "Vejamos os componentes da formula:" & vbLf & "     Vg = Eopp / Einpp" & vbLf & " Eopp = Tensão pico a pico da saída" & vbLf & " Einpp = Tensão pico a pico de entrada " & vbLf & "Que tensão de sinal máxima pode manejar o circuito? " & vbLf & " Este valor está condicionado por a tensão máxima Coletor - Emissor que suporta o transistor em corrente continua (Ecmáx), e este é um dato extraído das características do transistor." & vbLf & "Ate que quantidade de ganância (Vg) máxima poderemos obtiver ?" & vbLf & "Dependendo do valor da carga (RLw), a mais ganância tenderemos que inserir mais Corrente de Coletor (QIc) e isso nos leva a tiver que resolver muitos problemas." & vbLf & "quais problemas?" & vbLf & "Aumento de corrente (hasta um 40 % do valor máximo que suporta o transistor ), significa um valor de tensão de fonte de alimentação muito elevado, ademais a impedância da entrada (Zin) é muito reduzida. "

        ElseIf SSCommand1.Text = " Vg" Then
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " mais sobre Vg"
            Text22.Text = "Veamos los componentes de la formula:" & vbLf & "     Vg = Eopp / Einpp" & vbLf & " Eopp = Tensión pico a pico de salida" & vbLf & " Einpp = Tensión pico a pico de entrada " & vbLf & "Que tensión de señal máxima puede manejar nuestro circuito? " & vbLf & " Este valor está condicionado por la tensión máxima Colector - Emisor que soporta el transistor en corriente continua (Ecmáx), y este es un dato extraido de las características del transistor." & vbLf & "Hasta cuanta ganancia (Vg) máxima podriamos obtener?" & vbLf & "Dependiendo del valor de la carga (RLw), a más ganancia tendremos que asignar más Corriente de Colector (QIc) y esto nos lleva a tener que resolver muchos problemas." & vbLf & "Cuales problemas?" & vbLf & "Aumento de corriente (hasta un 40 % del valor máximo que soporta el transistor ), significa un valor de tensión de fuente de alimentación muy elevado, ademas la impedancia de entrada (Zin) se hace muy reducida. "

        ElseIf SSCommand1.Text = " máis sobre RL.." Then
            ' SSCommand2 gets " Salir de RL", which SSCommand2_Click matches and answers by
            ' closing the form.
            Text22.Text = "Indudablemente NO podemos comprar una resistencia de valor negativo..., pero si podemos aumentar la coriente de reposo (QIc) para disminuir el valor de Res, (resistencia de emisor), manteniendo la tensión de estabilidad (ERes). La tarea principal de este programa es calcular el valór de RL en función de la QIc de trabajo que fija el usuario. Cuando esta corriente es excesiva ó insuficiente, el programa le pedirà que cambie el valor de corriente de reposo (QIc). En realidad el paràmetro determinante de el valor de la corriente QIc es la carga RLw. La tensión de continua que se debe desarrollar sobre la resistencia (RL) deberà ser de un valor mínimo (Ecmin) de la mitad de Eopp, para que no se produzcan recortes (distorsiones) de la señal de salida. Si debe cambiar QIc, hagalo de a 1 mA, pues con valores excesivos tampoco es posible el diseño"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = " fo..." Then
            ' " Salir de fo" has no branch in SSCommand2_Click, so clicking it reaches that
            ' handler's Else, which restores SSCommand1, hides SSCommand2 and closes the form.
            Text22.Text = " Vejamos a fórmula de cálculo de 'Cin':" & vbLf & " Cin = 1 / (2 x ¶ x fo x 0,1 x Zin)" & vbLf & " (2 x ¶) = comportamento da função durante 180° da onda" & vbLf & " (fo) = frequência de corte selecionada " & vbLf & " (0,1 x Zin) = é o 10% do valor da impedância da entrada (Zin), é dizer a reatância (em ohms) em serie que apresenta o capacitor á sinal do gerador" & vbLf & " Por a primeira ley de Kirchoff deduzimos que ali baixaram um10% da tensão da entrada." & vbLf & " Então para valores baixos de 'fo' teremos valores elevados de Cin" & vbLf & " Sim troco a formula assim:" & vbLf & " Xc (0,1 x Zin) = 1 / (2 x ¶ x fo x Cin)" & vbLf & " Vemos que para valores baixos de 'fo', teremos valores elevados de Xc, por exemplo para 'fo' = 0 (corrente continua) teremos Xc = infinita" & vbLf & " O qual tem lógica, ¿verdade..?"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de fo"
        ElseIf SSCommand1.Text = " Eopp..." Then
            ' The SSCommand2 caption "   mas Eopp..." starts with three spaces and is matched by
            ' no test in SSCommand2_Click, so clicking it closes the form through that handler's
            ' Else.
            Text22.Text = " A tensão Eopp é para saber que valor mínimo em tensão continua pode ter o resistor RL:" & vbLf & "ERL(min) = Eopp / 2" & vbLf & " Isso é assim para evitar recortes na parte superior da sinal" & vbLf & "Vejamos um exemplo prático:" & vbLf & "Suponha que tem um microfone que entrega 100 milivolts e deseja alimentar um amplificador que na suu entrada necessita ser excitado com 1 volt eficaz; então" & vbLf & " Vg = Eo(rms) / Ein(rms) " & vbLf & " Vg = 10 (vezes)" & vbLf & " Eopp = Eo(rms) x 1.41 x 2" & vbLf & " Eopp = 2.48 Volts pico pico" & vbLf & " EQ(min) = 3,48 volts" & vbLf & " ERL(min) = 1,24 volts" & vbLf & " EQ(min y ERL(min) só valores da tensão continua."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "   mas Eopp..."
        ElseIf SSCommand1.Text = "  mas Eopp..." Then
            ' These two captions differ only by one trailing dot. Both lead to "  Salir de Eopp",
            ' which SSCommand2_Click handles in its Else branch by closing the form.
            Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & vbLf & "ERL(min) = Eopp / 2" & vbLf & " Esto es así para evitar recortes en la parte superior de la señal"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "  Salir de Eopp"
        ElseIf SSCommand1.Text = "  mas Eopp...." Then
            Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & vbLf & "ERL(min) = Eopp / 2" & vbLf & " Esto es así para evitar recortes en la parte superior de la señal" & vbLf & "Para este circuito RL es el resistor Res (resistor de Emisor) "
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "  Salir de Eopp"
        ElseIf SSCommand1.Text = " Eopp" Then
            ' Spanish Eopp page with a worked example: 2.48 V peak to peak gives EQ(min) = 2.48 x
            ' 0.66 = 1.63 V and ERL(min) = 1.63 x 3 = 4.89 V.
            Text22.Text = " La tensión Eopp nos dice tambien que valor mínimo en tensión continua debe tener el resistor RL:" & vbLf & "ERL(min) = Eopp / 2" & vbLf & " Esto es así para evitar recortes en la parte superior de la señal" & vbLf & "Pero por cuestiones de estabilidad (S), necesitamos hacer la ERL tres veces mas grande que EQ, entonces:" & vbLf & "Veamos un ejemplo practico:" & vbLf & "Suponga que tiene un micrófono que entrega 100 milivolts y desea alimentar un amplificador que a su entrada necesita ser excitado con 1 volt eficaz; entonces:" & vbLf & " Vg = Eo(rms) / Ein(rms) " & vbLf & " Vg = 10 (veces)" & vbLf & " Eopp = Eo(rms) x 1.41 x 2" & vbLf & " Eopp = 2.48 Volts pico pico" & vbLf & " EQ(min) = Eopp X 0.66 = 1,63 volts" & vbLf & " ERL(min) = Eq X 3 = 4,89 volts" & vbLf & " EQ(min y ERL(min) son valores de tensión continua."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "   mas Eopp"
        ElseIf SSCommand1.Text = " más sobre RL" Then
            ' Like the " máis sobre RL.." branch, this hands over to SSCommand2 with " Salir de
            ' RL", so one click on it closes the form.
            Text22.Text = "Indudablemente NO podemos comprar una resistencia de valor negativo..., pero si podemos aumentar la coriente de reposo (QIc) para disminuir el valor de r'e, (resistecia de Schockley. La tarea principal de este programa es calcular el valór de RL en función de la QIc de trabajo que fija el usuario. Cuando esta corriente es excesiva ó insuficiente, el programa le pedirà que cambie el valor de corriente de reposo (QIc). En realidad el paràmetro determinante de el valor de la corriente QIc es la carga RLw. La tensión de continua que se debe desarrollar sobre la resistencia (RL) deberà ser de un valor mínimo (Ecmin) de la mitad de Eopp y un valor minimo en continua de tres veces el valor de Tensión Colector Emisor (EQ) para que no se produzcan recortes (distorsiones) de la señal de salida y asegurar la Estabilidad (S) Si debe cambiar QIc, hagalo de a 1 mA, pues con valores excesivos tampoco es posible el diseño"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = "RL.." Then
            Text22.Text = "Sem duvida NÃO podemos comprar uma resistência de valor negativo..., pero sim podemos aumentar a corrente de reposo (QIc) para diminuir o valor de r'e, (resistência de Schockley. La tarefa principal de este programa é calcular o valor de RL em função da QIc de trabalho que fixa o usuário. Quando esta corrente é excessiva ou insuficiente, o programa  pedira que cambie o valor da corrente de reposo (QIc). Em realidade o parâmetro determinante do valor da corrente QIc é a carga RLw. La tensão de continua que  deve desarrolhar sobre a resistência (RL) deverá ser de um valor mínimo (Ecmin) da metade de Eopp e um valor mínimo em continua da metade do valor de Tensão Coletor Emissor (EQ) para que no se produzam recortes (distorção) da sinal de saída e assegurar a Estabilidade (S) Sim deve cambiar QIc, faz de a 1 mA, pois com valores excessivos tampouco a maneira de fazer o desenho"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = " Salir de RL"
        ElseIf SSCommand1.Text = "Rb1" Then
            ' Both Rb1 captions give SSCommand2 the caption "Rb1". SSCommand2_Click has no branch
            ' for it, so clicking it closes the form.
            Text22.Text = "Algumas observação:" & vbLf & "Primeiro: " & vbLf & " Quando você  pulse Enter ol programa calculara o valor da estabilidade (S) com a formula" & vbLf & " S = Rb1 / RL " & vbLf & " Segundo caso: " & vbLf & " O valor de Rb1 obtido deve ser dividido em dois e trocado por um Preset, a outra metade por um resistor fixo, em ambos casos de valor aproximado, pois devemos conectar um capacitor de Bootstrapping acorde veremos mais adiante" & vbLf & "Exemplo:" & vbLf & " Rb1 = 105 kohm" & vbLf & "Preset = 47 Kohm " & vbLf & " Resistor fixo = 68 kohm " & vbLf & " Em a união do Preset com o Resistor vá conectado o capacitor de Boot...."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Rb1"
        ElseIf SSCommand1.Text = "Rb1." Then
            Text22.Text = "Algunas inquisiciones:" & vbLf & "Primero: " & vbLf & " Cuando Ud. pulse Enter el programa calculara el valor de la estabilidad (S) con la formula" & vbLf & " S = Rb1 / RLac " & vbLf & " Segundo caso: " & vbLf & " El valor de S obtenido es la estabilidad a la señal alterna, ya que utilizamos: " & vbLf & " RLac = Res // Rlw"
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Rb1"
        ElseIf SSCommand1.Text = "Mas información" Then
            ' First step of a loop. SSCommand2 shows "Esquema de Boots.."; clicking it shows
            ' Image1 and gives SSCommand1 " Volver...". The " Volver..." branch below then sets
            ' the caption back to "Mas información", so the two buttons can go round this loop
            ' without closing the form.
            Text22.Text = "Un procedimiento similar es elque se utiliza para Rb1; supongamos que Rb1 dio como valor 180 Kohms, conectamos un extremo de un Preset de 200 Kohm a la Fuente de Alimentación y lo ajustamos en 120 Kohm, (2/3 de 180), luego conectamos un resistor normalizado de 47 Kohm  y el capacitor Cbp2 al otro extremo del Preset" & vbLf & " El otro extremo de el resistor de 47 Kohm va conectado a la Base del Transistor y el extremo libre del capacitor se conecta al Emisor del Transistor" & vbLf & " Y para que sirve...?" & vbLf & "Sirve para ´levantar´ la impedancia de entrada del circuito, es decir hacerla mas elevada, recordemos que impedancia (Z) es la resistencia que presenta el circuito a la señal de alterna del generador (ejemplo: microfono..) que lo alimenta. " & vbLf & "Pulse el boton de abajo para ver el esquema..."
            SSCommand1.Visible = False
            SSCommand2.Visible = True
            SSCommand2.Text = "Esquema de Boots.."
        ElseIf SSCommand1.Text = " Volver..." Then
            ' The caption goes back to "Mas información", so the next click returns to the branch
            ' above. Image1 stays visible alongside the bootstrap text, and the window is resized
            ' to 969 by 622 so that both fit.
            SSCommand1.Text = "Mas información"
            Image1.Visible = True
            Text22.Visible = True
            Text22.Text = "Que es Bootstrap?" & vbLf & "Como se hace? " & vbLf & "Para que sirve...?" & vbLf & "La primer pregunta se responde si entendemos que al ingresar una parte de la señal de entrada por Emisor,(realimentación, entonces la corriente acompaña mas lentamente a la tensión y produce el efecto de aumentar la resistencia de entrada a la corriente alterna.  " & vbLf & "La segunda pregunta se responde conectando dos capacitores electroliticos de la siguiente manera: los extremos de los capacitores se conectan al Emisor del Transistor, luego cada extremo libre se conecta a Rb1 y Rb2 de la siguiente manera:" & vbLf & "Se divide Rb1 en tres partes y a las 2/3  partes comenzando de masa se conecta el capacitor Cbp1" & vbLf & "Ejemplo; si Rb2 vale 12 Kohms, entonces la reemplazo por un Presetde 10 Kohm y ajusto el mismo a el valor de 7,3 Kohm, luego agrego una resistencia de 4,7 Kohm la cual su otro extremo va conectado a la Base del Transistor; " & vbLf & "Pulse el boton.."
            Me.Height = 622
            Me.Width = 969
        ElseIf SSCommand1.Text = "Sair.." Then
            ' Closes the form without resetting the buttons, unlike the Else branch below.
            Me.Close()
        Else
            ' Catch-all for every caption that no test above matches, including the exit captions
            ' set earlier. It puts the buttons back to their normal state, with SSCommand1 visible
            ' and SSCommand2 hidden, before closing.
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Salir"
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' SSCommand2 is visible only after a branch of SSCommand1_Click has swapped the buttons, so
    ''' its caption always comes from one of those branches. The two Vg captions and "Esquema de
    ''' Boots.." hand control back to SSCommand1. " Salir de RL" closes the form directly. Every
    ''' other caption restores the buttons and then closes.
    ''' </summary>
    Private Sub SSCommand2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSCommand2.Click
        If SSCommand2.Text = " mais sobre Vg.." Then
            ' Second Portuguese Vg page. Setting SSCommand1's caption to " Vg.." brings the user
            ' back to the first Vg page on the next click of SSCommand1.
            Text22.Text = " Para o análise :" & vbLf & "  Vg = RLac / Res" & vbLf & " Podemos deduzir que a valores de Res mas elevados, menos valor da ganância (Vg) obtivemos, é dizer o circuito  torna se mais estável, pois  produze se muita sinal de realimentação negativa em Res" & vbLf & " Aqui é donde o técnico deve adotar seu próprio critério e optar entre a estabilidade á temperatura (ERes) ou  ganância elevada (Vg)" & vbLf & " De não  fazer esta opção de compromisso  deve se pensar em realizar um desenho 'Parcialmente Desacoplado'"
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Vg.."
        ElseIf SSCommand2.Text = " mais sobre Vg" Then
            ' Spanish version of the second Vg page. It hands back with " Vg", the caption that
            ' reaches the Spanish branch of SSCommand1_Click.
            Text22.Text = " Para el análisis :" & vbLf & "  Vg = RLac / r'e" & vbLf & " Podemos deducir que a valores de r'e mas elevados, menos valór de ganancia (Vg) obtenemos, es decir el circuito se torna mas estable, pues circula menos corriente QIc" & vbLf & " Aqui es donde el técnico debe adoptar su propio criterio y optar entre la estabilidad ó la ganancia elevada (Vg)" & vbLf & " Es aconsejable colocar un resistor de 100 ohms en el Emisor, luego de terminado el diseño para proveer de algo de realimentación por coriente, cuando se trabaja en valores bajos de corriente (QIc)."
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Vg"
        ElseIf SSCommand2.Text = " Salir de RL" Then
            Me.Close()
        ElseIf SSCommand2.Text = "Esquema de Boots.." Then
            ' Shows the bootstrap picture Image1 next to the text and gives SSCommand1 the caption
            ' " Volver...". The next click on SSCommand1 therefore reaches the branch that loads
            ' the bootstrap explanation and resizes the window.
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            Text22.Visible = True
            Image1.Visible = True
            SSCommand1.Text = " Volver..."
        Else
            ' Same reset as the final Else of SSCommand1_Click: SSCommand1 is shown again,
            ' SSCommand2 is hidden, and then the form closes.
            SSCommand1.Visible = True
            SSCommand2.Visible = False
            SSCommand1.Text = " Salir"
            Me.Close()
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub
End Class
