' Shows Form21 or Form3 at height 593, depending on the fCastIng and portu flags, then calls clo
' or clu.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Public Sub totales()
        If fCastIng = False And portu = False Then
            Form21.Show()
            Form21.Height = 593
            Form21.Width = 300
            clo()

        ElseIf portu = True And fCastIng = False Then
            Form3.Show()
            Form3.Height = 593
            Form3.Width = 330
            clu()
        ElseIf fCastIng = True And portu = False Then

            Form21.Show()
            Form21.Height = 593
            Form21.Width = 330
            clo()
        End If
    End Sub
End Class
