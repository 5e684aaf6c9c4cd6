<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form21
#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text23 As System.Windows.Forms.TextBox
    Public WithEvents SSCommand1 As System.Windows.Forms.Button
    Public WithEvents SSCommand2 As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Text22 As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse en el Diseñador de Windows Forms.  No lo modifique
    'en el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form21))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Text23 = New System.Windows.Forms.TextBox()
        Me.SSCommand1 = New System.Windows.Forms.Button()
        Me.SSCommand2 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Text22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text23
        '
        Me.Text23.AcceptsReturn = True
        Me.Text23.BackColor = System.Drawing.SystemColors.Window
        Me.Text23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text23.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text23.Location = New System.Drawing.Point(534, 0)
        Me.Text23.MaxLength = 20
        Me.Text23.Multiline = True
        Me.Text23.Name = "Text23"
        Me.Text23.ReadOnly = True
        Me.Text23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text23.Size = New System.Drawing.Size(249, 481)
        Me.Text23.TabIndex = 5
        Me.Text23.Text = resources.GetString("Text23.Text")
        Me.Text23.Visible = False
        '
        'SSCommand1
        '
        Me.SSCommand1.BackColor = System.Drawing.Color.White
        Me.SSCommand1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SSCommand1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SSCommand1.Location = New System.Drawing.Point(92, 457)
        Me.SSCommand1.Name = "SSCommand1"
        Me.SSCommand1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SSCommand1.Size = New System.Drawing.Size(129, 24)
        Me.SSCommand1.TabIndex = 4
        Me.SSCommand1.Text = "Para saber mäs..."
        Me.SSCommand1.UseVisualStyleBackColor = False
        '
        'SSCommand2
        '
        Me.SSCommand2.BackColor = System.Drawing.Color.White
        Me.SSCommand2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SSCommand2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SSCommand2.Location = New System.Drawing.Point(92, 457)
        Me.SSCommand2.Name = "SSCommand2"
        Me.SSCommand2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SSCommand2.Size = New System.Drawing.Size(129, 24)
        Me.SSCommand2.TabIndex = 3
        Me.SSCommand2.Text = "mas..."
        Me.SSCommand2.UseVisualStyleBackColor = False
        Me.SSCommand2.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(400, 8)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(249, 345)
        Me.Text1.TabIndex = 0
        Me.Text1.Text = resources.GetString("Text1.Text")
        Me.Text1.Visible = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(24, 200)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(249, 247)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 6
        Me.Image2.TabStop = False
        Me.Image2.Visible = False
        '
        'Image1
        '
        Me.Image1.BackColor = System.Drawing.Color.Transparent
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(249, 0)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(1000, 734)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 7
        Me.Image1.TabStop = False
        Me.Image1.Visible = False
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.White
        Me.Text22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Text22.Location = New System.Drawing.Point(0, 0)
        Me.Text22.Name = "Text22"
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text22.Size = New System.Drawing.Size(298, 454)
        Me.Text22.TabIndex = 1
        Me.Text22.Text = "         Emisor Común "
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 416)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Form21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(302, 498)
        Me.Controls.Add(Me.Text22)
        Me.Controls.Add(Me.Text23)
        Me.Controls.Add(Me.SSCommand1)
        Me.Controls.Add(Me.SSCommand2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(32, 61)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form21"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ayuda"
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
