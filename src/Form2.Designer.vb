Partial Class Form2
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents Text20 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents image2 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents SSPanel1 As System.Windows.Forms.Label
    Public WithEvents SSCommand1 As System.Windows.Forms.PictureBox
    Public WithEvents SSCommand3 As System.Windows.Forms.PictureBox
    Public WithEvents statu36 As System.Windows.Forms.Label
    Public WithEvents sta5 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents status40 As System.Windows.Forms.Label
    Public WithEvents status1 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents statu72 As System.Windows.Forms.Label
    Public WithEvents statu21 As System.Windows.Forms.Label
    Public WithEvents statu35 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents sta4 As System.Windows.Forms.Label
    Public WithEvents sta3 As System.Windows.Forms.Label
    Public WithEvents sta2 As System.Windows.Forms.Label
    Public WithEvents sta1 As System.Windows.Forms.Label
    Public WithEvents statu71 As System.Windows.Forms.Label
    Public WithEvents statu62 As System.Windows.Forms.Label
    Public WithEvents statu33 As System.Windows.Forms.Label
    Public WithEvents statu32 As System.Windows.Forms.Label
    Public WithEvents statu31 As System.Windows.Forms.Label
    Public WithEvents statu30 As System.Windows.Forms.Label
    Public WithEvents statu25 As System.Windows.Forms.Label
    Public WithEvents statu24 As System.Windows.Forms.Label
    Public WithEvents statu23 As System.Windows.Forms.Label
    Public WithEvents statu22 As System.Windows.Forms.Label
    Public WithEvents ER As System.Windows.Forms.Label
    Public WithEvents statu19 As System.Windows.Forms.Label
    Public WithEvents statu18 As System.Windows.Forms.Label
    Public WithEvents statu17 As System.Windows.Forms.Label
    Public WithEvents VRes As System.Windows.Forms.Label
    Public WithEvents res As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Tipo As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Voltaje As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents statu61 As System.Windows.Forms.Label
    Public WithEvents Boost As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents STA70 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents statu58 As New System.Windows.Forms.Label
    Public WithEvents status57 As New System.Windows.Forms.Label
#End Region
End Class
