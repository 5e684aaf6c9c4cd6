Imports System.IO

''' <summary>
''' Each test goes through Gui.Run, so it starts from new default form instances, with fCastIng and
''' portu reset and MDIForm1 shown.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub LanguageButtonsSwitchEveryWindowAndTheSheetsOpenedAfter()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' PictureBox2 switches to English, and the checks reach past Form2 into the
                    ' main menu, Form5's title and Form1's check boxes, so one click relabels
                    ' every window already created.
                    Gui.Click(f.PictureBox2)
                    Assert.Equal("Circuit Parameters", f.Label11.Text)
                    Assert.Equal("  Common Emitter, Feedback for Current", f.Text)
                    Assert.Equal("Archive", Forms.MDIForm1.mnuArchivo.Text)
                    Assert.Equal("Power Amplifier Class B", Forms.Form5.Text)
                    Assert.True(Forms.Form1.CheckBox1.Checked)
                    ' In English, SSCommand3 puts its sheet in Form21, titled Help.
                    Gui.Click(f.SSCommand3)
                    Assert.Equal(" Help", Forms.Form21.Text)

                    Gui.Click(f.PictureBox4)
                    Assert.Equal(" Parâmetro do Circuito", f.Label11.Text)
                    Assert.Equal("Arquivo", Forms.MDIForm1.mnuArchivo.Text)
                    Assert.Equal("Poténcia em Classe B", Forms.Form5.Text)
                    ' Form1 holds one check box per language, and choosing a language must also
                    ' clear the one chosen before, here CheckBox1.
                    Assert.True(Forms.Form1.CheckBox3.Checked And Not Forms.Form1.CheckBox1.Checked)
                    ' In Portuguese the same button shows Form3 instead of Form21, so which window
                    ' a sheet opens in depends on the language when the button is clicked.
                    Gui.Click(f.SSCommand3)
                    Assert.True(Forms.Form3.Visible)
                    Assert.Equal(" Ajuda", Forms.Form3.Text)

                    ' Coming back to Spanish after two other languages must restore Spanish texts
                    ' everywhere, including Form2's own title.
                    Gui.Click(f.PictureBox3)
                    Assert.Equal("Parámetros del Circuito", f.Label11.Text)
                    Assert.Equal("  Emisor Común Realimentado por Corriente", f.Text)
                    Assert.Equal("Archivo", Forms.MDIForm1.mnuArchivo.Text)
                    Assert.True(Forms.Form1.CheckBox2.Checked And Not Forms.Form1.CheckBox3.Checked)
                    Gui.Click(f.SSCommand3)
                    Assert.Equal(" Ayuda", Forms.Form21.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub ClearingAsksFirstAndYesPutsTheDefaultsBack()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.Text9.Text = "33"
                    ' No is queued for the single confirmation, and Messages.Single fails if no
                    ' box, or more than one, appeared.
                    Gui.Answer(DialogResult.No)
                    Gui.Click(f.PictureBox1)
                    Assert.Equal("¿Desea limpiar datos del circuito?  ", Gui.Messages.Single())
                    Assert.Equal("33", f.Text9.Text)
                    Gui.Answer(DialogResult.Yes)
                    Gui.Click(f.PictureBox1)
                    ' Yes puts the designed defaults back, 10 in Text9 and also 80 in Text2, a box
                    ' the test never touched.
                    Assert.Equal("10", f.Text9.Text)
                    Assert.Equal("80", f.Text2.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Label26FocusesText1()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' Focusing Text9 first makes the check prove that the click moved the focus,
                    ' not that Text1 already had it.
                    f.Text9.Focus()
                    Gui.Click(f.Label26)
                    Assert.Same(f.Text1, f.ActiveControl)
                End Sub)
    End Sub

    <Fact>
    Public Sub AnimationRunsThroughItsFourFrames()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Dim frames = {f.PictureBox8, f.PictureBox9, f.PictureBox10, f.PictureBox11}
                    Dim seen As New HashSet(Of PictureBox)
                    ' The frames change on the form's own timer, so DoEvents lets its ticks run
                    ' here, and the loop ends once each of the four boxes has been seen visible,
                    ' or after five seconds.
                    Dim deadline = Now.AddSeconds(5)
                    Do While seen.Count < 4 And Now < deadline
                        Application.DoEvents()
                        seen.UnionWith(frames.Where(Function(p) p.Visible))
                    Loop
                    Assert.Equal(4, seen.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub Button2SavesThePictureOfTheCircuit()
        ' The file is deleted first, so the image read after Run can only come from this click.
        File.Delete("c:\CCT.bmp")
        Gui.Run(Sub()
                    Gui.Answer(DialogResult.OK)
                    Gui.Click(Forms.Form2.Button2)
                    Assert.Equal("Ok .. imagen guardada en c:\CCT.bmp", Gui.Messages.Single())
                End Sub)
        ' The file is read after Run has disposed every form; 680 is the width the saved picture
        ' must have.
        Using picture = System.Drawing.Image.FromFile("c:\CCT.bmp")
            Assert.Equal(680, picture.Width)
        End Using

        ' A path that cannot be written is reported, not thrown.
        File.Delete("c:\CCT.bmp")
        ' A directory with the bitmap's name blocks the write, and Finally removes it so later
        ' runs can create the file again.
        Directory.CreateDirectory("c:\CCT.bmp")
        Try
            Gui.Run(Sub()
                        Gui.Answer(DialogResult.OK)
                        Gui.Click(Forms.Form2.Button2)
                        Assert.Equal("Erro...", Gui.Messages.Single())
                    End Sub)
        Finally
            Directory.Delete("c:\CCT.bmp")
        End Try
    End Sub

    <Fact>
    Public Sub Label31HandsTheLinkToTheOpener()
        ' A shell script named in BROWSER writes its first argument into a file beside it, so the
        ' test can read the link that Label31 handed to the opener.
        Dim recorder = Path.GetTempFileName()
        Dim opened = recorder & ".opened"
        File.WriteAllText(recorder, "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        ' WaitForExit makes sure the script is executable before the click can run it.
        Process.Start("chmod", "+x " & recorder).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", recorder)
        Gui.Run(Sub() Gui.Click(Forms.Form2.Label31))
        Dim deadline = Now.AddSeconds(10)
        ' The opener runs in its own process and may finish after Run returns, so the file is
        ' polled every 100 ms for up to ten seconds; if it never appears, ReadAllText throws.
        Do Until File.Exists(opened) OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal("http://www.circuit-studio.example", File.ReadAllText(opened).Trim())
    End Sub
End Class
