Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
		Me.MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub

	'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents _txtSikibetu_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt90HansyaRituA_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1A_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1A_2 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1A_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu6A_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5A_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4A_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3A_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2A_0 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu1A_0 As System.Windows.Forms.TextBox
	Public WithEvents txtUG As System.Windows.Forms.TextBox
	Public WithEvents txtUF As System.Windows.Forms.TextBox
	Public WithEvents txtUE As System.Windows.Forms.TextBox
	Public WithEvents txtUD As System.Windows.Forms.TextBox
	Public WithEvents txtUC As System.Windows.Forms.TextBox
	Public WithEvents txtUB As System.Windows.Forms.TextBox
	Public WithEvents txtUA As System.Windows.Forms.TextBox
	Public WithEvents txtGG As System.Windows.Forms.TextBox
	Public WithEvents txtGF As System.Windows.Forms.TextBox
	Public WithEvents txtGE As System.Windows.Forms.TextBox
	Public WithEvents txtGD As System.Windows.Forms.TextBox
	Public WithEvents txtGC As System.Windows.Forms.TextBox
	Public WithEvents txtGB As System.Windows.Forms.TextBox
	Public WithEvents txtGA As System.Windows.Forms.TextBox
	Public WithEvents txtG As System.Windows.Forms.TextBox
	Public WithEvents txtF As System.Windows.Forms.TextBox
	Public WithEvents txtE As System.Windows.Forms.TextBox
	Public WithEvents txtD As System.Windows.Forms.TextBox
	Public WithEvents txtC As System.Windows.Forms.TextBox
	Public WithEvents txtB As System.Windows.Forms.TextBox
	Public WithEvents txtA As System.Windows.Forms.TextBox
	Public WithEvents _txtTyuku_0 As System.Windows.Forms.TextBox
	Public WithEvents _Option3_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_0 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame4_0 As System.Windows.Forms.GroupBox
	Public WithEvents _txt90TokaRitu_1 As System.Windows.Forms.TextBox
	Public WithEvents _txtTyuku_2 As System.Windows.Forms.TextBox
	Public WithEvents _Option3_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Option1_2 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame4_2 As System.Windows.Forms.GroupBox
	Public WithEvents _txtTyuku_1 As System.Windows.Forms.TextBox
	Public WithEvents _Option1_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option2_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Option3_1 As System.Windows.Forms.RadioButton
	Public WithEvents _Frame4_1 As System.Windows.Forms.GroupBox
	Public WithEvents txtSitunai As System.Windows.Forms.TextBox
	Public WithEvents txtGaiki As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _txtHansyakeisu6_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu5_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu4_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu3_3 As System.Windows.Forms.TextBox
	Public WithEvents _txtHansyakeisu2_3 As System.Windows.Forms.TextBox
#End Region
End Class
