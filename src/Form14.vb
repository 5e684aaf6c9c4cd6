' Titles this window and its frame from the shared language flags each time it activates, and
' places it at left 600 when it loads.
Option Strict Off
Option Explicit On
Partial Friend Class Form14
	Inherits System.Windows.Forms.Form
	
	Private Sub Form14_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		If fCastIng = True Then
			Me.Text = "   Resistor"
			Frame1.Text = "Normalized"
		ElseIf fCastIng = False Or portu = True Then 
			Me.Text = "  Resistores"
			Frame1.Text = "Normalizado"
		End If 
		Frame1.BackColor = Me.BackColor
	End Sub
	
	Private Sub Form14_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Me.Left = 600
		
	End Sub
	
	
End Class
