<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Ondagrande = New System.Windows.Forms.PictureBox
        Me.Ondamasgrande = New System.Windows.Forms.PictureBox
        Me.ogcorabarr = New System.Windows.Forms.PictureBox
        Me.oncortabajo = New System.Windows.Forms.PictureBox
        Me.ondcotarriba = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ondagrande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ondamasgrande, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ogcorabarr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oncortabajo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ondcotarriba, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, -3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1223, 499)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(116, 218)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(65, 20)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(116, 169)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(65, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(1073, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "picopico"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(1087, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "eficaz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.Location = New System.Drawing.Point(124, 241)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Frecuency"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(126, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Volt rms"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(234, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "FA"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(113, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Generador de Señales"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(94, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Fuente de Alimentación"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(655, 102)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "ERL"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(654, 294)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Vce"
        '
        'Label10
        '
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(969, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 40)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Vpp"
        '
        'Ondagrande
        '
        Me.Ondagrande.BackColor = System.Drawing.Color.Transparent
        Me.Ondagrande.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ondagrande.Image = CType(resources.GetObject("Ondagrande.Image"), System.Drawing.Image)
        Me.Ondagrande.Location = New System.Drawing.Point(897, 71)
        Me.Ondagrande.Name = "Ondagrande"
        Me.Ondagrande.Size = New System.Drawing.Size(60, 58)
        Me.Ondagrande.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ondagrande.TabIndex = 13
        Me.Ondagrande.TabStop = False
        Me.Ondagrande.Visible = False
        '
        'Ondamasgrande
        '
        Me.Ondamasgrande.BackColor = System.Drawing.Color.Transparent
        Me.Ondamasgrande.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ondamasgrande.Image = CType(resources.GetObject("Ondamasgrande.Image"), System.Drawing.Image)
        Me.Ondamasgrande.Location = New System.Drawing.Point(900, 73)
        Me.Ondamasgrande.Name = "Ondamasgrande"
        Me.Ondamasgrande.Size = New System.Drawing.Size(60, 56)
        Me.Ondamasgrande.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ondamasgrande.TabIndex = 14
        Me.Ondamasgrande.TabStop = False
        Me.Ondamasgrande.Visible = False
        '
        'ogcorabarr
        '
        Me.ogcorabarr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ogcorabarr.Image = CType(resources.GetObject("ogcorabarr.Image"), System.Drawing.Image)
        Me.ogcorabarr.Location = New System.Drawing.Point(897, 71)
        Me.ogcorabarr.Name = "ogcorabarr"
        Me.ogcorabarr.Size = New System.Drawing.Size(63, 59)
        Me.ogcorabarr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ogcorabarr.TabIndex = 15
        Me.ogcorabarr.TabStop = False
        Me.ogcorabarr.Visible = False
        '
        'oncortabajo
        '
        Me.oncortabajo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.oncortabajo.Image = CType(resources.GetObject("oncortabajo.Image"), System.Drawing.Image)
        Me.oncortabajo.Location = New System.Drawing.Point(897, 71)
        Me.oncortabajo.Name = "oncortabajo"
        Me.oncortabajo.Size = New System.Drawing.Size(63, 59)
        Me.oncortabajo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.oncortabajo.TabIndex = 16
        Me.oncortabajo.TabStop = False
        Me.oncortabajo.Visible = False
        '
        'ondcotarriba
        '
        Me.ondcotarriba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ondcotarriba.Image = CType(resources.GetObject("ondcotarriba.Image"), System.Drawing.Image)
        Me.ondcotarriba.Location = New System.Drawing.Point(897, 71)
        Me.ondcotarriba.Name = "ondcotarriba"
        Me.ondcotarriba.Size = New System.Drawing.Size(63, 59)
        Me.ondcotarriba.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ondcotarriba.TabIndex = 17
        Me.ondcotarriba.TabStop = False
        Me.ondcotarriba.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(975, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Vpp"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(52, 293)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 107)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Label12"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1215, 495)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ondcotarriba)
        Me.Controls.Add(Me.oncortabajo)
        Me.Controls.Add(Me.ogcorabarr)
        Me.Controls.Add(Me.Ondamasgrande)
        Me.Controls.Add(Me.Ondagrande)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "Form4"
        Me.Text = "Prueba de osciloscopio"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ondagrande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ondamasgrande, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ogcorabarr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oncortabajo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ondcotarriba, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Ondagrande As System.Windows.Forms.PictureBox
    Friend WithEvents Ondamasgrande As System.Windows.Forms.PictureBox
    Friend WithEvents ogcorabarr As System.Windows.Forms.PictureBox
    Friend WithEvents oncortabajo As System.Windows.Forms.PictureBox
    Friend WithEvents ondcotarriba As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
