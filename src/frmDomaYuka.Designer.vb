<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDomaYuka
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナーで必要です。
		InitializeComponent()
		MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub
	'フォームは Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command15 As System.Windows.Forms.Button
	Public WithEvents _txt5_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_3 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_2 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_1 As System.Windows.Forms.TextBox
	Public WithEvents _txt5_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt2_0 As System.Windows.Forms.TextBox
	Public WithEvents _txt1_0 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _cboHekitai_3 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_2 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_1 As System.Windows.Forms.ComboBox
	Public WithEvents _cboHekitai_0 As System.Windows.Forms.ComboBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _lblNumber_3 As System.Windows.Forms.Label
	Public WithEvents _lblNumber_2 As System.Windows.Forms.Label
	Public WithEvents _lblNumber_1 As System.Windows.Forms.Label
	Public WithEvents _lblNumber_0 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents cboHekitai As Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray
	Public WithEvents lblNumber As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents txt1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt2 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents txt5 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDomaYuka))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command15 = New System.Windows.Forms.Button()
        Me._txt5_3 = New System.Windows.Forms.TextBox()
        Me._txt2_3 = New System.Windows.Forms.TextBox()
        Me._txt1_3 = New System.Windows.Forms.TextBox()
        Me._txt5_2 = New System.Windows.Forms.TextBox()
        Me._txt2_2 = New System.Windows.Forms.TextBox()
        Me._txt1_2 = New System.Windows.Forms.TextBox()
        Me._txt5_1 = New System.Windows.Forms.TextBox()
        Me._txt2_1 = New System.Windows.Forms.TextBox()
        Me._txt1_1 = New System.Windows.Forms.TextBox()
        Me._txt5_0 = New System.Windows.Forms.TextBox()
        Me._txt2_0 = New System.Windows.Forms.TextBox()
        Me._txt1_0 = New System.Windows.Forms.TextBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me._cboHekitai_3 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_2 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_1 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_0 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._lblNumber_3 = New System.Windows.Forms.Label()
        Me._lblNumber_2 = New System.Windows.Forms.Label()
        Me._lblNumber_1 = New System.Windows.Forms.Label()
        Me._lblNumber_0 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboHekitai = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.lblNumber = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
    CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit
    Me.SuspendLayout
    '
    'Command15
    '
    Me.Command15.BackColor = System.Drawing.SystemColors.Control
    Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command15.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command15.Location = New System.Drawing.Point(756, 140)
    Me.Command15.Name = "Command15"
    Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command15.Size = New System.Drawing.Size(177, 25)
    Me.Command15.TabIndex = 18
    Me.Command15.Text = "土間床データ入力終了"
    Me.Command15.UseVisualStyleBackColor = false
    '
    '_txt5_3
    '
    Me._txt5_3.AcceptsReturn = true
    Me._txt5_3.BackColor = System.Drawing.SystemColors.Window
    Me._txt5_3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt5_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt5_3.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt5.SetIndex(Me._txt5_3, CType(3,Short))
    Me._txt5_3.Location = New System.Drawing.Point(662, 327)
    Me._txt5_3.MaxLength = 9
    Me._txt5_3.Name = "_txt5_3"
    Me._txt5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt5_3.Size = New System.Drawing.Size(65, 19)
    Me._txt5_3.TabIndex = 17
    '
    '_txt2_3
    '
    Me._txt2_3.AcceptsReturn = true
    Me._txt2_3.BackColor = System.Drawing.SystemColors.Window
    Me._txt2_3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt2_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txt2.SetIndex(Me._txt2_3, CType(3,Short))
    Me._txt2_3.Location = New System.Drawing.Point(472, 328)
    Me._txt2_3.MaxLength = 0
    Me._txt2_3.Name = "_txt2_3"
    Me._txt2_3.ReadOnly = true
    Me._txt2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt2_3.Size = New System.Drawing.Size(17, 19)
    Me._txt2_3.TabIndex = 16
    Me._txt2_3.TabStop = false
    Me._txt2_3.Text = "9"
    Me._txt2_3.Visible = false
    '
    '_txt1_3
    '
    Me._txt1_3.AcceptsReturn = true
    Me._txt1_3.BackColor = System.Drawing.SystemColors.Window
    Me._txt1_3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt1_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt1.SetIndex(Me._txt1_3, CType(3,Short))
    Me._txt1_3.Location = New System.Drawing.Point(376, 328)
    Me._txt1_3.MaxLength = 10
    Me._txt1_3.Name = "_txt1_3"
    Me._txt1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt1_3.Size = New System.Drawing.Size(89, 19)
    Me._txt1_3.TabIndex = 15
    '
    '_txt5_2
    '
    Me._txt5_2.AcceptsReturn = true
    Me._txt5_2.BackColor = System.Drawing.SystemColors.Window
    Me._txt5_2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt5_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt5.SetIndex(Me._txt5_2, CType(2,Short))
    Me._txt5_2.Location = New System.Drawing.Point(662, 303)
    Me._txt5_2.MaxLength = 9
    Me._txt5_2.Name = "_txt5_2"
    Me._txt5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt5_2.Size = New System.Drawing.Size(65, 19)
    Me._txt5_2.TabIndex = 14
    '
    '_txt2_2
    '
    Me._txt2_2.AcceptsReturn = true
    Me._txt2_2.BackColor = System.Drawing.SystemColors.Window
    Me._txt2_2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt2_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txt2.SetIndex(Me._txt2_2, CType(2,Short))
    Me._txt2_2.Location = New System.Drawing.Point(472, 304)
    Me._txt2_2.MaxLength = 0
    Me._txt2_2.Name = "_txt2_2"
    Me._txt2_2.ReadOnly = true
    Me._txt2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt2_2.Size = New System.Drawing.Size(17, 19)
    Me._txt2_2.TabIndex = 13
    Me._txt2_2.TabStop = false
    Me._txt2_2.Text = "9"
    Me._txt2_2.Visible = false
    '
    '_txt1_2
    '
    Me._txt1_2.AcceptsReturn = true
    Me._txt1_2.BackColor = System.Drawing.SystemColors.Window
    Me._txt1_2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt1_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt1.SetIndex(Me._txt1_2, CType(2,Short))
    Me._txt1_2.Location = New System.Drawing.Point(376, 304)
    Me._txt1_2.MaxLength = 10
    Me._txt1_2.Name = "_txt1_2"
    Me._txt1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt1_2.Size = New System.Drawing.Size(89, 19)
    Me._txt1_2.TabIndex = 12
    '
    '_txt5_1
    '
    Me._txt5_1.AcceptsReturn = true
    Me._txt5_1.BackColor = System.Drawing.SystemColors.Window
    Me._txt5_1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt5_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt5_1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt5.SetIndex(Me._txt5_1, CType(1,Short))
    Me._txt5_1.Location = New System.Drawing.Point(662, 279)
    Me._txt5_1.MaxLength = 9
    Me._txt5_1.Name = "_txt5_1"
    Me._txt5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt5_1.Size = New System.Drawing.Size(65, 19)
    Me._txt5_1.TabIndex = 11
    '
    '_txt2_1
    '
    Me._txt2_1.AcceptsReturn = true
    Me._txt2_1.BackColor = System.Drawing.SystemColors.Window
    Me._txt2_1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt2_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txt2.SetIndex(Me._txt2_1, CType(1,Short))
    Me._txt2_1.Location = New System.Drawing.Point(472, 280)
    Me._txt2_1.MaxLength = 0
    Me._txt2_1.Name = "_txt2_1"
    Me._txt2_1.ReadOnly = true
    Me._txt2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt2_1.Size = New System.Drawing.Size(17, 19)
    Me._txt2_1.TabIndex = 10
    Me._txt2_1.TabStop = false
    Me._txt2_1.Text = "9"
    Me._txt2_1.Visible = false
    '
    '_txt1_1
    '
    Me._txt1_1.AcceptsReturn = true
    Me._txt1_1.BackColor = System.Drawing.SystemColors.Window
    Me._txt1_1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt1_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt1.SetIndex(Me._txt1_1, CType(1,Short))
    Me._txt1_1.Location = New System.Drawing.Point(376, 280)
    Me._txt1_1.MaxLength = 10
    Me._txt1_1.Name = "_txt1_1"
    Me._txt1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt1_1.Size = New System.Drawing.Size(89, 19)
    Me._txt1_1.TabIndex = 9
    '
    '_txt5_0
    '
    Me._txt5_0.AcceptsReturn = true
    Me._txt5_0.BackColor = System.Drawing.SystemColors.Window
    Me._txt5_0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt5_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt5_0.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt5.SetIndex(Me._txt5_0, CType(0,Short))
    Me._txt5_0.Location = New System.Drawing.Point(662, 255)
    Me._txt5_0.MaxLength = 9
    Me._txt5_0.Name = "_txt5_0"
    Me._txt5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt5_0.Size = New System.Drawing.Size(65, 19)
    Me._txt5_0.TabIndex = 8
    '
    '_txt2_0
    '
    Me._txt2_0.AcceptsReturn = true
    Me._txt2_0.BackColor = System.Drawing.SystemColors.Window
    Me._txt2_0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt2_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txt2.SetIndex(Me._txt2_0, CType(0,Short))
    Me._txt2_0.Location = New System.Drawing.Point(472, 256)
    Me._txt2_0.MaxLength = 0
    Me._txt2_0.Name = "_txt2_0"
    Me._txt2_0.ReadOnly = true
    Me._txt2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt2_0.Size = New System.Drawing.Size(17, 19)
    Me._txt2_0.TabIndex = 7
    Me._txt2_0.TabStop = false
    Me._txt2_0.Text = "9"
    Me._txt2_0.Visible = false
    '
    '_txt1_0
    '
    Me._txt1_0.AcceptsReturn = true
    Me._txt1_0.BackColor = System.Drawing.SystemColors.Window
    Me._txt1_0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me._txt1_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._txt1_0.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt1.SetIndex(Me._txt1_0, CType(0,Short))
    Me._txt1_0.Location = New System.Drawing.Point(376, 256)
    Me._txt1_0.MaxLength = 10
    Me._txt1_0.Name = "_txt1_0"
    Me._txt1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._txt1_0.Size = New System.Drawing.Size(89, 19)
    Me._txt1_0.TabIndex = 0
    '
    'Text1
    '
    Me.Text1.AcceptsReturn = true
    Me.Text1.BackColor = System.Drawing.SystemColors.Window
    Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text1.Location = New System.Drawing.Point(440, 207)
    Me.Text1.MaxLength = 0
    Me.Text1.Name = "Text1"
    Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text1.Size = New System.Drawing.Size(25, 19)
    Me.Text1.TabIndex = 6
    '
    'Command1
    '
    Me.Command1.BackColor = System.Drawing.SystemColors.Control
    Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command1.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command1.Location = New System.Drawing.Point(584, 139)
    Me.Command1.Name = "Command1"
    Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command1.Size = New System.Drawing.Size(149, 27)
    Me.Command1.TabIndex = 5
    Me.Command1.Text = "土間床データ入力し直し"
    Me.Command1.UseVisualStyleBackColor = false
    Me.Command1.Visible = false
    '
    '_cboHekitai_3
    '
    Me._cboHekitai_3.BackColor = System.Drawing.SystemColors.Window
    Me._cboHekitai_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._cboHekitai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._cboHekitai_3.ForeColor = System.Drawing.SystemColors.WindowText
    Me._cboHekitai_3.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cboHekitai.SetIndex(Me._cboHekitai_3, CType(3,Short))
    Me._cboHekitai_3.Location = New System.Drawing.Point(496, 328)
    Me._cboHekitai_3.Name = "_cboHekitai_3"
    Me._cboHekitai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._cboHekitai_3.Size = New System.Drawing.Size(113, 20)
    Me._cboHekitai_3.TabIndex = 4
    '
    '_cboHekitai_2
    '
    Me._cboHekitai_2.BackColor = System.Drawing.SystemColors.Window
    Me._cboHekitai_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._cboHekitai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._cboHekitai_2.ForeColor = System.Drawing.SystemColors.WindowText
    Me._cboHekitai_2.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cboHekitai.SetIndex(Me._cboHekitai_2, CType(2,Short))
    Me._cboHekitai_2.Location = New System.Drawing.Point(496, 304)
    Me._cboHekitai_2.Name = "_cboHekitai_2"
    Me._cboHekitai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._cboHekitai_2.Size = New System.Drawing.Size(113, 20)
    Me._cboHekitai_2.TabIndex = 3
    '
    '_cboHekitai_1
    '
    Me._cboHekitai_1.BackColor = System.Drawing.SystemColors.Window
    Me._cboHekitai_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._cboHekitai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._cboHekitai_1.ForeColor = System.Drawing.SystemColors.WindowText
    Me._cboHekitai_1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cboHekitai.SetIndex(Me._cboHekitai_1, CType(1,Short))
    Me._cboHekitai_1.Location = New System.Drawing.Point(496, 280)
    Me._cboHekitai_1.Name = "_cboHekitai_1"
    Me._cboHekitai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._cboHekitai_1.Size = New System.Drawing.Size(113, 20)
    Me._cboHekitai_1.TabIndex = 2
    '
    '_cboHekitai_0
    '
    Me._cboHekitai_0.BackColor = System.Drawing.SystemColors.Window
    Me._cboHekitai_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._cboHekitai_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me._cboHekitai_0.ForeColor = System.Drawing.SystemColors.WindowText
    Me._cboHekitai_0.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.cboHekitai.SetIndex(Me._cboHekitai_0, CType(0,Short))
    Me._cboHekitai_0.Location = New System.Drawing.Point(496, 256)
    Me._cboHekitai_0.Name = "_cboHekitai_0"
    Me._cboHekitai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._cboHekitai_0.Size = New System.Drawing.Size(113, 20)
    Me._cboHekitai_0.TabIndex = 1
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label1.ForeColor = System.Drawing.Color.Red
    Me.Label1.Location = New System.Drawing.Point(96, 95)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(273, 33)
    Me.Label1.TabIndex = 27
    Me.Label1.Text = "Label1"
    '
    '_lblNumber_3
    '
    Me._lblNumber_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me._lblNumber_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblNumber_3.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me._lblNumber_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblNumber.SetIndex(Me._lblNumber_3, CType(3,Short))
    Me._lblNumber_3.Location = New System.Drawing.Point(352, 328)
    Me._lblNumber_3.Name = "_lblNumber_3"
    Me._lblNumber_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblNumber_3.Size = New System.Drawing.Size(17, 17)
    Me._lblNumber_3.TabIndex = 26
    Me._lblNumber_3.Text = "④"
    '
    '_lblNumber_2
    '
    Me._lblNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me._lblNumber_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblNumber_2.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me._lblNumber_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblNumber.SetIndex(Me._lblNumber_2, CType(2,Short))
    Me._lblNumber_2.Location = New System.Drawing.Point(352, 304)
    Me._lblNumber_2.Name = "_lblNumber_2"
    Me._lblNumber_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblNumber_2.Size = New System.Drawing.Size(17, 17)
    Me._lblNumber_2.TabIndex = 25
    Me._lblNumber_2.Text = "③"
    '
    '_lblNumber_1
    '
    Me._lblNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me._lblNumber_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblNumber_1.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me._lblNumber_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblNumber.SetIndex(Me._lblNumber_1, CType(1,Short))
    Me._lblNumber_1.Location = New System.Drawing.Point(352, 280)
    Me._lblNumber_1.Name = "_lblNumber_1"
    Me._lblNumber_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblNumber_1.Size = New System.Drawing.Size(17, 17)
    Me._lblNumber_1.TabIndex = 24
    Me._lblNumber_1.Text = "②"
    '
    '_lblNumber_0
    '
    Me._lblNumber_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me._lblNumber_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._lblNumber_0.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me._lblNumber_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me.lblNumber.SetIndex(Me._lblNumber_0, CType(0,Short))
    Me._lblNumber_0.Location = New System.Drawing.Point(352, 256)
    Me._lblNumber_0.Name = "_lblNumber_0"
    Me._lblNumber_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._lblNumber_0.Size = New System.Drawing.Size(17, 17)
    Me._lblNumber_0.TabIndex = 23
    Me._lblNumber_0.Text = "①"
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(649, 232)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(85, 21)
    Me.Label6.TabIndex = 22
    Me.Label6.Text = "　面積（㎡）"
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(384, 236)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(81, 17)
    Me.Label2.TabIndex = 21
    Me.Label2.Text = "土間床名称"
    '
    'Label20
    '
    Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label20.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label20.Location = New System.Drawing.Point(342, 207)
    Me.Label20.Name = "Label20"
    Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label20.Size = New System.Drawing.Size(92, 16)
    Me.Label20.TabIndex = 20
    Me.Label20.Text = "土間床データ数"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(482, 232)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(140, 20)
    Me.Label4.TabIndex = 19
    Me.Label4.Text = "　壁体番号：　壁体名称"
    '
    'Button1
    '
    Me.Button1.BackColor = System.Drawing.SystemColors.Control
    Me.Button1.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Button1.Location = New System.Drawing.Point(399, 139)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(154, 28)
    Me.Button1.TabIndex = 28
    Me.Button1.Text = "土間床データ入力無し"
    Me.Button1.UseVisualStyleBackColor = false
    '
    'TextBox1
    '
    Me.TextBox1.AcceptsReturn = true
    Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.TextBox1.Location = New System.Drawing.Point(662, 353)
    Me.TextBox1.MaxLength = 9
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TextBox1.Size = New System.Drawing.Size(65, 19)
    Me.TextBox1.TabIndex = 32
    '
    'TextBox2
    '
    Me.TextBox2.AcceptsReturn = true
    Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TextBox2.Location = New System.Drawing.Point(472, 354)
    Me.TextBox2.MaxLength = 0
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.ReadOnly = true
    Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TextBox2.Size = New System.Drawing.Size(17, 19)
    Me.TextBox2.TabIndex = 31
    Me.TextBox2.TabStop = false
    Me.TextBox2.Text = "9"
    Me.TextBox2.Visible = false
    '
    'TextBox3
    '
    Me.TextBox3.AcceptsReturn = true
    Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
    Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TextBox3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.TextBox3.Location = New System.Drawing.Point(376, 354)
    Me.TextBox3.MaxLength = 10
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TextBox3.Size = New System.Drawing.Size(89, 19)
    Me.TextBox3.TabIndex = 30
    '
    'ComboBox1
    '
    Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
    Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
    Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ComboBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.ComboBox1.Location = New System.Drawing.Point(496, 354)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ComboBox1.Size = New System.Drawing.Size(113, 20)
    Me.ComboBox1.TabIndex = 29
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(352, 354)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(17, 17)
    Me.Label3.TabIndex = 33
    Me.Label3.Text = "⑤"
    '
    'Label5
    '
    Me.Label5.AutoSize = true
    Me.Label5.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(340, 170)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(335, 28)
    Me.Label5.TabIndex = 108
    Me.Label5.Text = "＊①番目から順番に入力してください"
    '
    'frmDomaYuka
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
    Me.ClientSize = New System.Drawing.Size(1016, 676)
    Me.ControlBox = false
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.TextBox1)
    Me.Controls.Add(Me.TextBox2)
    Me.Controls.Add(Me.TextBox3)
    Me.Controls.Add(Me.ComboBox1)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.Command15)
    Me.Controls.Add(Me._txt5_3)
    Me.Controls.Add(Me._txt2_3)
    Me.Controls.Add(Me._txt1_3)
    Me.Controls.Add(Me._txt5_2)
    Me.Controls.Add(Me._txt2_2)
    Me.Controls.Add(Me._txt1_2)
    Me.Controls.Add(Me._txt5_1)
    Me.Controls.Add(Me._txt2_1)
    Me.Controls.Add(Me._txt1_1)
    Me.Controls.Add(Me._txt5_0)
    Me.Controls.Add(Me._txt2_0)
    Me.Controls.Add(Me._txt1_0)
    Me.Controls.Add(Me.Text1)
    Me.Controls.Add(Me.Command1)
    Me.Controls.Add(Me._cboHekitai_3)
    Me.Controls.Add(Me._cboHekitai_2)
    Me.Controls.Add(Me._cboHekitai_1)
    Me.Controls.Add(Me._cboHekitai_0)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me._lblNumber_3)
    Me.Controls.Add(Me._lblNumber_2)
    Me.Controls.Add(Me._lblNumber_1)
    Me.Controls.Add(Me._lblNumber_0)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label20)
    Me.Controls.Add(Me.Label4)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(17, 79)
    Me.Name = "frmDomaYuka"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
    Me.Text = "土間床データ"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2 As System.Windows.Forms.TextBox
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
