<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmSonota
	Inherits System.Windows.Forms.Form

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
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents cboCname As System.Windows.Forms.ComboBox
	Public WithEvents txtCatusa As System.Windows.Forms.TextBox
	Public WithEvents txtCnetuyoryo As System.Windows.Forms.TextBox
	Public WithEvents txtCnetuden As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.cboCname = New System.Windows.Forms.ComboBox()
		Me.txtCatusa = New System.Windows.Forms.TextBox()
		Me.txtCnetuyoryo = New System.Windows.Forms.TextBox()
		Me.txtCnetuden = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(16, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(150, 20)
		Me.Label1.Text = "層の名称"
		'
		'cboCname
		'
		Me.cboCname.Location = New System.Drawing.Point(170, 16)
		Me.cboCname.Name = "cboCname"
		Me.cboCname.Size = New System.Drawing.Size(200, 23)
		Me.cboCname.TabIndex = 0
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(16, 53)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(150, 20)
		Me.Label2.Text = "厚さ（mm）"
		'
		'txtCatusa
		'
		Me.txtCatusa.Location = New System.Drawing.Point(170, 50)
		Me.txtCatusa.Name = "txtCatusa"
		Me.txtCatusa.Size = New System.Drawing.Size(90, 22)
		Me.txtCatusa.TabIndex = 1
		'
		'Label3
		'
		Me.Label3.Location = New System.Drawing.Point(16, 87)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(150, 34)
		Me.Label3.Text = "熱容量"
		'
		'txtCnetuyoryo
		'
		Me.txtCnetuyoryo.Location = New System.Drawing.Point(170, 84)
		Me.txtCnetuyoryo.Name = "txtCnetuyoryo"
		Me.txtCnetuyoryo.Size = New System.Drawing.Size(90, 22)
		Me.txtCnetuyoryo.TabIndex = 2
		'
		'Label4
		'
		Me.Label4.Location = New System.Drawing.Point(16, 127)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(150, 34)
		Me.Label4.Text = "熱伝導率"
		'
		'txtCnetuden
		'
		Me.txtCnetuden.Location = New System.Drawing.Point(170, 124)
		Me.txtCnetuden.Name = "txtCnetuden"
		Me.txtCnetuden.Size = New System.Drawing.Size(90, 22)
		Me.txtCnetuden.TabIndex = 3
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(170, 170)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(90, 28)
		Me.Command1.TabIndex = 4
		Me.Command1.Text = "OK"
		'
		'Command2
		'
		Me.Command2.Location = New System.Drawing.Point(270, 170)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(100, 28)
		Me.Command2.TabIndex = 5
		Me.Command2.Text = "キャンセル"
		'
		'frmSonota
		'
		Me.ClientSize = New System.Drawing.Size(390, 212)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.cboCname)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.txtCatusa)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.txtCnetuyoryo)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.txtCnetuden)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSonota"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "その他の層"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
End Class
