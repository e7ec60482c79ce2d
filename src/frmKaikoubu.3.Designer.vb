Partial Friend Class frmKaikoubu
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public WithEvents _cmdSentaku_2 As System.Windows.Forms.Button
    Public WithEvents _txtSouname_1 As System.Windows.Forms.TextBox
    Public WithEvents _cmdSentaku_1 As System.Windows.Forms.Button
    Public WithEvents _txtSouname_0 As System.Windows.Forms.TextBox
    Public WithEvents _cmdSentaku_0 As System.Windows.Forms.Button
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents lblRec As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame4 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Option1 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option2 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Option3 As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents cmdSentaku As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents txt90HansyaRitu As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt90HansyaRituA As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt90TokaRitu As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu1A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu2A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu3A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu4A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu5A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtHansyakeisu6A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtNetuteikouti As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSikibetu As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtSouname As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu3 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtToukakeisu6 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txtTyuku As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region
End Class
