''' <summary>
''' Language window that Image3 shows; Form2 keeps its check boxes in step with the language that
''' its language buttons choose.
''' </summary>
Friend Class Form1
    Inherits System.Windows.Forms.Form
    Public WithEvents CheckBox1 As New CheckBox With {.Text = "English", .Location = New Point(12, 12), .AutoSize = True}
    Public WithEvents CheckBox2 As New CheckBox With {.Text = "Español", .Location = New Point(12, 36), .AutoSize = True}
    Public WithEvents CheckBox3 As New CheckBox With {.Text = "Português", .Location = New Point(12, 60), .AutoSize = True}

    Public Sub New()
        MyBase.New()
        Me.Text = " CCT"
        Me.ClientSize = New Size(160, 90)
        Me.Controls.AddRange(New Control() {CheckBox1, CheckBox2, CheckBox3})
    End Sub
End Class
