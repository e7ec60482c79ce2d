<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents PBoxGaikiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxKikiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxJintaiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxShomeiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxSukima2Sumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxSukima1Sumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxUsuimajikiriSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxMajikiriSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxDomaSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxYukaSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxTenjyoSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxKaikobuSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxUsuigaihekiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxGaihekiSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxYaneSumi As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxGaiki As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxKiki As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxJintai As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxShomei As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxSukima2 As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxSukima1 As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxUsuimajikiri As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxMajikiri As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxDoma As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxYuka As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxTenjyo As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxKaikobu As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxUsuigaiheki As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxGaiheki As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxYane As System.Windows.Forms.PictureBox
	Friend WithEvents PBoxSukima3Sumi As PictureBox
	Friend WithEvents PBoxSukima3 As PictureBox
	Friend WithEvents Button2 As Button
	Friend WithEvents PictureBox1 As PictureBox
	Friend WithEvents Label2 As Label
	Friend WithEvents Label4 As Label
#End Region 
End Class
