<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmZairyo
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
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option7 As System.Windows.Forms.RadioButton
	Public WithEvents Option8 As System.Windows.Forms.RadioButton
	Public WithEvents Option9 As System.Windows.Forms.RadioButton
	Public WithEvents Option10 As System.Windows.Forms.RadioButton
	Public WithEvents Option11 As System.Windows.Forms.RadioButton
	Public WithEvents Option12 As System.Windows.Forms.RadioButton
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command4 As System.Windows.Forms.Button

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.Frame4 = New System.Windows.Forms.GroupBox()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Option9 = New System.Windows.Forms.RadioButton()
		Me.Option10 = New System.Windows.Forms.RadioButton()
		Me.Option11 = New System.Windows.Forms.RadioButton()
		Me.Option12 = New System.Windows.Forms.RadioButton()
		Me.Option13 = New System.Windows.Forms.RadioButton()
		Me.List1 = New System.Windows.Forms.ListBox()
		Me.Text1 = New System.Windows.Forms.TextBox()
		Me.Text2 = New System.Windows.Forms.TextBox()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Command3 = New System.Windows.Forms.Button()
		Me.Command4 = New System.Windows.Forms.Button()
		Me.Frame4.SuspendLayout()
		Me.SuspendLayout()
		'
		'Frame4
		'
		Me.Frame4.Location = New System.Drawing.Point(12, 12)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.Size = New System.Drawing.Size(204, 366)
		Me.Frame4.TabIndex = 0
		Me.Frame4.TabStop = False
		Me.Frame4.Text = "材料の種類"
		'
		'Option1
		'
		Me.Option1.Location = New System.Drawing.Point(12, 22)
		Me.Option1.Name = "Option1"
		Me.Option1.Size = New System.Drawing.Size(180, 22)
		Me.Option1.TabIndex = 0
		Me.Option1.Text = "金属"
		Me.Frame4.Controls.Add(Me.Option1)
		'
		'Option2
		'
		Me.Option2.Location = New System.Drawing.Point(12, 48)
		Me.Option2.Name = "Option2"
		Me.Option2.Size = New System.Drawing.Size(180, 22)
		Me.Option2.TabIndex = 1
		Me.Option2.Text = "砂・土"
		Me.Frame4.Controls.Add(Me.Option2)
		'
		'Option3
		'
		Me.Option3.Location = New System.Drawing.Point(12, 74)
		Me.Option3.Name = "Option3"
		Me.Option3.Size = New System.Drawing.Size(180, 22)
		Me.Option3.TabIndex = 2
		Me.Option3.Text = "コンクリート"
		Me.Frame4.Controls.Add(Me.Option3)
		'
		'Option4
		'
		Me.Option4.Location = New System.Drawing.Point(12, 100)
		Me.Option4.Name = "Option4"
		Me.Option4.Size = New System.Drawing.Size(180, 22)
		Me.Option4.TabIndex = 3
		Me.Option4.Text = "左官材料"
		Me.Frame4.Controls.Add(Me.Option4)
		'
		'Option5
		'
		Me.Option5.Location = New System.Drawing.Point(12, 126)
		Me.Option5.Name = "Option5"
		Me.Option5.Size = New System.Drawing.Size(180, 22)
		Me.Option5.TabIndex = 4
		Me.Option5.Text = "木材"
		Me.Frame4.Controls.Add(Me.Option5)
		'
		'Option6
		'
		Me.Option6.Location = New System.Drawing.Point(12, 152)
		Me.Option6.Name = "Option6"
		Me.Option6.Size = New System.Drawing.Size(180, 22)
		Me.Option6.TabIndex = 5
		Me.Option6.Text = "セメント板"
		Me.Frame4.Controls.Add(Me.Option6)
		'
		'Option7
		'
		Me.Option7.Location = New System.Drawing.Point(12, 178)
		Me.Option7.Name = "Option7"
		Me.Option7.Size = New System.Drawing.Size(180, 22)
		Me.Option7.TabIndex = 6
		Me.Option7.Text = "れんが・タイル"
		Me.Frame4.Controls.Add(Me.Option7)
		'
		'Option8
		'
		Me.Option8.Location = New System.Drawing.Point(12, 204)
		Me.Option8.Name = "Option8"
		Me.Option8.Size = New System.Drawing.Size(180, 22)
		Me.Option8.TabIndex = 7
		Me.Option8.Text = "アスファルト類"
		Me.Frame4.Controls.Add(Me.Option8)
		'
		'Option9
		'
		Me.Option9.Location = New System.Drawing.Point(12, 230)
		Me.Option9.Name = "Option9"
		Me.Option9.Size = New System.Drawing.Size(180, 22)
		Me.Option9.TabIndex = 8
		Me.Option9.Text = "繊維板"
		Me.Frame4.Controls.Add(Me.Option9)
		'
		'Option10
		'
		Me.Option10.Location = New System.Drawing.Point(12, 256)
		Me.Option10.Name = "Option10"
		Me.Option10.Size = New System.Drawing.Size(180, 22)
		Me.Option10.TabIndex = 9
		Me.Option10.Text = "繊維系断熱材"
		Me.Frame4.Controls.Add(Me.Option10)
		'
		'Option11
		'
		Me.Option11.Location = New System.Drawing.Point(12, 282)
		Me.Option11.Name = "Option11"
		Me.Option11.Size = New System.Drawing.Size(180, 22)
		Me.Option11.TabIndex = 10
		Me.Option11.Text = "樹脂系材料"
		Me.Frame4.Controls.Add(Me.Option11)
		'
		'Option12
		'
		Me.Option12.Location = New System.Drawing.Point(12, 308)
		Me.Option12.Name = "Option12"
		Me.Option12.Size = New System.Drawing.Size(180, 22)
		Me.Option12.TabIndex = 11
		Me.Option12.Text = "その他（中空層等）"
		Me.Frame4.Controls.Add(Me.Option12)
		'
		'Option13
		'
		Me.Option13.Location = New System.Drawing.Point(12, 334)
		Me.Option13.Name = "Option13"
		Me.Option13.Size = New System.Drawing.Size(180, 22)
		Me.Option13.TabIndex = 12
		Me.Option13.Text = "追加材料（SI単位）"
		Me.Frame4.Controls.Add(Me.Option13)
		'
		'List1
		'
		Me.List1.ItemHeight = 15
		Me.List1.Location = New System.Drawing.Point(228, 20)
		Me.List1.Name = "List1"
		Me.List1.Size = New System.Drawing.Size(280, 289)
		Me.List1.TabIndex = 1
		'
		'Text1
		'
		Me.Text1.Location = New System.Drawing.Point(228, 318)
		Me.Text1.Name = "Text1"
		Me.Text1.Size = New System.Drawing.Size(60, 22)
		Me.Text1.TabIndex = 6
		Me.Text1.Visible = False
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(228, 321)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(90, 20)
		Me.Label12.TabIndex = 7
		Me.Label12.Text = "厚さ（mm）"
		'
		'Text2
		'
		Me.Text2.Location = New System.Drawing.Point(320, 318)
		Me.Text2.Name = "Text2"
		Me.Text2.Size = New System.Drawing.Size(80, 22)
		Me.Text2.TabIndex = 2
		'
		'Command3
		'
		Me.Command3.Location = New System.Drawing.Point(228, 350)
		Me.Command3.Name = "Command3"
		Me.Command3.Size = New System.Drawing.Size(80, 28)
		Me.Command3.TabIndex = 3
		Me.Command3.Text = "選択"
		'
		'Command1
		'
		Me.Command1.Location = New System.Drawing.Point(316, 350)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(110, 28)
		Me.Command1.TabIndex = 4
		Me.Command1.Text = "新規材料登録"
		'
		'Command4
		'
		Me.Command4.Location = New System.Drawing.Point(434, 350)
		Me.Command4.Name = "Command4"
		Me.Command4.Size = New System.Drawing.Size(74, 28)
		Me.Command4.TabIndex = 5
		Me.Command4.Text = "削除"
		'
		'frmZairyo
		'
		Me.ClientSize = New System.Drawing.Size(522, 392)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Command4)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.Name = "frmZairyo"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "材料の選択"
		Me.Frame4.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
End Class
