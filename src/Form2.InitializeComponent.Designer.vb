Partial Class Form2
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Picture4 = New System.Windows.Forms.PictureBox
        Me.Picture6 = New System.Windows.Forms.PictureBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Picture5 = New System.Windows.Forms.PictureBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Picture11 = New System.Windows.Forms.PictureBox
        Me.Picture10 = New System.Windows.Forms.PictureBox
        Me.Picture7 = New System.Windows.Forms.PictureBox
        Me.Picture2 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.Text20 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.image2 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.SSPanel1 = New System.Windows.Forms.Label
        Me.SSCommand1 = New System.Windows.Forms.PictureBox
        Me.SSCommand3 = New System.Windows.Forms.PictureBox
        Me.statu36 = New System.Windows.Forms.Label
        Me.sta5 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.status40 = New System.Windows.Forms.Label
        Me.status1 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.statu72 = New System.Windows.Forms.Label
        Me.statu21 = New System.Windows.Forms.Label
        Me.statu35 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.sta4 = New System.Windows.Forms.Label
        Me.sta3 = New System.Windows.Forms.Label
        Me.sta2 = New System.Windows.Forms.Label
        Me.sta1 = New System.Windows.Forms.Label
        Me.statu71 = New System.Windows.Forms.Label
        Me.statu62 = New System.Windows.Forms.Label
        Me.statu33 = New System.Windows.Forms.Label
        Me.statu32 = New System.Windows.Forms.Label
        Me.statu31 = New System.Windows.Forms.Label
        Me.statu30 = New System.Windows.Forms.Label
        Me.statu25 = New System.Windows.Forms.Label
        Me.statu24 = New System.Windows.Forms.Label
        Me.statu23 = New System.Windows.Forms.Label
        Me.statu22 = New System.Windows.Forms.Label
        Me.ER = New System.Windows.Forms.Label
        Me.statu19 = New System.Windows.Forms.Label
        Me.statu18 = New System.Windows.Forms.Label
        Me.statu17 = New System.Windows.Forms.Label
        Me.VRes = New System.Windows.Forms.Label
        Me.res = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Tipo = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Voltaje = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.statu61 = New System.Windows.Forms.Label
        Me.Boost = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.STA70 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSCommand1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SSCommand3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture4
        '
        Me.Picture4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture4.Enabled = False
        Me.Picture4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture4.Image = CType(resources.GetObject("Picture4.Image"), System.Drawing.Image)
        Me.Picture4.Location = New System.Drawing.Point(600, 4)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture4.Size = New System.Drawing.Size(25, 25)
        Me.Picture4.TabIndex = 84
        Me.Picture4.TabStop = False
        '
        'Picture6
        '
        Me.Picture6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture6.Enabled = False
        Me.Picture6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture6.Image = CType(resources.GetObject("Picture6.Image"), System.Drawing.Image)
        Me.Picture6.Location = New System.Drawing.Point(552, 4)
        Me.Picture6.Name = "Picture6"
        Me.Picture6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture6.Size = New System.Drawing.Size(25, 25)
        Me.Picture6.TabIndex = 73
        Me.Picture6.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(374, 216)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(54, 121)
        Me.Picture3.TabIndex = 60
        Me.Picture3.TabStop = False
        Me.Picture3.Visible = False
        '
        'Picture5
        '
        Me.Picture5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture5.Image = CType(resources.GetObject("Picture5.Image"), System.Drawing.Image)
        Me.Picture5.Location = New System.Drawing.Point(374, 80)
        Me.Picture5.Name = "Picture5"
        Me.Picture5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture5.Size = New System.Drawing.Size(54, 131)
        Me.Picture5.TabIndex = 61
        Me.Picture5.TabStop = False
        Me.Picture5.Visible = False
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.Location = New System.Drawing.Point(464, 368)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text21.Size = New System.Drawing.Size(65, 20)
        Me.Text21.TabIndex = 76
        Me.Text21.Text = "  - Es = 20 V"
        Me.Text21.Visible = False
        '
        'Picture11
        '
        Me.Picture11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture11.Image = CType(resources.GetObject("Picture11.Image"), System.Drawing.Image)
        Me.Picture11.Location = New System.Drawing.Point(576, 4)
        Me.Picture11.Name = "Picture11"
        Me.Picture11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture11.Size = New System.Drawing.Size(25, 25)
        Me.Picture11.TabIndex = 75
        Me.Picture11.TabStop = False
        '
        'Picture10
        '
        Me.Picture10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture10.Image = CType(resources.GetObject("Picture10.Image"), System.Drawing.Image)
        Me.Picture10.Location = New System.Drawing.Point(576, 4)
        Me.Picture10.Name = "Picture10"
        Me.Picture10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture10.Size = New System.Drawing.Size(25, 25)
        Me.Picture10.TabIndex = 74
        Me.Picture10.TabStop = False
        '
        'Picture7
        '
        Me.Picture7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture7.Image = CType(resources.GetObject("Picture7.Image"), System.Drawing.Image)
        Me.Picture7.Location = New System.Drawing.Point(528, 4)
        Me.Picture7.Name = "Picture7"
        Me.Picture7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture7.Size = New System.Drawing.Size(25, 25)
        Me.Picture7.TabIndex = 59
        Me.Picture7.TabStop = False
        Me.Picture7.Visible = False
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(528, 4)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture2.Size = New System.Drawing.Size(25, 25)
        Me.Picture2.TabIndex = 58
        Me.Picture2.TabStop = False
        Me.Picture2.Visible = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(552, 4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(25, 25)
        Me.Picture1.TabIndex = 56
        Me.Picture1.TabStop = False
        Me.Picture1.Visible = False
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Window
        Me.Text19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.Enabled = False
        Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.Location = New System.Drawing.Point(312, 88)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text19.Size = New System.Drawing.Size(41, 20)
        Me.Text19.TabIndex = 47
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.Enabled = False
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(312, 304)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text18.Size = New System.Drawing.Size(41, 20)
        Me.Text18.TabIndex = 45
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.Enabled = False
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(432, 88)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text17.Size = New System.Drawing.Size(41, 20)
        Me.Text17.TabIndex = 43
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.Color.White
        Me.Text16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.Enabled = False
        Me.Text16.ForeColor = System.Drawing.Color.Red
        Me.Text16.Location = New System.Drawing.Point(552, 56)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text16.Size = New System.Drawing.Size(49, 20)
        Me.Text16.TabIndex = 41
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Enabled = False
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(424, 304)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text15.Size = New System.Drawing.Size(49, 20)
        Me.Text15.TabIndex = 33
        Me.Text15.Tag = "0"
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Enabled = False
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(152, 368)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text14.Size = New System.Drawing.Size(49, 20)
        Me.Text14.TabIndex = 31
        Me.Text14.Text = "0.07"
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Enabled = False
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(152, 344)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.Size = New System.Drawing.Size(49, 20)
        Me.Text13.TabIndex = 30
        Me.Text13.Text = "1"
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.Enabled = False
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(152, 320)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text12.Size = New System.Drawing.Size(49, 20)
        Me.Text12.TabIndex = 29
        Me.Text12.Text = "20"
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.Enabled = False
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(152, 296)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text11.Size = New System.Drawing.Size(49, 20)
        Me.Text11.TabIndex = 28
        Me.Text11.Text = "5"
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.Enabled = False
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(152, 272)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text10.Size = New System.Drawing.Size(49, 20)
        Me.Text10.TabIndex = 27
        Me.Text10.Text = "10"
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.Enabled = False
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(152, 248)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(49, 20)
        Me.Text9.TabIndex = 26
        Me.Text9.Tag = "0"
        Me.Text9.Text = "10"
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Enabled = False
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(152, 224)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text8.Size = New System.Drawing.Size(49, 20)
        Me.Text8.TabIndex = 25
        Me.Text8.Tag = "4"
        Me.Text8.Text = "1"
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Enabled = False
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(152, 88)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text7.Size = New System.Drawing.Size(49, 20)
        Me.Text7.TabIndex = 18
        Me.Text7.Text = "0.6"
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Enabled = False
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(152, 64)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text6.Size = New System.Drawing.Size(49, 20)
        Me.Text6.TabIndex = 16
        Me.Text6.Text = "100"
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Enabled = False
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(152, 40)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(49, 20)
        Me.Text5.TabIndex = 15
        Me.Text5.Text = "25"
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Enabled = False
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(152, 16)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(49, 20)
        Me.Text2.TabIndex = 14
        Me.Text2.Tag = "2"
        Me.Text2.Text = "80"
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(152, 176)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(49, 20)
        Me.Text4.TabIndex = 6
        Me.Text4.Tag = "3"
        Me.Text4.Text = "2.5"
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(152, 152)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(49, 20)
        Me.Text3.TabIndex = 5
        Me.Text3.Tag = "2"
        Me.Text3.Text = "75"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(152, 128)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(49, 20)
        Me.Text1.TabIndex = 3
        Me.Text1.Tag = "0"
        Me.Text1.Text = "10"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(632, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(92, 13)
        Me.Label22.TabIndex = 85
        Me.Label22.Text = "Botones Inactivos"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(616, 248)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(41, 17)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Eopp"
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
        Me.Image5.Location = New System.Drawing.Point(632, 128)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(25, 25)
        Me.Image5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image5.TabIndex = 86
        Me.Image5.TabStop = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(632, 128)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(25, 25)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 87
        Me.Image4.TabStop = False
        Me.Image4.Visible = False
        '
        'Text20
        '
        Me.Text20.BackColor = System.Drawing.Color.Transparent
        Me.Text20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Text20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Text20.Location = New System.Drawing.Point(496, 256)
        Me.Text20.Name = "Text20"
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text20.Size = New System.Drawing.Size(81, 25)
        Me.Text20.TabIndex = 83
        Me.Text20.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(16, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(129, 17)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = " Delta QIc        ( *C )"
        '
        'image2
        '
        Me.image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.image2.Image = CType(resources.GetObject("image2.Image"), System.Drawing.Image)
        Me.image2.Location = New System.Drawing.Point(413, 272)
        Me.image2.Name = "image2"
        Me.image2.Size = New System.Drawing.Size(72, 10)
        Me.image2.TabIndex = 88
        Me.image2.TabStop = False
        Me.image2.Visible = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(629, 161)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(31, 31)
        Me.Image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image3.TabIndex = 89
        Me.Image3.TabStop = False
        '
        'SSPanel1
        '
        Me.SSPanel1.AutoSize = True
        Me.SSPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SSPanel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SSPanel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSPanel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SSPanel1.Location = New System.Drawing.Point(8, 408)
        Me.SSPanel1.Name = "SSPanel1"
        Me.SSPanel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SSPanel1.Size = New System.Drawing.Size(39, 14)
        Me.SSPanel1.TabIndex = 81
        Me.SSPanel1.Text = "Label5"
        Me.SSPanel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'SSCommand1
        '
        Me.SSCommand1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SSCommand1.Image = CType(resources.GetObject("SSCommand1.Image"), System.Drawing.Image)
        Me.SSCommand1.Location = New System.Drawing.Point(594, 161)
        Me.SSCommand1.Name = "SSCommand1"
        Me.SSCommand1.Size = New System.Drawing.Size(31, 31)
        Me.SSCommand1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SSCommand1.TabIndex = 92
        Me.SSCommand1.TabStop = False
        '
        'SSCommand3
        '
        Me.SSCommand3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SSCommand3.Image = CType(resources.GetObject("SSCommand3.Image"), System.Drawing.Image)
        Me.SSCommand3.Location = New System.Drawing.Point(594, 124)
        Me.SSCommand3.Name = "SSCommand3"
        Me.SSCommand3.Size = New System.Drawing.Size(31, 31)
        Me.SSCommand3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SSCommand3.TabIndex = 93
        Me.SSCommand3.TabStop = False
        Me.SSCommand3.Tag = "0"
        '
        'statu36
        '
        Me.statu36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.statu36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu36.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu36.Location = New System.Drawing.Point(435, 136)
        Me.statu36.Name = "statu36"
        Me.statu36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu36.Size = New System.Drawing.Size(137, 81)
        Me.statu36.TabIndex = 55
        Me.statu36.Text = "Rlac"
        Me.statu36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.statu36.Visible = False
        '
        'sta5
        '
        Me.sta5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sta5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sta5.Cursor = System.Windows.Forms.Cursors.Default
        Me.sta5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sta5.Location = New System.Drawing.Point(427, 112)
        Me.sta5.Name = "sta5"
        Me.sta5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sta5.Size = New System.Drawing.Size(153, 105)
        Me.sta5.TabIndex = 71
        Me.sta5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.sta5.Visible = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(352, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(121, 73)
        Me.Label21.TabIndex = 79
        Me.Label21.Text = "Label21"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label21.Visible = False
        '
        'status40
        '
        Me.status40.BackColor = System.Drawing.Color.Black
        Me.status40.Cursor = System.Windows.Forms.Cursors.Default
        Me.status40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status40.ForeColor = System.Drawing.Color.White
        Me.status40.Location = New System.Drawing.Point(232, 280)
        Me.status40.Name = "status40"
        Me.status40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.status40.Size = New System.Drawing.Size(353, 57)
        Me.status40.TabIndex = 62
        Me.status40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.status40.Visible = False
        '
        'status1
        '
        Me.status1.AutoSize = True
        Me.status1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.status1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.status1.Cursor = System.Windows.Forms.Cursors.Default
        Me.status1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.status1.Location = New System.Drawing.Point(313, 470)
        Me.status1.Name = "status1"
        Me.status1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.status1.Size = New System.Drawing.Size(2, 16)
        Me.status1.TabIndex = 17
        Me.status1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(463, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(57, 17)
        Me.Label24.TabIndex = 80
        Me.Label24.Visible = False
        '
        'statu72
        '
        Me.statu72.BackColor = System.Drawing.Color.Transparent
        Me.statu72.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.statu72.Location = New System.Drawing.Point(376, 48)
        Me.statu72.Name = "statu72"
        Me.statu72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu72.Size = New System.Drawing.Size(57, 25)
        Me.statu72.TabIndex = 65
        Me.statu72.Text = "Cbp2"
        Me.statu72.Visible = False
        '
        'statu21
        '
        Me.statu21.BackColor = System.Drawing.SystemColors.Window
        Me.statu21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu21.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.statu21.Location = New System.Drawing.Point(544, 80)
        Me.statu21.Name = "statu21"
        Me.statu21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu21.Size = New System.Drawing.Size(97, 33)
        Me.statu21.TabIndex = 42
        Me.statu21.Text = "Es"
        Me.statu21.Visible = False
        '
        'statu35
        '
        Me.statu35.BackColor = System.Drawing.Color.Transparent
        Me.statu35.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu35.Location = New System.Drawing.Point(600, 272)
        Me.statu35.Name = "statu35"
        Me.statu35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu35.Size = New System.Drawing.Size(41, 41)
        Me.statu35.TabIndex = 54
        Me.statu35.Text = "Rlw"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(352, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(33, 73)
        Me.Label20.TabIndex = 78
        Me.Label20.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(608, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(121, 33)
        Me.Label19.TabIndex = 77
        Me.Label19.Text = "Tension negativa de fuente (Ebias)"
        Me.Label19.Visible = False
        '
        'sta4
        '
        Me.sta4.BackColor = System.Drawing.Color.Transparent
        Me.sta4.Cursor = System.Windows.Forms.Cursors.Default
        Me.sta4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sta4.Location = New System.Drawing.Point(312, 64)
        Me.sta4.Name = "sta4"
        Me.sta4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sta4.Size = New System.Drawing.Size(33, 17)
        Me.sta4.TabIndex = 70
        Me.sta4.Text = "Rb1"
        Me.sta4.Visible = False
        '
        'sta3
        '
        Me.sta3.BackColor = System.Drawing.Color.Transparent
        Me.sta3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sta3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sta3.Location = New System.Drawing.Point(312, 280)
        Me.sta3.Name = "sta3"
        Me.sta3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sta3.Size = New System.Drawing.Size(33, 17)
        Me.sta3.TabIndex = 69
        Me.sta3.Text = "Rb2"
        Me.sta3.Visible = False
        '
        'sta2
        '
        Me.sta2.BackColor = System.Drawing.Color.Transparent
        Me.sta2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sta2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sta2.Location = New System.Drawing.Point(440, 64)
        Me.sta2.Name = "sta2"
        Me.sta2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sta2.Size = New System.Drawing.Size(25, 25)
        Me.sta2.TabIndex = 68
        Me.sta2.Text = "RL "
        Me.sta2.Visible = False
        '
        'sta1
        '
        Me.sta1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sta1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sta1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.sta1.Location = New System.Drawing.Point(424, 264)
        Me.sta1.Name = "sta1"
        Me.sta1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sta1.Size = New System.Drawing.Size(49, 33)
        Me.sta1.TabIndex = 67
        Me.sta1.Text = "Res  (ohms)"
        Me.sta1.Visible = False
        '
        'statu71
        '
        Me.statu71.BackColor = System.Drawing.Color.Transparent
        Me.statu71.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.statu71.Location = New System.Drawing.Point(376, 336)
        Me.statu71.Name = "statu71"
        Me.statu71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu71.Size = New System.Drawing.Size(65, 49)
        Me.statu71.TabIndex = 66
        Me.statu71.Text = "Cbp1"
        Me.statu71.Visible = False
        '
        'statu62
        '
        Me.statu62.BackColor = System.Drawing.Color.Transparent
        Me.statu62.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu62.ForeColor = System.Drawing.Color.Blue
        Me.statu62.Location = New System.Drawing.Point(272, 240)
        Me.statu62.Name = "statu62"
        Me.statu62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu62.Size = New System.Drawing.Size(89, 25)
        Me.statu62.TabIndex = 64
        Me.statu62.Visible = False
        '
        'statu33
        '
        Me.statu33.BackColor = System.Drawing.Color.Transparent
        Me.statu33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu33.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu33.Location = New System.Drawing.Point(528, 176)
        Me.statu33.Name = "statu33"
        Me.statu33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu33.Size = New System.Drawing.Size(41, 17)
        Me.statu33.TabIndex = 53
        Me.statu33.Text = "Label10"
        Me.statu33.Visible = False
        '
        'statu32
        '
        Me.statu32.BackColor = System.Drawing.Color.Transparent
        Me.statu32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu32.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu32.Location = New System.Drawing.Point(320, 192)
        Me.statu32.Name = "statu32"
        Me.statu32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu32.Size = New System.Drawing.Size(41, 17)
        Me.statu32.TabIndex = 52
        Me.statu32.Text = "Label10"
        Me.statu32.Visible = False
        '
        'statu31
        '
        Me.statu31.BackColor = System.Drawing.Color.Transparent
        Me.statu31.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.statu31.Location = New System.Drawing.Point(216, 154)
        Me.statu31.Name = "statu31"
        Me.statu31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu31.Size = New System.Drawing.Size(129, 25)
        Me.statu31.TabIndex = 51
        Me.statu31.Text = "Z"
        Me.statu31.Visible = False
        '
        'statu30
        '
        Me.statu30.BackColor = System.Drawing.Color.Transparent
        Me.statu30.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu30.ForeColor = System.Drawing.Color.Red
        Me.statu30.Location = New System.Drawing.Point(312, 112)
        Me.statu30.Name = "statu30"
        Me.statu30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu30.Size = New System.Drawing.Size(41, 25)
        Me.statu30.TabIndex = 50
        Me.statu30.Visible = False
        '
        'statu25
        '
        Me.statu25.BackColor = System.Drawing.Color.Transparent
        Me.statu25.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu25.Location = New System.Drawing.Point(472, 192)
        Me.statu25.Name = "statu25"
        Me.statu25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu25.Size = New System.Drawing.Size(97, 49)
        Me.statu25.TabIndex = 48
        Me.statu25.Text = "Eq"
        Me.statu25.Visible = False
        '
        'statu24
        '
        Me.statu24.BackColor = System.Drawing.Color.Transparent
        Me.statu24.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu24.Location = New System.Drawing.Point(209, 55)
        Me.statu24.Name = "statu24"
        Me.statu24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu24.Size = New System.Drawing.Size(97, 82)
        Me.statu24.TabIndex = 49
        Me.statu24.Text = "ERb1 y Rb1"
        Me.statu24.Visible = False
        '
        'statu23
        '
        Me.statu23.BackColor = System.Drawing.Color.Transparent
        Me.statu23.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu23.Location = New System.Drawing.Point(264, 328)
        Me.statu23.Name = "statu23"
        Me.statu23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu23.Size = New System.Drawing.Size(89, 41)
        Me.statu23.TabIndex = 46
        Me.statu23.Text = "Rint y B x Res y Erb1"
        Me.statu23.Visible = False
        '
        'statu22
        '
        Me.statu22.BackColor = System.Drawing.Color.Transparent
        Me.statu22.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu22.Location = New System.Drawing.Point(288, 264)
        Me.statu22.Name = "statu22"
        Me.statu22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu22.Size = New System.Drawing.Size(89, 40)
        Me.statu22.TabIndex = 44
        Me.statu22.Text = "Resit base"
        Me.statu22.Visible = False
        '
        'ER
        '
        Me.ER.BackColor = System.Drawing.Color.Transparent
        Me.ER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ER.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ER.ForeColor = System.Drawing.Color.Red
        Me.ER.Location = New System.Drawing.Point(432, 112)
        Me.ER.Name = "ER"
        Me.ER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ER.Size = New System.Drawing.Size(41, 32)
        Me.ER.TabIndex = 40
        Me.ER.Visible = False
        '
        'statu19
        '
        Me.statu19.BackColor = System.Drawing.Color.Transparent
        Me.statu19.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.statu19.Location = New System.Drawing.Point(408, 56)
        Me.statu19.Name = "statu19"
        Me.statu19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu19.Size = New System.Drawing.Size(73, 27)
        Me.statu19.TabIndex = 39
        Me.statu19.Visible = False
        '
        'statu18
        '
        Me.statu18.BackColor = System.Drawing.Color.White
        Me.statu18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu18.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu18.ForeColor = System.Drawing.Color.Black
        Me.statu18.Location = New System.Drawing.Point(552, 80)
        Me.statu18.Name = "statu18"
        Me.statu18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu18.Size = New System.Drawing.Size(81, 33)
        Me.statu18.TabIndex = 38
        Me.statu18.Text = "  Rlac"
        '
        'statu17
        '
        Me.statu17.BackColor = System.Drawing.SystemColors.Window
        Me.statu17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.statu17.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu17.ForeColor = System.Drawing.Color.Black
        Me.statu17.Location = New System.Drawing.Point(376, 232)
        Me.statu17.Name = "statu17"
        Me.statu17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu17.Size = New System.Drawing.Size(65, 33)
        Me.statu17.TabIndex = 37
        Me.statu17.Text = "   R'e"
        '
        'VRes
        '
        Me.VRes.BackColor = System.Drawing.Color.Transparent
        Me.VRes.Cursor = System.Windows.Forms.Cursors.Default
        Me.VRes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRes.ForeColor = System.Drawing.Color.Red
        Me.VRes.Location = New System.Drawing.Point(440, 328)
        Me.VRes.Name = "VRes"
        Me.VRes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VRes.Size = New System.Drawing.Size(41, 32)
        Me.VRes.TabIndex = 34
        '
        'res
        '
        Me.res.BackColor = System.Drawing.Color.Transparent
        Me.res.Cursor = System.Windows.Forms.Cursors.Default
        Me.res.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res.ForeColor = System.Drawing.Color.Black
        Me.res.Location = New System.Drawing.Point(400, 280)
        Me.res.Name = "res"
        Me.res.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.res.Size = New System.Drawing.Size(81, 25)
        Me.res.TabIndex = 32
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(16, 368)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(129, 17)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = " Ein             ( V r.m.s. )"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(16, 344)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(129, 17)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = " Eopp            ( Vpp )"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(16, 320)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(129, 17)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = " Fo                 ( Hz )"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(16, 296)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(129, 17)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = " Vg"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(16, 272)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(129, 17)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = " S"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(16, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(129, 17)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = " RLw         ( Kohms )"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(16, 224)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(129, 17)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = " QIc               ( mA )"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(16, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(145, 17)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = " Parametros del circuito"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Blue
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(153, 17)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Parametros del transistor"
        '
        'Tipo
        '
        Me.Tipo.BackColor = System.Drawing.Color.Transparent
        Me.Tipo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tipo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tipo.Location = New System.Drawing.Point(16, 88)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tipo.Size = New System.Drawing.Size(129, 17)
        Me.Tipo.TabIndex = 11
        Me.Tipo.Text = "  Si / Ge              (Volt)"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(16, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(129, 17)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = " Ic  (max)            ( mA )"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(16, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(129, 17)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = " Ec  (max)            ( V )"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(129, 17)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = " Beta"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(16, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(129, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = " /\Vbe            ( mV )"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(16, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(129, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = " T*                   ( *C )"
        '
        'Voltaje
        '
        Me.Voltaje.BackColor = System.Drawing.SystemColors.Window
        Me.Voltaje.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Voltaje.Cursor = System.Windows.Forms.Cursors.Default
        Me.Voltaje.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Voltaje.Location = New System.Drawing.Point(152, 200)
        Me.Voltaje.Name = "Voltaje"
        Me.Voltaje.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Voltaje.Size = New System.Drawing.Size(49, 24)
        Me.Voltaje.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(16, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(129, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = " Eres             (Volt)"
        '
        'statu61
        '
        Me.statu61.BackColor = System.Drawing.Color.Transparent
        Me.statu61.Cursor = System.Windows.Forms.Cursors.Default
        Me.statu61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statu61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.statu61.Location = New System.Drawing.Point(207, 145)
        Me.statu61.Name = "statu61"
        Me.statu61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.statu61.Size = New System.Drawing.Size(153, 40)
        Me.statu61.TabIndex = 63
        Me.statu61.Visible = False
        '
        'Boost
        '
        Me.Boost.AutoSize = True
        Me.Boost.BackColor = System.Drawing.Color.Transparent
        Me.Boost.Cursor = System.Windows.Forms.Cursors.Default
        Me.Boost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Boost.ForeColor = System.Drawing.Color.Red
        Me.Boost.Location = New System.Drawing.Point(544, 88)
        Me.Boost.Name = "Boost"
        Me.Boost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Boost.Size = New System.Drawing.Size(85, 14)
        Me.Boost.TabIndex = 57
        Me.Boost.Text = "Bootstrapping"
        Me.Boost.Visible = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(236, 32)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(381, 361)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 94
        Me.Image1.TabStop = False
        '
        'STA70
        '
        Me.STA70.AutoSize = True
        Me.STA70.BackColor = System.Drawing.Color.Transparent
        Me.STA70.Cursor = System.Windows.Forms.Cursors.Default
        Me.STA70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STA70.ForeColor = System.Drawing.Color.Black
        Me.STA70.Location = New System.Drawing.Point(0, 440)
        Me.STA70.Name = "STA70"
        Me.STA70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.STA70.Size = New System.Drawing.Size(201, 14)
        Me.STA70.TabIndex = 72
        Me.STA70.Text = "   Mueva el Mouse y encontrara ayuda..."
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(264, 284)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(25, 17)
        Me.Label10.TabIndex = 36
        Me.Label10.Text = "Ein"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(634, 196)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 95
        Me.PictureBox1.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(686, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 97
        Me.Label23.Text = "Gracias"
        Me.Label23.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1057, 379)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 100
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(963, 379)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 99
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(868, 379)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(56, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 98
        Me.PictureBox4.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(927, 426)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 13)
        Me.Label25.TabIndex = 107
        Me.Label25.Text = "Formato Decimal es coma"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(735, 200)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(547, 155)
        Me.Label27.TabIndex = 105
        Me.Label27.Text = "Didactica del programa"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Segoe Print", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(694, 162)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(615, 50)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "Amplificador Clase A, realimentado por corriente, polarizado por Base"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Segoe Print", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(806, 115)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(399, 36)
        Me.Label29.TabIndex = 103
        Me.Label29.Text = "Diseño de Circuitos con Transistores"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Segoe Print", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.Location = New System.Drawing.Point(677, -25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(686, 138)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "     CCT"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(864, 373)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(67, 43)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 108
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(959, 373)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(67, 43)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 109
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(1054, 374)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(63, 42)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 110
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(611, 491)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 31)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 114
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(602, 499)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(31, 14)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 113
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(611, 491)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(14, 31)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 112
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(603, 499)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(31, 14)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 111
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(962, 450)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(45, 13)
        Me.Label26.TabIndex = 117
        Me.Label26.Text = "Label26"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(408, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 25)
        Me.Button2.TabIndex = 118
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(962, 491)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 13)
        Me.Label31.TabIndex = 119
        Me.Label31.Text = "http://www.circuit-author.example"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(688, 280)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 20)
        Me.TextBox1.TabIndex = 120
        Me.TextBox1.Text = "1000"
        Me.TextBox1.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(526, 1)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 121
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(600, 1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(28, 28)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 122
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(688, 303)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 20)
        Me.TextBox2.TabIndex = 123
        Me.TextBox2.Text = "1000"
        Me.TextBox2.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(670, 562)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.statu61)
        Me.Controls.Add(Me.statu31)
        Me.Controls.Add(Me.statu24)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.STA70)
        Me.Controls.Add(Me.Picture4)
        Me.Controls.Add(Me.Picture6)
        Me.Controls.Add(Me.Picture3)
        Me.Controls.Add(Me.Picture5)
        Me.Controls.Add(Me.Text21)
        Me.Controls.Add(Me.Picture11)
        Me.Controls.Add(Me.Picture10)
        Me.Controls.Add(Me.Picture7)
        Me.Controls.Add(Me.Picture2)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Text19)
        Me.Controls.Add(Me.Text18)
        Me.Controls.Add(Me.Text17)
        Me.Controls.Add(Me.Text16)
        Me.Controls.Add(Me.Text15)
        Me.Controls.Add(Me.Text14)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.Text12)
        Me.Controls.Add(Me.Text11)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Image5)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Text20)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.image2)
        Me.Controls.Add(Me.SSPanel1)
        Me.Controls.Add(Me.SSCommand1)
        Me.Controls.Add(Me.SSCommand3)
        Me.Controls.Add(Me.statu36)
        Me.Controls.Add(Me.sta5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.status40)
        Me.Controls.Add(Me.status1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.statu72)
        Me.Controls.Add(Me.statu21)
        Me.Controls.Add(Me.statu35)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.sta4)
        Me.Controls.Add(Me.sta3)
        Me.Controls.Add(Me.sta2)
        Me.Controls.Add(Me.sta1)
        Me.Controls.Add(Me.statu71)
        Me.Controls.Add(Me.statu62)
        Me.Controls.Add(Me.statu33)
        Me.Controls.Add(Me.statu32)
        Me.Controls.Add(Me.statu30)
        Me.Controls.Add(Me.statu25)
        Me.Controls.Add(Me.statu23)
        Me.Controls.Add(Me.statu22)
        Me.Controls.Add(Me.ER)
        Me.Controls.Add(Me.statu19)
        Me.Controls.Add(Me.statu18)
        Me.Controls.Add(Me.statu17)
        Me.Controls.Add(Me.VRes)
        Me.Controls.Add(Me.res)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Tipo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Voltaje)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Boost)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 20)
        Me.Name = "Form2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CCT"
        CType(Me.Picture4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSCommand1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SSCommand3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
