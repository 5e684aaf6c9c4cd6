Imports System.IO

Public Class MenuTests
    <Fact>
    Public Sub NewEmitterOpensAnotherForm2TitledInTheCheckedLanguage()
        Gui.Run(Sub()
                    ' English is chosen first, so the new window's title shows that the window
                    ' takes the checked language rather than the Spanish default.
                    Gui.Click(Forms.Form2.PictureBox2)
                    Forms.MDIForm1.mnuEmCom.PerformClick()
                    ' Single fails unless there is exactly one Form2 child besides the default
                    ' instance.
                    Dim nuevo = Forms.MDIForm1.MdiChildren.OfType(Of Form2)().Single(Function(f) f IsNot Forms.Form2)
                    Assert.True(nuevo.Visible)
                    Assert.Equal("  Common Emitter, Feedback for Current", nuevo.Text)
                    ' Both the first window and the new one must stay Normal and at least 670 x
                    ' 562.
                    Gui.AssertNormalAtDesignedSize(Forms.MDIForm1.MdiChildren.OfType(Of Form2)())
                End Sub)
    End Sub

    <Fact>
    Public Sub PotenciaShowsTheClassBNotesAndItsLabelsStepThroughThem()
        Gui.Run(Sub()
                    Forms.MDIForm1.PotenciaToolStripMenuItem.PerformClick()
                    Dim f = Forms.Form5
                    Assert.True(f.Visible)
                    Assert.Equal("Poténcia en Clase B", f.Text)
                    Assert.StartsWith("Amplificador de Potencia en Clase B", f.Label1.Text)
                    ' Label2 and Label3 step forward and back, and each click swaps which of
                    ' Label1 and Label3 is visible.
                    Gui.Click(f.Label2)
                    Assert.True(f.Label3.Visible And Not f.Label1.Visible)
                    Gui.Click(f.Label3)
                    Assert.True(f.Label1.Visible And Not f.Label3.Visible)
                    Assert.StartsWith("1 - Antes de conectar", f.Label1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub SalirAsksInTheLanguageAndNoKeepsTheProgram()
        ' The file under HOME is deleted first, so the comma read after Run was written by this
        ' exit attempt, even though the answer was No.
        Dim recorded = Path.Combine(Environment.GetEnvironmentVariable("HOME"), ".kernel32-locale-14")
        File.Delete(recorded)
        Gui.Run(Sub()
                    Gui.Answer(DialogResult.No)
                    Forms.MDIForm1.mnuSalir2.PerformClick()
                    Assert.Equal("Desea encerrar el programa?", Gui.Messages.Single())
                    Assert.True(Forms.MDIForm1.Visible)
                End Sub)
        Assert.Equal(",", File.ReadAllText(recorded))
    End Sub

    <Fact>
    Public Sub ClosingWithYesEndsTheProgram()
        Gui.Run(Sub()
                    ' Two answers are queued; Contains finds the exit question among the boxes
                    ' that appear, and a third box would fail the test as unexpected.
                    Gui.Answer(DialogResult.Yes, DialogResult.Yes)
                    Forms.MDIForm1.Close()
                    Assert.Contains("¿Desea abandonar C.C.T...?", Gui.Messages)
                    Assert.False(Forms.MDIForm1.Visible)
                End Sub)
    End Sub
End Class
