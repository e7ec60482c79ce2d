Partial Friend Class frmYane
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
		MdiParent= MDIForm1
		MDIForm1.Show
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents _txt6_11 As System.Windows.Forms.TextBox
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
	Public WithEvents _cboKage_11 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_10 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboKage_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_11 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_10 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_9 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_8 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_7 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_6 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_5 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_4 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_1 As System.Windows.Forms.ComboBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _cboKage_0 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_0 As System.Windows.Forms.ComboBox
	Public WithEvents _txt1_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_4 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt8_5 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_6 As System.Windows.Forms.TextBox
	Public WithEvents _txt7_6 As System.Windows.Forms.TextBox
#End Region 
End Class
