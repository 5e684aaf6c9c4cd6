''' <summary>
''' Drives Form2 and the forms it opens (Form21, Form4 and the MDIForm1 children) through scripted
''' clicks, key presses and raised events, then checks the text, visibility and focus that result.
''' Each scenario runs inside Gui.Run on the shared Forms.Form2 instance. Steps expected to show a
''' message box are preceded by Gui.Answer(DialogResult.OK), and Gui.Messages.Single() then requires
''' that exactly one message was shown. Default language is Spanish (fCastIng and portu both False),
''' so most expected strings are Spanish.
''' </summary>
Public Class CircuitTests
    <Fact>
    Public Sub ThePicturesSwitchTheCircuitVariant()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Gui.Click(f.Picture10)
                    Assert.True(f.Picture11.Visible And Not f.Picture10.Visible)
                    Gui.Answer(DialogResult.OK)
                    Gui.Click(f.Picture11)
                    ' Single() fails if the click showed no message or more than one, so this
                    ' checks both the text and the count.
                    Assert.Equal("El programa asignara la condicion DESACOPLADO..", Gui.Messages.Single())
                    Assert.Equal("55", f.Text11.Text)
                    Assert.True(f.image2.Visible And f.Text21.Visible And f.Picture10.Visible)
                    f.Picture1.Visible = True
                    Gui.Click(f.Picture1)
                    Assert.True(f.Picture6.Visible And Not f.Picture1.Visible And Not f.Picture10.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub BootstrappingComputesCbp2AndExplainsIt()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.Text12.Text = "20"
                    f.Text19.Text = "10"
                    Gui.Click(f.Picture2)
                    ' The second line of statu72, split on vbLf, is parsed as a number and
                    ' compared to two decimal places.
                    Assert.Equal(15.92, CDbl(Split(f.statu72.Text, vbLf)(1)), 2)
                    Assert.True(Forms.Form21.Visible)
                    Assert.StartsWith("Que es Bootstrap?", Forms.Form21.Text22.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub TheOscilloscopeFollowsTheGenerator()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Gui.Answer(DialogResult.OK)
                    ' Enter is pressed until Picture4 becomes enabled; the callback fills Text16
                    ' with 40 and Text18 with 15 whenever either box is active, so the walk uses
                    ' those values instead of whatever the boxes hold.
                    Gui.EnterUntil(f, Function() f.Picture4.Enabled,
                                   Sub()
                                       If f.ActiveControl Is f.Text16 Then f.Text16.Text = "40"
                                       If f.ActiveControl Is f.Text18 Then f.Text18.Text = "15"
                                   End Sub)
                    ' Rb2 (15 K) in parallel with B x Res (110 K) is 13.2 K; the preset Rb1 and the
                    ' bootstrapped input impedances are built on it.
                    Assert.Equal("B x Res=110 K" & vbLf & "Rin=13 K", f.statu23.Text)
                    Assert.Equal("Zin (Cbp1)= 68  K " & vbLf & "Zin (Cbp1 y Cbp2)= 92 K", f.statu61.Text)
                    f.Text14.Text = "10"
                    Gui.Click(f.Picture4)
                    Dim o = Forms.Form4
                    Assert.True(o.Visible)
                    Assert.Equal(f.Text14.Text, o.TextBox2.Text)
                    Assert.Equal(" Generador de Señales", o.Label6.Text)
                    Assert.Equal("25.38  P/P", o.Label1.Text) ' 10 less 10 % is 9 rms, 9 x 1.41 x 2 peak to peak
                    o.TextBox2.Text = "5"
                    ' Same rule as the comment below with 5 as input: 5 less 10 % is 4.5 rms, and
                    ' 4.5 x 1.41 x 2 gives 12.69 peak to peak.
                    Assert.Equal("4.5  rms", o.Label2.Text)
                    Assert.Equal("12.69  P/P", o.Label1.Text)
                    Assert.Equal("70.4", o.Label10.Text)
                    ' Raising KeyPress does not change TextBox2.Text, so Label1 is expected to
                    ' stay at the value computed from "5".
                    Gui.Raise(o.TextBox2, "KeyPress", New KeyPressEventArgs("0"c))
                    Assert.Equal("12.69  P/P", o.Label1.Text)
                    o.TextBox1.Text = ""
                    o.TextBox1.Text = f.Text12.Text
                    ' TextBox1 is cleared first so that setting it to Text12's value is a real
                    ' change.
                    Assert.Equal("12.726  P/P", o.Label1.Text)
                    Assert.True(o.ogcorabarr.Visible And Not o.Ondagrande.Visible)
                    o.TextBox2.Text = "0.05"
                    ' A small generator amplitude swaps which wave picture is visible.
                    Assert.True(o.Ondagrande.Visible And Not o.ogcorabarr.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub EbiasKeepsItsFractionAndEinIsTheSwingOverTheGain()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' Res 50 ohms at 10 mA biases the emitter at half a volt.
                    f.Text15.Text = "50"
                    f.Text8.Text = "10"
                    f.Text19.Text = "1"
                    Gui.Raise(f.Text19, "Leave", EventArgs.Empty)
                    Assert.Equal("- Ebias =0.5 Volts", f.Text21.Text)

                    ' Without an input voltage, Ein is the output swing over the gain, in r.m.s.
                    f.Text13.Text = "7.05"
                    f.Text11.Text = "50"
                    f.Text14.Text = ""
                    Gui.Press(f.Text14, ChrW(13))
                    Assert.InRange(CDbl(f.Text13.Text), 7, 7.1)
                End Sub)
    End Sub

    <Fact>
    Public Sub EmptyBoxesOnTheWayAreRefusedOrTakeTheirDefaults()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' Focus is walked forward until Text8 is active, so Text8's key handling runs
                    ' with the earlier boxes already past.
                    Gui.EnterUntil(f, Function() f.ActiveControl Is f.Text8)
                    f.Text1.Text = ""
                    Gui.Press(f.Text8, ChrW(13))
                    Assert.Equal("10", f.Text1.Text)
                    Assert.Equal("1375 ohms", f.res.Text)
                    f.Text1.Text = ""
                    ' Escape on Text8 with Text1 emptied again leaves res with a trailing ", "
                    ' that Enter does not add.
                    Gui.Press(f.Text8, ChrW(27))
                    Assert.Equal("1375 ohms, ", f.res.Text)

                    f.Text15.Focus()
                    f.Text15.Text = ""
                    Gui.Answer(DialogResult.OK)
                    Gui.Press(f.Text15, ChrW(13))
                    ' Text15 is emptied on purpose; Enter must refuse it in Spanish and keep the
                    ' focus on Text15.
                    Assert.Equal("Debe colocar una cifra...", Gui.Messages.Single())
                    Assert.Same(f.Text15, f.ActiveControl)

                    ' Clicking Text2, then the supply box, opens Text5 again beside an emptied Text6.
                    f.Text15.Text = "1375"
                    Gui.EnterUntil(f, Function() f.ActiveControl Is f.Text7, Sub() If f.ActiveControl Is f.Text16 Then f.Text16.Text = "40")
                    Gui.Click(f.Text2)
                    f.Text16.Focus()
                    f.Text6.Text = ""
                    Gui.Answer(DialogResult.OK)
                    f.Text6.Focus()
                    ' Matches Text6_Enter: an empty Text6 shows the Spanish error as soon as the
                    ' box gets focus and focuses Text6 again.
                    Assert.Equal("Debe colocar una cifra...", Gui.Messages.Single())
                    Assert.Same(f.Text6, f.ActiveControl)
                End Sub)
    End Sub

    <Fact>
    Public Sub TheCloneButtonsOpenANewForm2AndTakeTurns()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Gui.Click(f.Image5)
                    Assert.True(f.Image4.Visible And Not f.Image5.Visible)
                    Gui.Click(f.Image4)
                    Assert.True(f.Image5.Visible And Not f.Image4.Visible)
                    Dim clones = Forms.MDIForm1.MdiChildren.OfType(Of Form2)().Where(Function(c) c.Visible).ToList()
                    ' Three visible Form2 children are expected: f plus one opened by each of the
                    ' two clicks.
                    Assert.Equal(3, clones.Count)
                    Gui.AssertNormalAtDesignedSize(clones)
                    Assert.Equal(f.Top + 30 + 20, clones.Last().Top) ' 20 is the Top Form2 is designed with
                End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyBoxIsRefusedInTheLanguage()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.Text1.Text = ""
                    Gui.Answer(DialogResult.OK)
                    Gui.Press(f.Text1, ChrW(13))
                    ' With neither language flag set, the empty-box message comes from the Spanish
                    ' branch.
                    Assert.Equal("Debe colocar una cifra...", Gui.Messages.Single())
                    Gui.Click(f.PictureBox2)
                    f.Text1.Text = ""
                    Gui.Answer(DialogResult.OK)
                    Gui.Press(f.Text1, ChrW(13))
                    ' After the PictureBox2 click the same empty Enter is expected to show the
                    ' English text, the one the fCastIng branch uses.
                    Assert.Equal(" Place a number...", Gui.Messages.Single())
                End Sub)
    End Sub

    <Fact>
    Public Sub OutOfRangeEntriesTakeTheirDefaults()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.Text3.Text = "300"
                    Gui.Raise(f.Text3, "Leave", EventArgs.Empty)
                    ' 300 is above Text3_Leave's 25..200 range, so the box is reset to 25.
                    Assert.Equal("25", f.Text3.Text)
                    f.Text4.Text = "7"
                    Gui.Raise(f.Text4, "Leave", EventArgs.Empty)
                    ' 7 is outside Text4_Leave's 2..3 range, so the box is reset to 2.5 before the
                    ' Voltaje percentage is computed.
                    Assert.Equal("2.5", f.Text4.Text)
                    f.Text1.Text = "3"
                    Gui.Press(f.Text1, ChrW(27))
                    ' Escape on Text1 is expected to replace the typed 3 with 10.
                    Assert.Equal("10", f.Text1.Text)
                End Sub)
    End Sub
End Class
