<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmKaikouSyurui
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option7 As System.Windows.Forms.RadioButton
	Public WithEvents Option8 As System.Windows.Forms.RadioButton
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		Me.Label1.Location = New System.Drawing.Point(12, 9)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(300, 18)
		Me.Label1.Text = "層の種類を選択してください"
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Controls.Add(Me.Option4)
		Me.Frame1.Controls.Add(Me.Option5)
		Me.Frame1.Controls.Add(Me.Option6)
		Me.Frame1.Controls.Add(Me.Option7)
		Me.Frame1.Location = New System.Drawing.Point(12, 32)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(300, 204)
		Me.Frame1.Text = "ガラス"
		Me.Option1.Location = New System.Drawing.Point(12, 20)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(280, 22)
		Me.Option1.Text = "単板　透明ガラス"
		Me.Option2.Location = New System.Drawing.Point(12, 46)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(280, 22)
		Me.Option2.Text = "単板　熱線吸収板ガラス"
		Me.Option3.Location = New System.Drawing.Point(12, 72)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(280, 22)
		Me.Option3.Text = "単板　熱線反射ガラス　Ｓシリーズ"
		Me.Option4.Location = New System.Drawing.Point(12, 98)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(280, 22)
		Me.Option4.Text = "単板　熱線反射ガラス　Ｔシリーズ"
		Me.Option5.Location = New System.Drawing.Point(12, 124)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(280, 22)
		Me.Option5.Text = "単板　Low-Eガラス"
		Me.Option6.Location = New System.Drawing.Point(12, 150)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(280, 22)
		Me.Option6.Text = "複層ガラス　一般複層ガラス"
		Me.Option7.Location = New System.Drawing.Point(12, 176)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(280, 22)
		Me.Option7.Text = "複層ガラス　LowE複層ガラス"
		Me.Frame2.Controls.Add(Me.Option8)
		Me.Frame2.Location = New System.Drawing.Point(12, 242)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(300, 50)
		Me.Frame2.Text = "ブラインド"
		Me.Option8.Location = New System.Drawing.Point(12, 20)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(280, 22)
		Me.Option8.Text = "ブラインド・ロールスクリーン"
		Me.Command1.Location = New System.Drawing.Point(112, 302)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 28)
		Me.Command1.Text = "選択"
		Me.Command2.Location = New System.Drawing.Point(216, 302)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(96, 28)
		Me.Command2.Text = "キャンセル"
		Me.ClientSize = New System.Drawing.Size(324, 342)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmKaikouSyurui"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "開口部の層の種類"
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
