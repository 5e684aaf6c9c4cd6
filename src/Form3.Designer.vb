<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents SSCommand1 As System.Windows.Forms.Button
	Public WithEvents SSCommand2 As System.Windows.Forms.Button
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents Text23 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Text22 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
		Me.SSCommand1 = New System.Windows.Forms.Button
		Me.SSCommand2 = New System.Windows.Forms.Button
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.Text23 = New System.Windows.Forms.TextBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Text22 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'SSCommand1
		'
		Me.SSCommand1.BackColor = System.Drawing.SystemColors.Control
		Me.SSCommand1.Cursor = System.Windows.Forms.Cursors.Default
		Me.SSCommand1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SSCommand1.Location = New System.Drawing.Point(92, 457)
		Me.SSCommand1.Name = "SSCommand1"
		Me.SSCommand1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SSCommand1.Size = New System.Drawing.Size(129, 24)
		Me.SSCommand1.TabIndex = 6
		Me.SSCommand1.Text = "Para saber mäs..."
		Me.SSCommand1.UseVisualStyleBackColor = False
		'
		'SSCommand2
		'
		Me.SSCommand2.BackColor = System.Drawing.SystemColors.Control
		Me.SSCommand2.Cursor = System.Windows.Forms.Cursors.Default
		Me.SSCommand2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SSCommand2.Location = New System.Drawing.Point(92, 457)
		Me.SSCommand2.Name = "SSCommand2"
		Me.SSCommand2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SSCommand2.Size = New System.Drawing.Size(129, 24)
		Me.SSCommand2.TabIndex = 5
		Me.SSCommand2.Text = "mas..."
		Me.SSCommand2.UseVisualStyleBackColor = False
		Me.SSCommand2.Visible = False
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(24, 200)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(249, 247)
		Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Image2.TabIndex = 7
		Me.Image2.TabStop = False
		Me.Image2.Visible = False
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.SystemColors.Window
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text23.Location = New System.Drawing.Point(477, 12)
        Me.Text23.MaxLength = 20
        Me.Text23.Multiline = True
        Me.Text23.Name = "Text23"
        Me.Text23.ReadOnly = True
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text23.Size = New System.Drawing.Size(249, 481)
        Me.Text23.TabIndex = 9
        Me.Text23.Text = resources.GetString("Text23.Text")
        Me.Text23.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(343, 20)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(249, 345)
        Me.Text1.TabIndex = 8
        Me.Text1.Text = resources.GetString("Text1.Text")
        Me.Text1.Visible = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(249, 0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(1000, 734)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 10
        Me.Image1.TabStop = False
        Me.Image1.Visible = False
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.Transparent
        Me.Text22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Text22.Location = New System.Drawing.Point(1, 0)
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(321, 481)
        Me.Text22.TabIndex = 11
        Me.Text22.Text = "         Emisor Común "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(321, 449)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Not available"
        Me.Label1.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 523)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.SSCommand1)
        Me.Controls.Add(Me.SSCommand2)
        Me.Controls.Add(Me.Text22)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Text23)
        Me.Controls.Add(Me.Text1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 0)
        Me.Name = "Form3"
        Me.Text = "Ajuda"
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
