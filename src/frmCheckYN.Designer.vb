<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
		Me.MdiParent = MDIForm1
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
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
	Public WithEvents ListBox1 As System.Windows.Forms.ListBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.ProgressBar2 = New System.Windows.Forms.ProgressBar
		Me.ListBox1 = New System.Windows.Forms.ListBox
		Me.SuspendLayout()
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Size = New System.Drawing.Size(200, 20)
		Me.Label1.Name = "Label1"
		Me.Label1.Text = "建物データ名称"
		Me.TextBox1.Location = New System.Drawing.Point(16, 40)
		Me.TextBox1.Size = New System.Drawing.Size(300, 20)
		Me.TextBox1.Name = "TextBox1"
		Me.Command1.Location = New System.Drawing.Point(330, 38)
		Me.Command1.Size = New System.Drawing.Size(140, 26)
		Me.Command1.Name = "Command1"
		Me.Command1.Text = "チェック・保存"
		Me.ProgressBar2.Location = New System.Drawing.Point(16, 76)
		Me.ProgressBar2.Size = New System.Drawing.Size(454, 20)
		Me.ProgressBar2.Name = "ProgressBar2"
		Me.ProgressBar2.Maximum = 10000000
		Me.ListBox1.Location = New System.Drawing.Point(16, 108)
		Me.ListBox1.Size = New System.Drawing.Size(454, 80)
		Me.ListBox1.Name = "ListBox1"
		Me.Command2.Location = New System.Drawing.Point(16, 200)
		Me.Command2.Size = New System.Drawing.Size(140, 26)
		Me.Command2.Name = "Command2"
		Me.Command2.Text = "次へ"
		Me.Command2.Enabled = False
		Me.Command3.Location = New System.Drawing.Point(170, 200)
		Me.Command3.Size = New System.Drawing.Size(140, 26)
		Me.Command3.Name = "Command3"
		Me.Command3.Text = "比較"
		Me.Command3.Enabled = False
		Me.ClientSize = New System.Drawing.Size(490, 240)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.TextBox1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.ProgressBar2)
		Me.Controls.Add(Me.ListBox1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.Name = "frmCheckYN"
		Me.Text = "チェック・保存"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
End Class
