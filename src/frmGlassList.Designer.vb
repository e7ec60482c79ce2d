<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmGlassList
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
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents txtNetu As System.Windows.Forms.TextBox
	Public WithEvents txtToka As System.Windows.Forms.TextBox
	Public WithEvents txtHansya As System.Windows.Forms.TextBox
	Public WithEvents txtHansya2 As System.Windows.Forms.TextBox
	Public WithEvents txtKeisu1 As System.Windows.Forms.TextBox
	Public WithEvents txtKeisu2 As System.Windows.Forms.TextBox
	Public WithEvents txtKeisu3 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Label19 = New System.Windows.Forms.Label()
		Me.Label27 = New System.Windows.Forms.Label()
		Me.txtNetu = New System.Windows.Forms.TextBox()
		Me.txtToka = New System.Windows.Forms.TextBox()
		Me.txtHansya = New System.Windows.Forms.TextBox()
		Me.txtHansya2 = New System.Windows.Forms.TextBox()
		Me.txtKeisu1 = New System.Windows.Forms.TextBox()
		Me.txtKeisu2 = New System.Windows.Forms.TextBox()
		Me.txtKeisu3 = New System.Windows.Forms.TextBox()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Frame1.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		Me.List1.Location = New System.Drawing.Point(12, 12)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(300, 300)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Controls.Add(Me.txtNetu)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.txtToka)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.txtHansya)
		Me.Frame1.Controls.Add(Me.Label20)
		Me.Frame1.Controls.Add(Me.txtHansya2)
		Me.Frame1.Location = New System.Drawing.Point(324, 12)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Size = New System.Drawing.Size(340, 140)
		Me.Frame1.Text = "垂直入射角時"
		Me.Label1.Location = New System.Drawing.Point(10, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(230, 20)
		Me.Label1.Text = "熱抵抗値　Ｒ値[（K・m2）/Ｗ]"
		Me.txtNetu.Location = New System.Drawing.Point(246, 21)
		Me.txtNetu.Name = "txtNetu"
		Me.txtNetu.ReadOnly = True
		Me.txtNetu.Size = New System.Drawing.Size(84, 22)
		Me.Label2.Location = New System.Drawing.Point(10, 52)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(230, 20)
		Me.Label2.Text = "日射透過率（－）"
		Me.txtToka.Location = New System.Drawing.Point(246, 49)
		Me.txtToka.Name = "txtToka"
		Me.txtToka.ReadOnly = True
		Me.txtToka.Size = New System.Drawing.Size(84, 22)
		Me.Label3.Location = New System.Drawing.Point(10, 80)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(230, 20)
		Me.Label3.Text = "日射反射率（－）"
		Me.txtHansya.Location = New System.Drawing.Point(246, 77)
		Me.txtHansya.Name = "txtHansya"
		Me.txtHansya.ReadOnly = True
		Me.txtHansya.Size = New System.Drawing.Size(84, 22)
		Me.Label20.Location = New System.Drawing.Point(10, 108)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(230, 20)
		Me.txtHansya2.Location = New System.Drawing.Point(246, 105)
		Me.txtHansya2.Name = "txtHansya2"
		Me.txtHansya2.ReadOnly = True
		Me.txtHansya2.Size = New System.Drawing.Size(84, 22)
		Me.Frame2.Controls.Add(Me.Label17)
		Me.Frame2.Controls.Add(Me.txtKeisu1)
		Me.Frame2.Controls.Add(Me.Label19)
		Me.Frame2.Controls.Add(Me.txtKeisu2)
		Me.Frame2.Controls.Add(Me.Label27)
		Me.Frame2.Controls.Add(Me.txtKeisu3)
		Me.Frame2.Location = New System.Drawing.Point(324, 160)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Size = New System.Drawing.Size(340, 152)
		Me.Frame2.Text = "入射角別の特性を計算するための係数"
		Me.Label17.Location = New System.Drawing.Point(10, 20)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(320, 18)
		Me.Label17.Text = "日射透過率（－）"
		Me.txtKeisu1.Location = New System.Drawing.Point(10, 38)
		Me.txtKeisu1.Name = "txtKeisu1"
		Me.txtKeisu1.ReadOnly = True
		Me.txtKeisu1.Size = New System.Drawing.Size(320, 22)
		Me.Label19.Location = New System.Drawing.Point(10, 62)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(320, 18)
		Me.Label19.Text = "日射反射率（－）"
		Me.txtKeisu2.Location = New System.Drawing.Point(10, 80)
		Me.txtKeisu2.Name = "txtKeisu2"
		Me.txtKeisu2.ReadOnly = True
		Me.txtKeisu2.Size = New System.Drawing.Size(320, 22)
		Me.Label27.Location = New System.Drawing.Point(10, 104)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(320, 18)
		Me.txtKeisu3.Location = New System.Drawing.Point(10, 122)
		Me.txtKeisu3.Name = "txtKeisu3"
		Me.txtKeisu3.ReadOnly = True
		Me.txtKeisu3.Size = New System.Drawing.Size(320, 22)
		Me.Command1.Location = New System.Drawing.Point(356, 324)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(96, 28)
		Me.Command1.Text = "選択"
		Me.Command2.Location = New System.Drawing.Point(462, 324)
		Me.Command2.Name = "Command2"
		Me.Command2.Size = New System.Drawing.Size(96, 28)
		Me.Command2.Text = "追加"
		Me.Command3.Location = New System.Drawing.Point(568, 324)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(96, 28)
		Me.Command3.Text = "キャンセル"
		Me.ClientSize = New System.Drawing.Size(676, 364)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command3)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmGlassList"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "ガラスリスト"
		Me.Frame1.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
