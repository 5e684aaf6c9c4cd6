''' <summary>
''' The program's shared state: the interface language that every form reads (fCastIng True is
''' English, portu True is Portuguese, neither is Spanish) and the working values that Form2's
''' partial files and Form4 hand between them.
''' </summary>
Module Module1
    Public fCastIng As Boolean
    Public portu As Boolean
    Public H As Object
    Public i As Object
    Public j As Object
    Public Vg As Object

    ''' <summary>
    ''' Key filter of the number boxes. Enter, Esc, Backspace and digits pass unchanged; the point
    ''' and the comma both give a point, since the boxes are read with Val; any other key gives 0,
    ''' which drops it.
    ''' </summary>
    Public Function LePuCo(ByVal KeyAscii As Short) As Short
        Select Case KeyAscii
            Case 8, 13, 27, 48 To 57
                LePuCo = KeyAscii
            Case 44, 46
                LePuCo = 46
            Case Else
                LePuCo = 0
        End Select
    End Function
End Module
