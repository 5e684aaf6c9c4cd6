Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents mnuEmCom As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCirc As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents sep As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuSalir2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuArchivo As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEsp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuid As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents sep2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    '----------------------------------------------------------------------------
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIForm1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuArchivo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCirc = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEmCom = New System.Windows.Forms.ToolStripMenuItem
        Me.PotenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.sep = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSalir2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuid = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEsp = New System.Windows.Forms.ToolStripMenuItem
        Me.sep2 = New System.Windows.Forms.ToolStripSeparator
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArchivo, Me.mnuOp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(687, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnuArchivo
        '
        Me.mnuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCirc, Me.sep, Me.mnuSalir2})
        Me.mnuArchivo.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuArchivo.Name = "mnuArchivo"
        Me.mnuArchivo.Size = New System.Drawing.Size(63, 20)
        Me.mnuArchivo.Text = "&Archivo "
        '
        'mnuCirc
        '
        Me.mnuCirc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEmCom, Me.PotenciaToolStripMenuItem})
        Me.mnuCirc.Name = "mnuCirc"
        Me.mnuCirc.Size = New System.Drawing.Size(152, 22)
        Me.mnuCirc.Text = "&Nuevos"
        '
        'mnuEmCom
        '
        Me.mnuEmCom.Image = CType(resources.GetObject("mnuEmCom.Image"), System.Drawing.Image)
        Me.mnuEmCom.Name = "mnuEmCom"
        Me.mnuEmCom.Size = New System.Drawing.Size(153, 22)
        Me.mnuEmCom.Text = "Emisor Común"
        '
        'PotenciaToolStripMenuItem
        '
        Me.PotenciaToolStripMenuItem.Image = CType(resources.GetObject("PotenciaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PotenciaToolStripMenuItem.Name = "PotenciaToolStripMenuItem"
        Me.PotenciaToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PotenciaToolStripMenuItem.Text = "Potencia"
        '
        'sep
        '
        Me.sep.Name = "sep"
        Me.sep.Size = New System.Drawing.Size(149, 6)
        '
        'mnuSalir2
        '
        Me.mnuSalir2.Image = CType(resources.GetObject("mnuSalir2.Image"), System.Drawing.Image)
        Me.mnuSalir2.Name = "mnuSalir2"
        Me.mnuSalir2.Size = New System.Drawing.Size(152, 22)
        Me.mnuSalir2.Text = "&Salir"
        '
        'mnuOp
        '
        Me.mnuOp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuid, Me.sep2})
        Me.mnuOp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuOp.Name = "mnuOp"
        Me.mnuOp.Size = New System.Drawing.Size(69, 20)
        Me.mnuOp.Text = "&Opciones"
        Me.mnuOp.Visible = False
        '
        'mnuid
        '
        Me.mnuid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.mnuEsp})
        Me.mnuid.Name = "mnuid"
        Me.mnuid.Size = New System.Drawing.Size(111, 22)
        Me.mnuid.Text = "Idioma"
        Me.mnuid.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripMenuItem1.Text = "Ingles"
        Me.ToolStripMenuItem1.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripMenuItem2.Text = "Portugues"
        Me.ToolStripMenuItem2.Visible = False
        '
        'mnuEsp
        '
        Me.mnuEsp.Name = "mnuEsp"
        Me.mnuEsp.Size = New System.Drawing.Size(128, 22)
        Me.mnuEsp.Text = "Español"
        Me.mnuEsp.Visible = False
        '
        'sep2
        '
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(108, 6)
        '
        'MDIForm1
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(687, 562)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(47, 156)
        Me.Name = "MDIForm1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = " CCT"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public CommonDialog1Open As System.Windows.Forms.OpenFileDialog
    Public CommonDialog1Save As System.Windows.Forms.SaveFileDialog
    Public CommonDialog1Font As System.Windows.Forms.FontDialog
    Public CommonDialog1Color As System.Windows.Forms.ColorDialog
    Public CommonDialog1Print As System.Windows.Forms.PrintDialog
    Public WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PotenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    '--------------------------------------------------------------------------

#End Region
End Class
