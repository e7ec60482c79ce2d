<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmKeikoku3
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		InitializeComponent()
		Me.MdiParent = MDIForm1
	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(360, 72)
		Me.Label1.Text = "特殊部位（濡れた屋根・外壁・ガラス・テント、外付けスクリーン・遮蔽物）のデータは、" & vbCrLf & "この画面からは入力できません。" & vbCrLf & "＊一般には使用しません。"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(148, 96)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 28)
		Me.Command1.Text = "OK"
		'
		'frmKeikoku3
		'
		Me.ClientSize = New System.Drawing.Size(392, 136)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Command1)
		Me.Name = "frmKeikoku3"
		Me.Text = "警告"
		Me.ResumeLayout(False)
	End Sub
End Class
