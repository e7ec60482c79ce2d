Partial Class frmMajikiri2
    Inherits System.Windows.Forms.Form

    Public WithEvents _txt1_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_3 As System.Windows.Forms.TextBox
    Public WithEvents Command15 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_11 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_10 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_9 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_8 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_7 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_6 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_5 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_4 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_0 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_1 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_2 As System.Windows.Forms.Label
    Public WithEvents _lblNumber_3 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cboHekitai As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
    Public WithEvents lblNumber As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents txt1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt4 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
