Partial Class frmGaiheki
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        MdiParent = My.Forms.MDIForm1
        My.Forms.MDIForm1.Show()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents _txt1_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt7_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt8_11 As System.Windows.Forms.TextBox
    Public WithEvents _cboHekitai_11 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_11 As System.Windows.Forms.ComboBox
    Public WithEvents _txt6_11 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt7_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt8_10 As System.Windows.Forms.TextBox
    Public WithEvents _cboHekitai_10 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_10 As System.Windows.Forms.ComboBox
    Public WithEvents _txt6_10 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_6 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_5 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_4 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_3 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_2 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_1 As System.Windows.Forms.TextBox
    Public WithEvents _txt6_0 As System.Windows.Forms.TextBox
    Public WithEvents _cboKage_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cboKage_1 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_9 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_8 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_7 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_6 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_5 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_4 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_3 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_2 As System.Windows.Forms.ComboBox
    Public WithEvents _cboHekitai_1 As System.Windows.Forms.ComboBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _txt8_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt7_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_9 As System.Windows.Forms.TextBox
    Public WithEvents _txt8_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt7_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_8 As System.Windows.Forms.TextBox
    Public WithEvents _txt8_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt7_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt5_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt2_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt1_7 As System.Windows.Forms.TextBox
    Public WithEvents _txt8_6 As System.Windows.Forms.TextBox
#End Region
End Class
