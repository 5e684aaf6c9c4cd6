Imports System.IO

Public Class ProgramTests
    <Fact>
    Public Sub StartsWithForm2InSpanish()
        Gui.Run(Sub()
                    ' Run itself shows only MDIForm1, so Form2 being its visible child shows that
                    ' the program's startup opens it.
                    Assert.Same(Forms.MDIForm1, Forms.Form2.MdiParent)
                    Assert.True(Forms.Form2.Visible)
                    Assert.True(Forms.MDIForm1.mnuEsp.Checked)
                    Assert.Equal("Parámetros del Circuito", Forms.Form2.Label11.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub EnterThroughTheDefaultsComputesEresAndRes()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' The Enter presses stop as soon as Text15 is filled, or after 40 presses.
                    Gui.EnterUntil(f, Function() f.Text15.Text <> "")
                    ' With the defaults, Text15 ends up as 1375, a thousand times Voltaje's 1.375.
                    Assert.Equal("1.375", f.Voltaje.Text)
                    Assert.Equal("1375", f.Text15.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub NumberBoxDropsLettersAndTakesCommaAsPoint()
        Gui.Run(Sub()
                    Dim box = Forms.Form2.Text1
                    box.Text = ""
                    ' The KeyPress handler drops the a and turns the comma into a point, so the
                    ' four keys leave 1.5.
                    For Each key In "1a,5"
                        Gui.Press(box, key)
                    Next
                    Assert.Equal("1.5", box.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub LeavingWritesTheDecimalSeparatorOfTheLanguage()
        Dim recorded = Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".kernel32-locale-14")
        Gui.Run(Sub()
                    Dim m = Forms.MDIForm1
                    ' The checks are set directly, and each close gets two No answers so the
                    ' program stays open; the file must hold a point with ToolStripMenuItem1
                    ' checked and a comma with mnuEsp checked.
                    m.mnuEsp.Checked = False
                    m.ToolStripMenuItem1.Checked = True
                    Gui.Answer(DialogResult.No, DialogResult.No)
                    m.Close()
                    Assert.Equal(".", File.ReadAllText(recorded))
                    Assert.True(m.Visible)
                    m.ToolStripMenuItem1.Checked = False
                    m.mnuEsp.Checked = True
                    Gui.Answer(DialogResult.No, DialogResult.No)
                    m.Close()
                    Assert.Equal(",", File.ReadAllText(recorded))
                End Sub)
    End Sub
End Class
