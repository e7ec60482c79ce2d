Partial Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "Windows Form デザイナ で生成されたコード "
	Public WithEvents _lblOK_20 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents lblSpacename As System.Windows.Forms.Label
	Public WithEvents lblOK As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
#End Region
End Class
