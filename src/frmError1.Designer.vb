<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmError1
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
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

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(330, 56)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "カンマ（,）は入力できません。" & vbCrLf & "データはカンマ区切りのファイルに保存されるため、カンマを含む値は使えません。"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(136, 84)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(90, 28)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = True
		'
		'frmError1
		'
		Me.AcceptButton = Me.Command1
		Me.ClientSize = New System.Drawing.Size(362, 124)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmError1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "入力エラー"
		Me.ResumeLayout(False)
	End Sub
End Class
