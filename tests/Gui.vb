Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a test on a thread of its own, as the program's Main does, so that each test gets new
''' default instances of the forms; answers the MsgBox that the test expects and fails the test on
''' any other.
''' </summary>
Friend Module Gui
    Public ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts the program as its Main does and runs the test body.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    fCastIng = False : portu = False
                                    answers.Clear() : unexpected.Clear()
                                    answerer = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                    Forms.MDIForm1.Show()
                                    body()
                                    If unexpected.Count > 0 Then Throw New Exception("Unexpected message: " & String.Join(" | ", unexpected))
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    answerer.Dispose()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Raises a control's event as Windows Forms does, e.g. Raise(box, "KeyPress", args).</summary>
    Public Sub Raise(ByVal target As Control, ByVal eventName As String, ByVal args As EventArgs)
        target.GetType().GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Type() {args.GetType()}, Nothing).Invoke(target, New Object() {args})
        Application.DoEvents()
    End Sub

    ''' <summary>Types a key into a box: its KeyPress handlers run, and the key lands unless handled.</summary>
    Public Sub Press(ByVal box As TextBoxBase, ByVal key As Char)
        Dim args As New KeyPressEventArgs(key)
        Raise(box, "KeyPress", args)
        If Not args.Handled AndAlso AscW(args.KeyChar) >= 32 Then box.SelectedText = args.KeyChar
    End Sub

    ''' <summary>
    ''' Presses Enter in whichever box has the focus, as a user designing from the defaults does,
    ''' until done says so (40 presses at most); beforeEach may first type into the focused box.
    ''' </summary>
    Public Sub EnterUntil(ByVal f As Form2, ByVal done As Func(Of Boolean), Optional ByVal beforeEach As Action = Nothing)
        For n = 1 To 40
            If done() Then Exit For
            If beforeEach IsNot Nothing Then beforeEach()
            Press(f.ActiveControl, ChrW(13))
        Next
    End Sub

    ''' <summary>Checks that each window is set to Normal and no smaller than Form2's designed client size, 670 x 562.</summary>
    Public Sub AssertNormalAtDesignedSize(ByVal windows As IEnumerable(Of Form2))
        For Each w In windows
            Assert.Equal(FormWindowState.Normal, w.WindowState)
            Assert.True(w.ClientSize.Width >= 670 And w.ClientSize.Height >= 562, w.ClientSize.ToString())
        Next
    End Sub

    ''' <summary>Clicks a control as the mouse does, which a disabled control ignores.</summary>
    Public Sub Click(ByVal target As Control)
        If Not target.Enabled Then Throw New InvalidOperationException(target.Name & " is disabled")
        Raise(target, "Click", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Answers the next message boxes with the given buttons, in order; their texts are gathered
    ''' in Messages.
    ''' </summary>
    Public Messages As New List(Of String)
    Private answers As New Queue(Of DialogResult)
    Private unexpected As New List(Of String)
    Private WithEvents answerer As System.Windows.Forms.Timer

    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        Messages.Clear()
        answers = New Queue(Of DialogResult)(results)
    End Sub

    Private Sub answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                Dim text = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                If answers.Count > 0 Then
                    Messages.Add(text)
                    f.DialogResult = answers.Dequeue()
                Else
                    unexpected.Add(text)
                    f.DialogResult = DialogResult.Cancel
                End If
            End If
        Next
    End Sub
End Module
