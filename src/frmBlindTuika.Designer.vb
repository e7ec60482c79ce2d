<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmBlindTuika
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtNetu As System.Windows.Forms.TextBox
	Public WithEvents txtHansya6 As System.Windows.Forms.TextBox
	Public WithEvents txtHansya5 As System.Windows.Forms.TextBox
	Public WithEvents txtHansya4 As System.Windows.Forms.TextBox
	Public WithEvents txtHansya3 As System.Windows.Forms.TextBox
	Public WithEvents txtHansya2 As System.Windows.Forms.TextBox
	Public WithEvents txtHansya1 As System.Windows.Forms.TextBox
	Public WithEvents txtToka6 As System.Windows.Forms.TextBox
	Public WithEvents txtToka5 As System.Windows.Forms.TextBox
	Public WithEvents txtToka4 As System.Windows.Forms.TextBox
	Public WithEvents txtToka3 As System.Windows.Forms.TextBox
	Public WithEvents txtToka2 As System.Windows.Forms.TextBox
	Public WithEvents txtToka1 As System.Windows.Forms.TextBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents txtName As System.Windows.Forms.TextBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtNetu = New System.Windows.Forms.TextBox
		Me.txtHansya6 = New System.Windows.Forms.TextBox
		Me.txtHansya5 = New System.Windows.Forms.TextBox
		Me.txtHansya4 = New System.Windows.Forms.TextBox
		Me.txtHansya3 = New System.Windows.Forms.TextBox
		Me.txtHansya2 = New System.Windows.Forms.TextBox
		Me.txtHansya1 = New System.Windows.Forms.TextBox
		Me.txtToka6 = New System.Windows.Forms.TextBox
		Me.txtToka5 = New System.Windows.Forms.TextBox
		Me.txtToka4 = New System.Windows.Forms.TextBox
		Me.txtToka3 = New System.Windows.Forms.TextBox
		Me.txtToka2 = New System.Windows.Forms.TextBox
		Me.txtToka1 = New System.Windows.Forms.TextBox
		Me.Command2 = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.txtName = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.txtNetu.AcceptsReturn = True
		Me.txtNetu.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtNetu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNetu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNetu.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetu.Location = New System.Drawing.Point(208, 79)
		Me.txtNetu.MaxLength = 8
		Me.txtNetu.Name = "txtNetu"
		Me.txtNetu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtNetu.Size = New System.Drawing.Size(97, 19)
		Me.txtNetu.TabIndex = 19
		Me.txtHansya6.AcceptsReturn = True
		Me.txtHansya6.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya6.Location = New System.Drawing.Point(208, 304)
		Me.txtHansya6.MaxLength = 8
		Me.txtHansya6.Name = "txtHansya6"
		Me.txtHansya6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya6.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya6.TabIndex = 15
		Me.txtHansya5.AcceptsReturn = True
		Me.txtHansya5.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya5.Location = New System.Drawing.Point(208, 280)
		Me.txtHansya5.MaxLength = 8
		Me.txtHansya5.Name = "txtHansya5"
		Me.txtHansya5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya5.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya5.TabIndex = 14
		Me.txtHansya4.AcceptsReturn = True
		Me.txtHansya4.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya4.Location = New System.Drawing.Point(208, 256)
		Me.txtHansya4.MaxLength = 8
		Me.txtHansya4.Name = "txtHansya4"
		Me.txtHansya4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya4.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya4.TabIndex = 13
		Me.txtHansya3.AcceptsReturn = True
		Me.txtHansya3.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya3.Location = New System.Drawing.Point(208, 232)
		Me.txtHansya3.MaxLength = 8
		Me.txtHansya3.Name = "txtHansya3"
		Me.txtHansya3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya3.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya3.TabIndex = 12
		Me.txtHansya2.AcceptsReturn = True
		Me.txtHansya2.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya2.Location = New System.Drawing.Point(208, 208)
		Me.txtHansya2.MaxLength = 8
		Me.txtHansya2.Name = "txtHansya2"
		Me.txtHansya2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya2.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya2.TabIndex = 11
		Me.txtHansya1.AcceptsReturn = True
		Me.txtHansya1.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtHansya1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHansya1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansya1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHansya1.Location = New System.Drawing.Point(208, 184)
		Me.txtHansya1.MaxLength = 8
		Me.txtHansya1.Name = "txtHansya1"
		Me.txtHansya1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHansya1.Size = New System.Drawing.Size(57, 19)
		Me.txtHansya1.TabIndex = 10
		Me.txtToka6.AcceptsReturn = True
		Me.txtToka6.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka6.Location = New System.Drawing.Point(72, 304)
		Me.txtToka6.MaxLength = 8
		Me.txtToka6.Name = "txtToka6"
		Me.txtToka6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka6.Size = New System.Drawing.Size(57, 19)
		Me.txtToka6.TabIndex = 9
		Me.txtToka5.AcceptsReturn = True
		Me.txtToka5.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka5.Location = New System.Drawing.Point(72, 280)
		Me.txtToka5.MaxLength = 8
		Me.txtToka5.Name = "txtToka5"
		Me.txtToka5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka5.Size = New System.Drawing.Size(57, 19)
		Me.txtToka5.TabIndex = 8
		Me.txtToka4.AcceptsReturn = True
		Me.txtToka4.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka4.Location = New System.Drawing.Point(72, 256)
		Me.txtToka4.MaxLength = 8
		Me.txtToka4.Name = "txtToka4"
		Me.txtToka4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka4.Size = New System.Drawing.Size(57, 19)
		Me.txtToka4.TabIndex = 7
		Me.txtToka3.AcceptsReturn = True
		Me.txtToka3.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka3.Location = New System.Drawing.Point(72, 232)
		Me.txtToka3.MaxLength = 8
		Me.txtToka3.Name = "txtToka3"
		Me.txtToka3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka3.Size = New System.Drawing.Size(57, 19)
		Me.txtToka3.TabIndex = 6
		Me.txtToka2.AcceptsReturn = True
		Me.txtToka2.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka2.Location = New System.Drawing.Point(72, 208)
		Me.txtToka2.MaxLength = 8
		Me.txtToka2.Name = "txtToka2"
		Me.txtToka2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka2.Size = New System.Drawing.Size(57, 19)
		Me.txtToka2.TabIndex = 5
		Me.txtToka1.AcceptsReturn = True
		Me.txtToka1.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtToka1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtToka1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToka1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtToka1.Location = New System.Drawing.Point(72, 184)
		Me.txtToka1.MaxLength = 8
		Me.txtToka1.Name = "txtToka1"
		Me.txtToka1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtToka1.Size = New System.Drawing.Size(57, 19)
		Me.txtToka1.TabIndex = 4
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(160, 400)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(73, 25)
		Me.Command2.TabIndex = 3
		Me.Command2.Text = "キャンセル"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(56, 400)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.TabIndex = 2
		Me.Command1.Text = "登録"
		Me.Command1.UseVisualStyleBackColor = False
		Me.Frame1.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(224, Byte), CType(192, Byte))
		Me.Frame1.Controls.Add(Me.txtName)
		Me.Frame1.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(24, 24)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(249, 41)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "ブラインド名称"
		Me.txtName.AcceptsReturn = True
		Me.txtName.BackColor = System.Drawing.Color.FromARGB(CType(192, Byte), CType(255, Byte), CType(192, Byte))
		Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtName.Location = New System.Drawing.Point(16, 16)
		Me.txtName.MaxLength = 0
		Me.txtName.Name = "txtName"
		Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtName.Size = New System.Drawing.Size(217, 24)
		Me.txtName.TabIndex = 1
		Me.Label22.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label22.Location = New System.Drawing.Point(168, 304)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(42, 17)
		Me.Label22.TabIndex = 32
		Me.Label22.Text = "ｍ５："
		Me.Label21.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.Location = New System.Drawing.Point(168, 280)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(50, 17)
		Me.Label21.TabIndex = 31
		Me.Label21.Text = "ｍ４："
		Me.Label20.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(168, 256)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(50, 17)
		Me.Label20.TabIndex = 30
		Me.Label20.Text = "ｍ３："
		Me.Label19.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(168, 232)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(50, 17)
		Me.Label19.TabIndex = 29
		Me.Label19.Text = "ｍ２："
		Me.Label18.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(168, 208)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(50, 17)
		Me.Label18.TabIndex = 28
		Me.Label18.Text = "ｍ１："
		Me.Label17.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(168, 184)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(50, 17)
		Me.Label17.TabIndex = 27
		Me.Label17.Text = "切片："
		Me.Label9.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(32, 304)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(36, 17)
		Me.Label9.TabIndex = 26
		Me.Label9.Text = "ｍ５："
		Me.Label8.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(32, 280)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(44, 17)
		Me.Label8.TabIndex = 25
		Me.Label8.Text = "ｍ４："
		Me.Label7.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(32, 256)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(44, 17)
		Me.Label7.TabIndex = 24
		Me.Label7.Text = "ｍ３："
		Me.Label6.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(32, 232)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(44, 17)
		Me.Label6.TabIndex = 23
		Me.Label6.Text = "ｍ２："
		Me.Label5.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(32, 208)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(44, 17)
		Me.Label5.TabIndex = 22
		Me.Label5.Text = "ｍ１："
		Me.Label4.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(32, 184)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(44, 17)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "切片："
		Me.Label1.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(-4, 80)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(206, 18)
		Me.Label1.TabIndex = 20
		Me.Label1.Text = "熱抵抗値（Ｒ値）［（K・m2）/Ｗ］"
		Me.Label3.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(203, 160)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(97, 17)
		Me.Label3.TabIndex = 18
		Me.Label3.Text = "日射反射率（-）"
		Me.Label2.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(54, 160)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(81, 17)
		Me.Label2.TabIndex = 17
		Me.Label2.Text = "日射透過率(-)"
		Me.Label16.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(40, 128)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(233, 17)
		Me.Label16.TabIndex = 16
		Me.Label16.Text = "入射角別の特性を計算するための係数"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromARGB(CType(255, Byte), CType(255, Byte), CType(192, Byte))
		Me.ClientSize = New System.Drawing.Size(312, 443)
		Me.Controls.Add(Me.txtNetu)
		Me.Controls.Add(Me.txtHansya6)
		Me.Controls.Add(Me.txtHansya5)
		Me.Controls.Add(Me.txtHansya4)
		Me.Controls.Add(Me.txtHansya3)
		Me.Controls.Add(Me.txtHansya2)
		Me.Controls.Add(Me.txtHansya1)
		Me.Controls.Add(Me.txtToka6)
		Me.Controls.Add(Me.txtToka5)
		Me.Controls.Add(Me.txtToka4)
		Me.Controls.Add(Me.txtToka3)
		Me.Controls.Add(Me.txtToka2)
		Me.Controls.Add(Me.txtToka1)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.Label21)
		Me.Controls.Add(Me.Label20)
		Me.Controls.Add(Me.Label19)
		Me.Controls.Add(Me.Label18)
		Me.Controls.Add(Me.Label17)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label16)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmBlindTuika"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.Text = "新規ブラインド登録"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
