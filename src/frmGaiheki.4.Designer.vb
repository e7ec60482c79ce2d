Partial Class frmGaiheki
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents txt7 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt8 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
