<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBlindList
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
	Public WithEvents List1 As System.Windows.Forms.ListBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		Me.List1.Location = New System.Drawing.Point(12, 12)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(312, 250)
		Me.Command1.Location = New System.Drawing.Point(12, 272)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 28)
		Me.Command1.Text = "選択"
		Me.Command2.Location = New System.Drawing.Point(120, 272)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(96, 28)
		Me.Command2.Text = "追加"
		Me.Command3.Location = New System.Drawing.Point(228, 272)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(96, 28)
		Me.Command3.Text = "キャンセル"
		Me.ClientSize = New System.Drawing.Size(336, 312)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmBlindList"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ブラインドリスト"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
