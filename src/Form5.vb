''' <summary>
''' Shows a fixed block of amplifier text, either a specification summary or numbered adjustment
''' steps, across three labels as a child window of MDIForm1. Label1 and Label3 take turns in the
''' same view: clicking Label2 hides Label1 and shows Label3, and clicking Label3 switches back.
''' Clicking Label3 also rewrites all three labels in the language whose menu item is checked on
''' MDIForm1. Label2 stays visible throughout, so it links the two pages.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Uses the default MDIForm1 instance as parent. It is set after InitializeComponent, so the
    ''' designer setup is finished before the form is attached.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.MdiParent = MDIForm1

    End Sub

    ''' <summary>
    ''' Shows the second page: step 3 in Label3 replaces step 1 in Label1. Step 2 in Label2 stays on
    ''' screen.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Label1.Visible = False
        Label3.Visible = True

    End Sub

    ''' <summary>
    ''' Returns to the first page, then reloads every label from the language menu on MDIForm1.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Label3.Visible = False
        Label1.Visible = True
        ' The menu items are tested in order and the first checked one wins. If none is checked,
        ' the labels keep their current text.
        If MDIForm1.ToolStripMenuItem1.Checked = True Then
            Me.Text = "Power Amplifier Class B"
            ' In English the text is a specification sheet, not steps. Label3 is cleared, so
            ' clicking Label2 afterwards shows an empty label.
            Label1.Text = "Power Amplifier Class B " & vbLf & "Power: 168 Watts R.M.S. (480 Watts p.p.)" & vbLf & "Load : 1 Ohms, (8 baffles 8 ohms  )" & vbLf & " Gain = 103 db"
            Label2.Text = "Zin = 2 Megohms" & vbLf & "Vin: 200 milivolts (r.m.s.) - Vout: 21 V (r.m.s.)" & vbLf & " Power Suplies 60 Vc - 10 Amper"
            Label3.Text = ""

        ElseIf MDIForm1.mnuEsp.Checked = True Then
            ' Spanish steps. Each vbLf starts a new line within the label.
            Label1.Text = "1 - Antes de conectar la Fuente de Alimentación, asegurese de que los Preset 1, 2 y 3 estén en su maximo valor." & vbLf & "El potenciometro de entrada en su valor minimo, es decir su cursor central a masa" & vbLf & "Desconecte las Bases de los transistores de salida y en lugar del parlante conecte una resistencia de 10 ohms"
            Label2.Text = "2 - Coloque un amperimetro entre colector de TIP 31 y positivo" & vbLf & "Conecte la fuente  variaé Preset 3 hasta obtener 10 mA" & vbLf & "Luego ajuste Preset 1 hasta que la tensión entre Fuente y punto medio quede en 30 volts" & vbLf & "Vuelva a reajustar la corriente a 10 mA" & vbLf & "Repita el ajuste de Voltaje repartido..." & vbLf & "Click aquí para más ajustes..."
            Label3.Text = "3 - Luego desconecte la fuente de Alimentación, conecte las bases de los transistores y el Parlante" & vbLf & "Conecte una fuente de señal (generador de señales ó una música conocida...) a la entrada del potenciometro, conecte la Fuente de Alimentación" & vbLf & "Si en bajo volumen se escucha distorsión,retoque suavemente el preset 3 hasta desaparecer la distorsión, luego aumente un poco el volumen " & vbLf & "Ajuste el Preset 2 hasta obtener un sonido claro  nítido."

        ElseIf MDIForm1.ToolStripMenuItem2.Checked = True Then
            ' Portuguese version of the same three steps, laid out the same way.
            Label1.Text = "1 - Antes de conectar a Fonte de Alimentação, segure se  que o Preset 1, 2 e 3 fiquem em seu Maximo valor." & vbLf & "O potenciômetro de entrada em seu valor mínimo, é dizer seu cursor central a massa" & vbLf & "Desconecte as Bases dos transistores de saída e em lugar do falante conecte uma resistência de 10 ohms"
            Label2.Text = "2 - Coloque um amperímetro entre coletor do TIP 31 e positivo" & vbLf & "Conecte a fonte,  ajustar o Preset 3 hasta obtiver 10 mA" & vbLf & "Logo ajuste Preset 1 hasta que a tensão entre Fonte e ponto médio fique em 30 volts" & vbLf & "Volva a reajustar a corrente a 10 mA" & vbLf & "Repita oajuste de Volt repartido..." & vbLf & "Click aqui para mais ajustes..."
            Label3.Text = "3 - Logo desconecte a fonte de Alimentação, conecte as bases dos transistores e o falante" & vbLf & "Conecte uma fonte de sinal (gerador de sinales ó uma música conhecida...) na entrada do potenciômetro, conecte a Fonte de Alimentação" & vbLf & "Si em baixo volume  escuta se distorção, então retoque suavemente o preset 3 hasta desaparecer a distorção, logo aumente o  volume " & vbLf & "Ajuste o Preset 2 hasta obtiver um sonido claro  e nítido."

        End If

    End Sub
End Class
