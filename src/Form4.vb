''' <summary>
''' Shows figures derived from values on Form2 and picks which one of several picture controls to
''' show. Load copies Form2's fields into the text boxes and labels, and sets the shared variables H
''' and i from them. Each time the form is activated, it resets the flags and recomputes Label10.
''' Edits to the two text boxes repeat the same calculations. TextBox2_TextChanged also compares
''' half of Label10 with Label9 and Label8 to choose the visible picture.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' Set to True on every key press in TextBox2 and cleared on each activation; read and written
    ''' through modificado.
    ''' </summary>
    Private fModificado As Boolean
    Private ARREPENTIDO As Boolean
    Private fOperCancelo As Boolean

    Property modificado() As Boolean
        Get
            modificado = fModificado

        End Get
        Set(ByVal fBoolValue As Boolean)

            fModificado = fBoolValue

        End Set
    End Property
    Property OperCancelo() As Boolean
        Get
            OperCancelo = fOperCancelo

        End Get
        Set(ByVal fBoolValue As Boolean)

            fOperCancelo = fBoolValue

        End Set
    End Property

    Private Sub Form4_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated runs after Load, so H and i already hold the values Load parsed.
        ARREPENTIDO = False
        OperCancelo = False
        modificado = False
        Vg = Val(Form2.Text11.Text)
        ' H is compared with Form2's text converted to a number. If H is smaller, neither branch
        ' runs and Label10 keeps its previous text.
        If (H > Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg)
        ElseIf (H = Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg) - 0.1
        End If
        ' Only the first picture case from TextBox2_TextChanged is repeated here.
        If (Val(Label10.Text) / 2 < Val(Label9.Text) And Val(Label10.Text) / 2 < Val(Label8.Text)) Then
            Ondagrande.Visible = True
            ogcorabarr.Visible = False
            Ondamasgrande.Visible = False
            oncortabajo.Visible = False
            ondcotarriba.Visible = False
        End If

    End Sub

    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form2.Picture7.Visible = True
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form2.Picture7.Visible = True
        ' Setting these texts can raise the TextChanged handlers before Label9 and Label8 are
        ' filled below. Any picture choice made then compares against those labels' earlier
        ' contents.
        TextBox1.Text = Form2.Text12.Text
        TextBox2.Text = Form2.Text14.Text


        Label5.Text = CSng(Val(Form2.Text16.Text)) & " Vcc"
        H = Val(TextBox1.Text)
        i = Val(TextBox2.Text)
        Label9.Text = Form2.Label23.Text
        Label8.Text = Form2.TextBox2.Text
        ' The rms value less 10% is taken to peak to peak. For example, i = 10 gives 9 rms and
        ' 9 × 1.41 × 2 = 25.38 P/P.
        Label1.Text = CSng((i - (i * 10 / 100)) * 1.41 * 2) & "  P/P"
        Label2.Text = CSng(i - (i * 10 / 100)) & "  rms"

    End Sub

    ''' <summary>
    ''' Recomputes Label1, Label2 and Label10 but leaves the picture visibility unchanged.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        H = Val(TextBox1.Text)
        i = Val(TextBox2.Text)

        ' With i = 10 and H above Form2's value, Label1 gets the full 10 × 1.414 × 2 = 28.28 P/P.
        ' With H equal, it gets the reduced 25.452 P/P.
        If (H > Form2.Text12.Text) Then
            Label1.Text = CSng(Val(TextBox2.Text) * 1.414 * 2) & "  P/P"
            Label2.Text = CSng(Val(TextBox2.Text)) & "  rms"
        ElseIf (H = Form2.Text12.Text) Then
            Label1.Text = CSng((i - (i * 10 / 100)) * 1.414 * 2) & "  P/P"
            Label2.Text = CSng(i - (i * 10 / 100)) & "  rms"
        End If


        Vg = Val(Form2.Text11.Text)
        If (H > Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.414 * 2 * Vg)
        ElseIf (H = Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.414 * 2 * Vg) - 0.1
        End If

    End Sub

    ''' <summary>
    ''' KeyPress fires before the key reaches the text, so these results use the previous text.
    ''' TextBox2_TextChanged then recomputes them with the new text.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        ' The value returned by LePuCo replaces the typed character at the end of this handler.
        KeyAscii = LePuCo(KeyAscii)
        modificado = True

        H = Val(TextBox1.Text)
        i = Val(TextBox2.Text)
        j = Val(Label1.Text)
        If (H > Form2.Text12.Text) Then
            Label1.Text = CSng(Val(TextBox2.Text) * 1.41 * 2) & "  P/P"
            Label2.Text = CSng(Val(TextBox2.Text)) & "  rms"
        ElseIf (H = Form2.Text12.Text) Then
            Label1.Text = CSng((i - (i * 10 / 100)) * 1.41 * 2) & "  P/P"
            Label2.Text = CSng(i - (i * 10 / 100)) & "  rms"
        End If


        Vg = Val(Form2.Text11.Text)
        If (H > Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg)
        ElseIf (H = Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg) - 0.1
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        H = Val(TextBox1.Text)
        i = Val(TextBox2.Text)
        j = Val(Label1.Text)
        If (H > Form2.Text12.Text) Then
            Label1.Text = CSng(Val(TextBox2.Text) * 1.41) * 2 & "  P/P"
            Label2.Text = CSng(Val(TextBox2.Text)) & "  rms"
        ElseIf (H = Form2.Text12.Text) Then
            Label1.Text = CSng((i - (i * 10 / 100)) * 1.41 * 2) & "  P/P"
            Label2.Text = CSng(i - (i * 10 / 100)) & "  rms"
        End If

        Vg = Val(Form2.Text11.Text)
        If (H > Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg)
        ElseIf (H = Form2.Text12.Text) Then
            Label10.Text = CSng(i * 1.41 * 2 * Vg) - 0.1
        End If

        ' For example, i = 10 and Vg = 2 give Label10 = 56.4, so the half is 28.2. With Label9 =
        ' 30 and Label8 = 40, Ondagrande is shown.
        If (Val(Label10.Text) / 2 < Val(Label9.Text) And Val(Label10.Text) / 2 < Val(Label8.Text)) Then
            Ondagrande.Visible = True
            ogcorabarr.Visible = False
            Ondamasgrande.Visible = False
            oncortabajo.Visible = False
            ondcotarriba.Visible = False
            Exit Sub
        End If

        ' Half above Label9 but below Label8 selects oncortabajo.
        If (Val(Label10.Text) / 2 > Val(Label9.Text) And Val(Label10.Text) / 2 < Val(Label8.Text)) Then
            Ondagrande.Visible = False
            ogcorabarr.Visible = False
            Ondamasgrande.Visible = False
            oncortabajo.Visible = True
            ondcotarriba.Visible = False
            Exit Sub
        End If
        ' Half above both labels selects ogcorabarr.
        If (Val(Label10.Text) / 2 > Val(Label8.Text) And Val(Label10.Text) / 2 > Val(Label9.Text)) Then
            ogcorabarr.Visible = True
            Ondagrande.Visible = False
            Ondamasgrande.Visible = False
            oncortabajo.Visible = False
            ondcotarriba.Visible = False
            Exit Sub
        End If
        ' Half above Label8 but below Label9 selects ondcotarriba. A half exactly equal to either
        ' label matches no case and leaves the visibility as it was.
        If (Val(Label10.Text) / 2 > Val(Label8.Text) And Val(Label10.Text) / 2 < Val(Label9.Text)) Then
            ogcorabarr.Visible = False
            Ondagrande.Visible = False
            Ondamasgrande.Visible = False
            oncortabajo.Visible = False
            ondcotarriba.Visible = True
            Exit Sub
        End If
    End Sub

End Class
