<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form9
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
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents txtW As System.Windows.Forms.TextBox
	Public WithEvents txtH As System.Windows.Forms.TextBox
	Public WithEvents txtSassiMenseki As System.Windows.Forms.TextBox
	Public WithEvents txtSassiKanryuritu As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.txtW = New System.Windows.Forms.TextBox()
		Me.txtH = New System.Windows.Forms.TextBox()
		Me.txtSassiMenseki = New System.Windows.Forms.TextBox()
		Me.txtSassiKanryuritu = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		Me.Label8.Location = New System.Drawing.Point(12, 15)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(170, 20)
		Me.Label8.Text = "開口部幅W(m)"
		Me.txtW.Location = New System.Drawing.Point(190, 12)
		Me.txtW.Name = "txtW"
		Me.txtW.Size = New System.Drawing.Size(100, 22)
		Me.Label9.Location = New System.Drawing.Point(12, 45)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(170, 20)
		Me.Label9.Text = "開口部高H(m)"
		Me.txtH.Location = New System.Drawing.Point(190, 42)
		Me.txtH.Name = "txtH"
		Me.txtH.Size = New System.Drawing.Size(100, 22)
		Me.Label11.Location = New System.Drawing.Point(12, 75)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(170, 20)
		Me.Label11.Text = "サッシ面積（㎡）"
		Me.txtSassiMenseki.Location = New System.Drawing.Point(190, 72)
		Me.txtSassiMenseki.Name = "txtSassiMenseki"
		Me.txtSassiMenseki.Size = New System.Drawing.Size(100, 22)
		Me.Label7.Location = New System.Drawing.Point(12, 105)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(170, 20)
		Me.Label7.Text = "サッシ熱貫流率"
		Me.txtSassiKanryuritu.Location = New System.Drawing.Point(190, 102)
		Me.txtSassiKanryuritu.Name = "txtSassiKanryuritu"
		Me.txtSassiKanryuritu.Size = New System.Drawing.Size(100, 22)
		Me.Command1.Location = New System.Drawing.Point(86, 140)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 28)
		Me.Command1.Text = "決定"
		Me.Command2.Location = New System.Drawing.Point(194, 140)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(96, 28)
		Me.Command2.Text = "キャンセル"
		Me.ClientSize = New System.Drawing.Size(304, 180)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.txtW)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.txtH)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.txtSassiMenseki)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.txtSassiKanryuritu)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form9"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "サッシデータ　通常入力"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
