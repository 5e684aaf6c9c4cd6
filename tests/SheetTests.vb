''' <summary>
''' Checks the guide and help sheets that Form2 opens: its buttons and double-clicks on its boxes
''' fill Form21 in Spanish and English and Form3 in Portuguese, and the resistor boxes also bring up
''' the Form14 table. Each test starts in Spanish through Gui.Run.
''' </summary>
Public Class SheetTests
    <Fact>
    Public Sub TheDesignGuideOpensAndPagesThrough()
        Gui.Run(Sub()
                    Gui.Click(Forms.Form2.SSCommand1)
                    Dim hoja = Forms.Form21
                    Assert.True(hoja.Visible)
                    Assert.StartsWith("Guía de diseño de circuitos de Emisor Común        Hoja 1", hoja.Text22.Text)
                    ' One click moves on from sheet 1, so the button now offers sheet 3 and the
                    ' text no longer names sheet 1.
                    Gui.Click(hoja.SSCommand1)
                    Assert.Equal("Continua Hoja 3", hoja.SSCommand1.Text)
                    Assert.DoesNotContain("Hoja 1", hoja.Text22.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub TheResultsSheetOpensWithTheNotesForBuildingTheCircuit()
        Gui.Run(Sub()
                    Gui.Click(Forms.Form2.SSCommand3)
                    Assert.True(Forms.Form21.Visible)
                    Assert.StartsWith("Muy Importante", Forms.Form21.Text22.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingABoxOpensItsHelpInTheLanguage()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Gui.Raise(f.Text1, "DoubleClick", EventArgs.Empty)
                    Assert.Equal(" Delta QIc...", Forms.Form21.SSCommand1.Text)
                    Assert.Contains("Delta QIc", Forms.Form21.Text22.Text)
                    Gui.Click(f.PictureBox4)
                    Gui.Raise(f.Text1, "DoubleClick", EventArgs.Empty)
                    Assert.Contains("Delta QIc", Forms.Form3.Text22.Text)
                    Forms.Form3.Close()
                    ' Text21 is made visible before Text15 is double-clicked, and in that state
                    ' the Portuguese help must mention the -Es bias.
                    f.Text21.Visible = True
                    Gui.Raise(f.Text15, "DoubleClick", EventArgs.Empty)
                    Assert.Contains("tensão de polarização (-Es)", Forms.Form3.Text22.Text)
                    Gui.Click(f.PictureBox2)
                    Gui.Raise(f.Text1, "DoubleClick", EventArgs.Empty)
                    ' In English this help lands in Form21's Label1 rather than in Text22.
                    Assert.Contains("Delta QIc", Forms.Form21.Label1.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickingAResistorOpensTheNormalizedTableBesideItsHelp()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    For Each box In {f.Text15, f.Text17, f.Text18, f.Text19}
                        ' Form14 is hidden before each double-click, so every resistor box has to
                        ' show it again on its own.
                        Forms.Form14.Hide()
                        Gui.Raise(box, "DoubleClick", EventArgs.Empty)
                        Assert.True(Forms.Form14.Visible)
                        Assert.True(Forms.Form21.Visible)
                    Next
                    ' Activated is raised directly, so Form14's own handler is what sets the title
                    ' checked next.
                    Gui.Raise(Forms.Form14, "Activated", EventArgs.Empty)
                    Assert.Equal("  Resistores", Forms.Form14.Text)
                End Sub)
    End Sub
End Class
