Imports System.IO

Public Class SavedCircuitTests
    ''' <summary>
    ''' Lists the texts of the boxes and labels that a saved design is compared on, in a fixed
    ''' order, so two forms compare as arrays.
    ''' </summary>
    Private Shared Function Fields(ByVal f As Form2) As String()
        Return (From c In New Control() {f.Text1, f.Text2, f.Text3, f.Text4, f.Voltaje, f.Text5, f.Text6, f.Text7, f.Text8, f.Text9, f.Text10, f.Text11, f.Text12, f.Text13, f.Text14, f.Text15, f.Text16, f.Text17, f.Text18, f.Text19, f.Text21, f.res, f.statu25, f.statu22, f.VRes, f.ER, f.Label24, f.statu32, f.statu33, f.statu61, f.statu62, f.Text20} Select c.Text).ToArray()
    End Function

    <Fact>
    Public Sub ASavedDesignOpensIntoTheSameBoxesOfAnotherForm2()
        Dim archivo = Path.GetTempFileName()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    ' The design is computed first, so the file carries results and not just the
                    ' defaults.
                    Gui.EnterUntil(f, Function() f.Text15.Text <> "")
                    f.Text20.Text = "636 microF"
                    f.NombreArchivo = archivo
                    f.Guardar()

                    ' A separate Form2 with modificado set shows that Abrir fills every listed
                    ' field and also clears the flag.
                    Dim other As New Form2
                    other.NombreArchivo = archivo
                    other.modificado = True
                    other.Abrir()
                    Assert.Equal(Fields(f), Fields(other))
                    Assert.Equal("1375", other.Text15.Text)
                    Assert.False(other.modificado)

                    ' Abrir closed the file, so the same form can write it again.
                    other.Text1.Text = "7"
                    other.Guardar()
                    ' Text1 is written as the first line of the file.
                    Assert.Equal("7", File.ReadAllLines(archivo)(0))
                End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAMissingFileLeavesTheBoxesAsTheyWere()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    Dim before = Fields(f)
                    ' A new Guid in the temp folder names a file that does not exist.
                    f.NombreArchivo = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
                    f.Abrir()
                    Assert.Equal(before, Fields(f))
                    ' The failed read shows up through OperCancelo rather than as an exception.
                    f.CDL_AbrirDatos()
                    Assert.True(f.OperCancelo)
                End Sub)
    End Sub

    <Fact>
    Public Sub AShortFileIsReportedAndLeftClosed()
        Dim archivo = Path.GetTempFileName()
        ' Three lines are too few for the list of fields, so the read cancels; Guardar then
        ' rewriting more than 30 lines shows the file was not left open.
        File.WriteAllLines(archivo, {"7", "80", "75"})
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.NombreArchivo = archivo
                    f.CDL_AbrirDatos()
                    Assert.True(f.OperCancelo)
                    f.Guardar()
                    Assert.True(File.ReadAllLines(archivo).Length > 30)
                    Assert.False(f.modificado)
                End Sub)
    End Sub

    <Fact>
    Public Sub AFailedSaveIsReported()
        Gui.Run(Sub()
                    Dim f = Forms.Form2
                    f.modificado = True
                    ' The temp folder is a directory, so the write fails, exactly one message box
                    ' is expected, and modificado stays True.
                    f.NombreArchivo = Path.GetTempPath()
                    Gui.Answer(DialogResult.OK)
                    f.Guardar()
                    Assert.Single(Gui.Messages)
                    Assert.True(f.modificado)
                End Sub)
    End Sub
End Class
