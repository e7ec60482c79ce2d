Partial Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MDIForm1
        MDIForm1.Show()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents _cboHekitai_11 As System.Windows.Forms.ComboBox
    Public WithEvents _txt1_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_11 As System.Windows.Forms.TextBox
    Public WithEvents _cboHekitai_10 As System.Windows.Forms.ComboBox
    Public WithEvents _txt1_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_10 As System.Windows.Forms.TextBox
    Public WithEvents _cboHekitai_9 As System.Windows.Forms.ComboBox
    Public WithEvents _txt1_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_9 As System.Windows.Forms.TextBox
    Public WithEvents _cboHekitai_8 As System.Windows.Forms.ComboBox
    Public WithEvents _txt1_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_8 As System.Windows.Forms.TextBox
    Public WithEvents Command15 As System.Windows.Forms.Button
    Public WithEvents _txt4_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt4_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_0 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_0 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _cboHekitai_7 As System.Windows.Forms.ComboBox
End Class
