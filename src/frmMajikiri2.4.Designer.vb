Partial Class frmMajikiri2
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMajikiri2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._txt4_11 = New System.Windows.Forms.TextBox()
        Me._txt4_10 = New System.Windows.Forms.TextBox()
        Me._txt4_9 = New System.Windows.Forms.TextBox()
        Me._txt4_8 = New System.Windows.Forms.TextBox()
        Me._txt5_11 = New System.Windows.Forms.TextBox()
        Me._txt2_11 = New System.Windows.Forms.TextBox()
        Me._txt1_11 = New System.Windows.Forms.TextBox()
        Me._txt5_10 = New System.Windows.Forms.TextBox()
        Me._txt2_10 = New System.Windows.Forms.TextBox()
        Me._txt1_10 = New System.Windows.Forms.TextBox()
        Me._txt5_9 = New System.Windows.Forms.TextBox()
        Me._txt2_9 = New System.Windows.Forms.TextBox()
        Me._txt1_9 = New System.Windows.Forms.TextBox()
        Me._txt5_8 = New System.Windows.Forms.TextBox()
        Me._txt2_8 = New System.Windows.Forms.TextBox()
        Me._txt1_8 = New System.Windows.Forms.TextBox()
        Me._cboHekitai_11 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_10 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_9 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_8 = New System.Windows.Forms.ComboBox()
        Me._txt4_7 = New System.Windows.Forms.TextBox()
        Me._txt4_6 = New System.Windows.Forms.TextBox()
        Me._txt4_5 = New System.Windows.Forms.TextBox()
        Me._txt4_4 = New System.Windows.Forms.TextBox()
        Me._txt5_7 = New System.Windows.Forms.TextBox()
        Me._txt2_7 = New System.Windows.Forms.TextBox()
        Me._txt1_7 = New System.Windows.Forms.TextBox()
        Me._txt5_6 = New System.Windows.Forms.TextBox()
        Me._txt2_6 = New System.Windows.Forms.TextBox()
        Me._txt1_6 = New System.Windows.Forms.TextBox()
        Me._txt5_5 = New System.Windows.Forms.TextBox()
        Me._txt2_5 = New System.Windows.Forms.TextBox()
        Me._txt1_5 = New System.Windows.Forms.TextBox()
        Me._txt5_4 = New System.Windows.Forms.TextBox()
        Me._txt2_4 = New System.Windows.Forms.TextBox()
        Me._txt1_4 = New System.Windows.Forms.TextBox()
        Me._cboHekitai_7 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_6 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_5 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_4 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_0 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_1 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_2 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_3 = New System.Windows.Forms.ComboBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me._txt1_0 = New System.Windows.Forms.TextBox()
        Me._txt2_0 = New System.Windows.Forms.TextBox()
        Me._txt5_0 = New System.Windows.Forms.TextBox()
        Me._txt1_1 = New System.Windows.Forms.TextBox()
        Me._txt2_1 = New System.Windows.Forms.TextBox()
        Me._txt5_1 = New System.Windows.Forms.TextBox()
        Me._txt1_2 = New System.Windows.Forms.TextBox()
        Me._txt2_2 = New System.Windows.Forms.TextBox()
        Me._txt5_2 = New System.Windows.Forms.TextBox()
        Me._txt1_3 = New System.Windows.Forms.TextBox()
        Me._txt2_3 = New System.Windows.Forms.TextBox()
        Me._txt5_3 = New System.Windows.Forms.TextBox()
        Me._txt4_0 = New System.Windows.Forms.TextBox()
        Me._txt4_1 = New System.Windows.Forms.TextBox()
        Me._txt4_2 = New System.Windows.Forms.TextBox()
        Me._txt4_3 = New System.Windows.Forms.TextBox()
        Me.Command15 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._lblNumber_11 = New System.Windows.Forms.Label()
        Me._lblNumber_10 = New System.Windows.Forms.Label()
        Me._lblNumber_9 = New System.Windows.Forms.Label()
        Me._lblNumber_8 = New System.Windows.Forms.Label()
        Me._lblNumber_7 = New System.Windows.Forms.Label()
        Me._lblNumber_6 = New System.Windows.Forms.Label()
        Me._lblNumber_5 = New System.Windows.Forms.Label()
        Me._lblNumber_4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._lblNumber_0 = New System.Windows.Forms.Label()
        Me._lblNumber_1 = New System.Windows.Forms.Label()
        Me._lblNumber_2 = New System.Windows.Forms.Label()
        Me._lblNumber_3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboHekitai = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.lblNumber = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(13, 128)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(503, 58)
        Me.Frame1.TabIndex = 80
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "注意"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(87, 20)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(321, 31)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "隣室番号は、隣接するスペースＮＯ．"
        '
        '_txt4_11
        '
        Me._txt4_11.AcceptsReturn = True
        Me._txt4_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_11, CType(11, Short))
        Me._txt4_11.Location = New System.Drawing.Point(792, 890)
        Me._txt4_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_11.MaxLength = 2
        Me._txt4_11.Name = "_txt4_11"
        Me._txt4_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_11.Size = New System.Drawing.Size(32, 22)
        Me._txt4_11.TabIndex = 75
        Me._txt4_11.Visible = False
        '
        '_txt4_10
        '
        Me._txt4_10.AcceptsReturn = True
        Me._txt4_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_10, CType(10, Short))
        Me._txt4_10.Location = New System.Drawing.Point(792, 840)
        Me._txt4_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_10.MaxLength = 2
        Me._txt4_10.Name = "_txt4_10"
        Me._txt4_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_10.Size = New System.Drawing.Size(32, 22)
        Me._txt4_10.TabIndex = 74
        Me._txt4_10.Visible = False
        '
        '_txt4_9
        '
        Me._txt4_9.AcceptsReturn = True
        Me._txt4_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_9, CType(9, Short))
        Me._txt4_9.Location = New System.Drawing.Point(792, 790)
        Me._txt4_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_9.MaxLength = 2
        Me._txt4_9.Name = "_txt4_9"
        Me._txt4_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_9.Size = New System.Drawing.Size(32, 22)
        Me._txt4_9.TabIndex = 73
        Me._txt4_9.Visible = False
        '
        '_txt4_8
        '
        Me._txt4_8.AcceptsReturn = True
        Me._txt4_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_8, CType(8, Short))
        Me._txt4_8.Location = New System.Drawing.Point(792, 738)
        Me._txt4_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_8.MaxLength = 2
        Me._txt4_8.Name = "_txt4_8"
        Me._txt4_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_8.Size = New System.Drawing.Size(32, 22)
        Me._txt4_8.TabIndex = 72
        Me._txt4_8.Visible = False
        '
        '_txt5_11
        '
        Me._txt5_11.AcceptsReturn = True
        Me._txt5_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_11, CType(11, Short))
        Me._txt5_11.Location = New System.Drawing.Point(845, 890)
        Me._txt5_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_11.MaxLength = 9
        Me._txt5_11.Name = "_txt5_11"
        Me._txt5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_11.Size = New System.Drawing.Size(85, 22)
        Me._txt5_11.TabIndex = 71
        Me._txt5_11.Visible = False
        '
        '_txt2_11
        '
        Me._txt2_11.AcceptsReturn = True
        Me._txt2_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_11, CType(11, Short))
        Me._txt2_11.Location = New System.Drawing.Point(589, 890)
        Me._txt2_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_11.MaxLength = 0
        Me._txt2_11.Name = "_txt2_11"
        Me._txt2_11.ReadOnly = True
        Me._txt2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_11.Size = New System.Drawing.Size(21, 22)
        Me._txt2_11.TabIndex = 70
        Me._txt2_11.TabStop = False
        Me._txt2_11.Text = "11"
        Me._txt2_11.Visible = False
        '
        '_txt1_11
        '
        Me._txt1_11.AcceptsReturn = True
        Me._txt1_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_11, CType(11, Short))
        Me._txt1_11.Location = New System.Drawing.Point(461, 890)
        Me._txt1_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_11.MaxLength = 10
        Me._txt1_11.Name = "_txt1_11"
        Me._txt1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_11.Size = New System.Drawing.Size(117, 22)
        Me._txt1_11.TabIndex = 69
        Me._txt1_11.Visible = False
        '
        '_txt5_10
        '
        Me._txt5_10.AcceptsReturn = True
        Me._txt5_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_10, CType(10, Short))
        Me._txt5_10.Location = New System.Drawing.Point(845, 840)
        Me._txt5_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_10.MaxLength = 9
        Me._txt5_10.Name = "_txt5_10"
        Me._txt5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_10.Size = New System.Drawing.Size(85, 22)
        Me._txt5_10.TabIndex = 68
        Me._txt5_10.Visible = False
        '
        '_txt2_10
        '
        Me._txt2_10.AcceptsReturn = True
        Me._txt2_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_10, CType(10, Short))
        Me._txt2_10.Location = New System.Drawing.Point(589, 840)
        Me._txt2_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_10.MaxLength = 0
        Me._txt2_10.Name = "_txt2_10"
        Me._txt2_10.ReadOnly = True
        Me._txt2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_10.Size = New System.Drawing.Size(21, 22)
        Me._txt2_10.TabIndex = 67
        Me._txt2_10.TabStop = False
        Me._txt2_10.Text = "11"
        Me._txt2_10.Visible = False
        '
        '_txt1_10
        '
        Me._txt1_10.AcceptsReturn = True
        Me._txt1_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_10, CType(10, Short))
        Me._txt1_10.Location = New System.Drawing.Point(461, 840)
        Me._txt1_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_10.MaxLength = 10
        Me._txt1_10.Name = "_txt1_10"
        Me._txt1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_10.Size = New System.Drawing.Size(117, 22)
        Me._txt1_10.TabIndex = 66
        Me._txt1_10.Visible = False
        '
        '_txt5_9
        '
        Me._txt5_9.AcceptsReturn = True
        Me._txt5_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_9, CType(9, Short))
        Me._txt5_9.Location = New System.Drawing.Point(845, 790)
        Me._txt5_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_9.MaxLength = 9
        Me._txt5_9.Name = "_txt5_9"
        Me._txt5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_9.Size = New System.Drawing.Size(85, 22)
        Me._txt5_9.TabIndex = 65
        Me._txt5_9.Visible = False
        '
        '_txt2_9
        '
        Me._txt2_9.AcceptsReturn = True
        Me._txt2_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_9, CType(9, Short))
        Me._txt2_9.Location = New System.Drawing.Point(589, 790)
        Me._txt2_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_9.MaxLength = 0
        Me._txt2_9.Name = "_txt2_9"
        Me._txt2_9.ReadOnly = True
        Me._txt2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_9.Size = New System.Drawing.Size(21, 22)
        Me._txt2_9.TabIndex = 64
        Me._txt2_9.TabStop = False
        Me._txt2_9.Text = "11"
        Me._txt2_9.Visible = False
        '
        '_txt1_9
        '
        Me._txt1_9.AcceptsReturn = True
        Me._txt1_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_9, CType(9, Short))
        Me._txt1_9.Location = New System.Drawing.Point(461, 790)
        Me._txt1_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_9.MaxLength = 10
        Me._txt1_9.Name = "_txt1_9"
        Me._txt1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_9.Size = New System.Drawing.Size(117, 22)
        Me._txt1_9.TabIndex = 63
        Me._txt1_9.Visible = False
        '
        '_txt5_8
        '
        Me._txt5_8.AcceptsReturn = True
        Me._txt5_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_8, CType(8, Short))
        Me._txt5_8.Location = New System.Drawing.Point(845, 738)
        Me._txt5_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_8.MaxLength = 9
        Me._txt5_8.Name = "_txt5_8"
        Me._txt5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_8.Size = New System.Drawing.Size(85, 22)
        Me._txt5_8.TabIndex = 62
        Me._txt5_8.Visible = False
        '
        '_txt2_8
        '
        Me._txt2_8.AcceptsReturn = True
        Me._txt2_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_8, CType(8, Short))
        Me._txt2_8.Location = New System.Drawing.Point(589, 738)
        Me._txt2_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_8.MaxLength = 0
        Me._txt2_8.Name = "_txt2_8"
        Me._txt2_8.ReadOnly = True
        Me._txt2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_8.Size = New System.Drawing.Size(21, 22)
        Me._txt2_8.TabIndex = 61
        Me._txt2_8.TabStop = False
        Me._txt2_8.Text = "11"
        Me._txt2_8.Visible = False
        '
        '_txt1_8
        '
        Me._txt1_8.AcceptsReturn = True
        Me._txt1_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_8, CType(8, Short))
        Me._txt1_8.Location = New System.Drawing.Point(461, 738)
        Me._txt1_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_8.MaxLength = 10
        Me._txt1_8.Name = "_txt1_8"
        Me._txt1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_8.Size = New System.Drawing.Size(117, 22)
        Me._txt1_8.TabIndex = 60
        Me._txt1_8.Visible = False
        '
        '_cboHekitai_11
        '
        Me._cboHekitai_11.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_11, CType(11, Short))
        Me._cboHekitai_11.Location = New System.Drawing.Point(621, 890)
        Me._cboHekitai_11.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_11.Name = "_cboHekitai_11"
        Me._cboHekitai_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_11.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_11.TabIndex = 59
        Me._cboHekitai_11.Visible = False
        '
        '_cboHekitai_10
        '
        Me._cboHekitai_10.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_10, CType(10, Short))
        Me._cboHekitai_10.Location = New System.Drawing.Point(621, 840)
        Me._cboHekitai_10.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_10.Name = "_cboHekitai_10"
        Me._cboHekitai_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_10.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_10.TabIndex = 58
        Me._cboHekitai_10.Visible = False
        '
        '_cboHekitai_9
        '
        Me._cboHekitai_9.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_9, CType(9, Short))
        Me._cboHekitai_9.Location = New System.Drawing.Point(621, 790)
        Me._cboHekitai_9.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_9.Name = "_cboHekitai_9"
        Me._cboHekitai_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_9.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_9.TabIndex = 57
        Me._cboHekitai_9.Visible = False
        '
        '_cboHekitai_8
        '
        Me._cboHekitai_8.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_8, CType(8, Short))
        Me._cboHekitai_8.Location = New System.Drawing.Point(621, 738)
        Me._cboHekitai_8.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_8.Name = "_cboHekitai_8"
        Me._cboHekitai_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_8.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_8.TabIndex = 56
        Me._cboHekitai_8.Visible = False
        '
        '_txt4_7
        '
        Me._txt4_7.AcceptsReturn = True
        Me._txt4_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_7, CType(7, Short))
        Me._txt4_7.Location = New System.Drawing.Point(792, 688)
        Me._txt4_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_7.MaxLength = 2
        Me._txt4_7.Name = "_txt4_7"
        Me._txt4_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_7.Size = New System.Drawing.Size(32, 22)
        Me._txt4_7.TabIndex = 51
        Me._txt4_7.Visible = False
        '
        '_txt4_6
        '
        Me._txt4_6.AcceptsReturn = True
        Me._txt4_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_6, CType(6, Short))
        Me._txt4_6.Location = New System.Drawing.Point(792, 638)
        Me._txt4_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_6.MaxLength = 2
        Me._txt4_6.Name = "_txt4_6"
        Me._txt4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_6.Size = New System.Drawing.Size(32, 22)
        Me._txt4_6.TabIndex = 50
        Me._txt4_6.Visible = False
        '
        '_txt4_5
        '
        Me._txt4_5.AcceptsReturn = True
        Me._txt4_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_5, CType(5, Short))
        Me._txt4_5.Location = New System.Drawing.Point(792, 585)
        Me._txt4_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_5.MaxLength = 2
        Me._txt4_5.Name = "_txt4_5"
        Me._txt4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_5.Size = New System.Drawing.Size(32, 22)
        Me._txt4_5.TabIndex = 49
        Me._txt4_5.Visible = False
        '
        '_txt4_4
        '
        Me._txt4_4.AcceptsReturn = True
        Me._txt4_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_4, CType(4, Short))
        Me._txt4_4.Location = New System.Drawing.Point(792, 529)
        Me._txt4_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_4.MaxLength = 2
        Me._txt4_4.Name = "_txt4_4"
        Me._txt4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_4.Size = New System.Drawing.Size(32, 22)
        Me._txt4_4.TabIndex = 48
        Me._txt4_4.Visible = False
        '
        '_txt5_7
        '
        Me._txt5_7.AcceptsReturn = True
        Me._txt5_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_7, CType(7, Short))
        Me._txt5_7.Location = New System.Drawing.Point(845, 688)
        Me._txt5_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_7.MaxLength = 9
        Me._txt5_7.Name = "_txt5_7"
        Me._txt5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_7.Size = New System.Drawing.Size(85, 22)
        Me._txt5_7.TabIndex = 47
        Me._txt5_7.Visible = False
        '
        '_txt2_7
        '
        Me._txt2_7.AcceptsReturn = True
        Me._txt2_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_7, CType(7, Short))
        Me._txt2_7.Location = New System.Drawing.Point(589, 688)
        Me._txt2_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_7.MaxLength = 0
        Me._txt2_7.Name = "_txt2_7"
        Me._txt2_7.ReadOnly = True
        Me._txt2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_7.Size = New System.Drawing.Size(21, 22)
        Me._txt2_7.TabIndex = 46
        Me._txt2_7.TabStop = False
        Me._txt2_7.Text = "11"
        Me._txt2_7.Visible = False
        '
        '_txt1_7
        '
        Me._txt1_7.AcceptsReturn = True
        Me._txt1_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_7, CType(7, Short))
        Me._txt1_7.Location = New System.Drawing.Point(461, 688)
        Me._txt1_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_7.MaxLength = 10
        Me._txt1_7.Name = "_txt1_7"
        Me._txt1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_7.Size = New System.Drawing.Size(117, 22)
        Me._txt1_7.TabIndex = 45
        Me._txt1_7.Visible = False
        '
        '_txt5_6
        '
        Me._txt5_6.AcceptsReturn = True
        Me._txt5_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_6, CType(6, Short))
        Me._txt5_6.Location = New System.Drawing.Point(845, 638)
        Me._txt5_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_6.MaxLength = 9
        Me._txt5_6.Name = "_txt5_6"
        Me._txt5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_6.Size = New System.Drawing.Size(85, 22)
        Me._txt5_6.TabIndex = 44
        Me._txt5_6.Visible = False
        '
        '_txt2_6
        '
        Me._txt2_6.AcceptsReturn = True
        Me._txt2_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_6, CType(6, Short))
        Me._txt2_6.Location = New System.Drawing.Point(589, 638)
        Me._txt2_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_6.MaxLength = 0
        Me._txt2_6.Name = "_txt2_6"
        Me._txt2_6.ReadOnly = True
        Me._txt2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_6.Size = New System.Drawing.Size(21, 22)
        Me._txt2_6.TabIndex = 43
        Me._txt2_6.TabStop = False
        Me._txt2_6.Text = "11"
        Me._txt2_6.Visible = False
        '
        '_txt1_6
        '
        Me._txt1_6.AcceptsReturn = True
        Me._txt1_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_6, CType(6, Short))
        Me._txt1_6.Location = New System.Drawing.Point(461, 638)
        Me._txt1_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_6.MaxLength = 10
        Me._txt1_6.Name = "_txt1_6"
        Me._txt1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_6.Size = New System.Drawing.Size(117, 22)
        Me._txt1_6.TabIndex = 42
        Me._txt1_6.Visible = False
        '
        '_txt5_5
        '
        Me._txt5_5.AcceptsReturn = True
        Me._txt5_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_5, CType(5, Short))
        Me._txt5_5.Location = New System.Drawing.Point(845, 585)
        Me._txt5_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_5.MaxLength = 9
        Me._txt5_5.Name = "_txt5_5"
        Me._txt5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_5.Size = New System.Drawing.Size(85, 22)
        Me._txt5_5.TabIndex = 41
        Me._txt5_5.Visible = False
        '
        '_txt2_5
        '
        Me._txt2_5.AcceptsReturn = True
        Me._txt2_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_5, CType(5, Short))
        Me._txt2_5.Location = New System.Drawing.Point(589, 585)
        Me._txt2_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_5.MaxLength = 0
        Me._txt2_5.Name = "_txt2_5"
        Me._txt2_5.ReadOnly = True
        Me._txt2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_5.Size = New System.Drawing.Size(21, 22)
        Me._txt2_5.TabIndex = 40
        Me._txt2_5.TabStop = False
        Me._txt2_5.Text = "11"
        Me._txt2_5.Visible = False
        '
        '_txt1_5
        '
        Me._txt1_5.AcceptsReturn = True
        Me._txt1_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_5, CType(5, Short))
        Me._txt1_5.Location = New System.Drawing.Point(461, 585)
        Me._txt1_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_5.MaxLength = 10
        Me._txt1_5.Name = "_txt1_5"
        Me._txt1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_5.Size = New System.Drawing.Size(117, 22)
        Me._txt1_5.TabIndex = 39
        Me._txt1_5.Visible = False
        '
        '_txt5_4
        '
        Me._txt5_4.AcceptsReturn = True
        Me._txt5_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_4, CType(4, Short))
        Me._txt5_4.Location = New System.Drawing.Point(845, 529)
        Me._txt5_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_4.MaxLength = 9
        Me._txt5_4.Name = "_txt5_4"
        Me._txt5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_4.Size = New System.Drawing.Size(85, 22)
        Me._txt5_4.TabIndex = 38
        Me._txt5_4.Visible = False
        '
        '_txt2_4
        '
        Me._txt2_4.AcceptsReturn = True
        Me._txt2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_4, CType(4, Short))
        Me._txt2_4.Location = New System.Drawing.Point(589, 529)
        Me._txt2_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_4.MaxLength = 0
        Me._txt2_4.Name = "_txt2_4"
        Me._txt2_4.ReadOnly = True
        Me._txt2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_4.Size = New System.Drawing.Size(21, 22)
        Me._txt2_4.TabIndex = 37
        Me._txt2_4.TabStop = False
        Me._txt2_4.Text = "11"
        Me._txt2_4.Visible = False
        '
        '_txt1_4
        '
        Me._txt1_4.AcceptsReturn = True
        Me._txt1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_4, CType(4, Short))
        Me._txt1_4.Location = New System.Drawing.Point(461, 529)
        Me._txt1_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_4.MaxLength = 10
        Me._txt1_4.Name = "_txt1_4"
        Me._txt1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_4.Size = New System.Drawing.Size(117, 22)
        Me._txt1_4.TabIndex = 36
        Me._txt1_4.Visible = False
        '
        '_cboHekitai_7
        '
        Me._cboHekitai_7.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_7, CType(7, Short))
        Me._cboHekitai_7.Location = New System.Drawing.Point(621, 688)
        Me._cboHekitai_7.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_7.Name = "_cboHekitai_7"
        Me._cboHekitai_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_7.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_7.TabIndex = 35
        Me._cboHekitai_7.Visible = False
        '
        '_cboHekitai_6
        '
        Me._cboHekitai_6.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_6, CType(6, Short))
        Me._cboHekitai_6.Location = New System.Drawing.Point(621, 638)
        Me._cboHekitai_6.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_6.Name = "_cboHekitai_6"
        Me._cboHekitai_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_6.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_6.TabIndex = 34
        Me._cboHekitai_6.Visible = False
        '
        '_cboHekitai_5
        '
        Me._cboHekitai_5.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_5, CType(5, Short))
        Me._cboHekitai_5.Location = New System.Drawing.Point(621, 585)
        Me._cboHekitai_5.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_5.Name = "_cboHekitai_5"
        Me._cboHekitai_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_5.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_5.TabIndex = 33
        Me._cboHekitai_5.Visible = False
        '
        '_cboHekitai_4
        '
        Me._cboHekitai_4.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_4, CType(4, Short))
        Me._cboHekitai_4.Location = New System.Drawing.Point(621, 529)
        Me._cboHekitai_4.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_4.Name = "_cboHekitai_4"
        Me._cboHekitai_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_4.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_4.TabIndex = 32
        Me._cboHekitai_4.Visible = False
        '
        '_cboHekitai_0
        '
        Me._cboHekitai_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_0, CType(0, Short))
        Me._cboHekitai_0.Location = New System.Drawing.Point(621, 330)
        Me._cboHekitai_0.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_0.Name = "_cboHekitai_0"
        Me._cboHekitai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_0.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_0.TabIndex = 22
        '
        '_cboHekitai_1
        '
        Me._cboHekitai_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_1, CType(1, Short))
        Me._cboHekitai_1.Location = New System.Drawing.Point(621, 379)
        Me._cboHekitai_1.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_1.Name = "_cboHekitai_1"
        Me._cboHekitai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_1.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_1.TabIndex = 21
        Me._cboHekitai_1.Visible = False
        '
        '_cboHekitai_2
        '
        Me._cboHekitai_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_2, CType(2, Short))
        Me._cboHekitai_2.Location = New System.Drawing.Point(621, 428)
        Me._cboHekitai_2.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_2.Name = "_cboHekitai_2"
        Me._cboHekitai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_2.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_2.TabIndex = 20
        Me._cboHekitai_2.Visible = False
        '
        '_cboHekitai_3
        '
        Me._cboHekitai_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_3, CType(3, Short))
        Me._cboHekitai_3.Location = New System.Drawing.Point(621, 478)
        Me._cboHekitai_3.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_3.Name = "_cboHekitai_3"
        Me._cboHekitai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_3.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_3.TabIndex = 19
        Me._cboHekitai_3.Visible = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(826, 163)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(213, 32)
        Me.Command1.TabIndex = 18
        Me.Command1.Text = "間仕切りデータ入力し直し"
        Me.Command1.UseVisualStyleBackColor = False
        Me.Command1.Visible = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(496, 234)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(32, 22)
        Me.Text1.TabIndex = 17
        '
        '_txt1_0
        '
        Me._txt1_0.AcceptsReturn = True
        Me._txt1_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_0, CType(0, Short))
        Me._txt1_0.Location = New System.Drawing.Point(461, 330)
        Me._txt1_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_0.MaxLength = 10
        Me._txt1_0.Name = "_txt1_0"
        Me._txt1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_0.Size = New System.Drawing.Size(117, 22)
        Me._txt1_0.TabIndex = 16
        '
        '_txt2_0
        '
        Me._txt2_0.AcceptsReturn = True
        Me._txt2_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_0, CType(0, Short))
        Me._txt2_0.Location = New System.Drawing.Point(589, 330)
        Me._txt2_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_0.MaxLength = 0
        Me._txt2_0.Name = "_txt2_0"
        Me._txt2_0.ReadOnly = True
        Me._txt2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_0.Size = New System.Drawing.Size(21, 22)
        Me._txt2_0.TabIndex = 15
        Me._txt2_0.TabStop = False
        Me._txt2_0.Text = "11"
        Me._txt2_0.Visible = False
        '
        '_txt5_0
        '
        Me._txt5_0.AcceptsReturn = True
        Me._txt5_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_0, CType(0, Short))
        Me._txt5_0.Location = New System.Drawing.Point(845, 330)
        Me._txt5_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_0.MaxLength = 9
        Me._txt5_0.Name = "_txt5_0"
        Me._txt5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_0.Size = New System.Drawing.Size(85, 22)
        Me._txt5_0.TabIndex = 14
        '
        '_txt1_1
        '
        Me._txt1_1.AcceptsReturn = True
        Me._txt1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_1, CType(1, Short))
        Me._txt1_1.Location = New System.Drawing.Point(461, 379)
        Me._txt1_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_1.MaxLength = 10
        Me._txt1_1.Name = "_txt1_1"
        Me._txt1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_1.Size = New System.Drawing.Size(117, 22)
        Me._txt1_1.TabIndex = 13
        Me._txt1_1.Visible = False
        '
        '_txt2_1
        '
        Me._txt2_1.AcceptsReturn = True
        Me._txt2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_1, CType(1, Short))
        Me._txt2_1.Location = New System.Drawing.Point(589, 379)
        Me._txt2_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_1.MaxLength = 0
        Me._txt2_1.Name = "_txt2_1"
        Me._txt2_1.ReadOnly = True
        Me._txt2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_1.Size = New System.Drawing.Size(21, 22)
        Me._txt2_1.TabIndex = 12
        Me._txt2_1.TabStop = False
        Me._txt2_1.Text = "11"
        Me._txt2_1.Visible = False
        '
        '_txt5_1
        '
        Me._txt5_1.AcceptsReturn = True
        Me._txt5_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_1, CType(1, Short))
        Me._txt5_1.Location = New System.Drawing.Point(845, 379)
        Me._txt5_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_1.MaxLength = 9
        Me._txt5_1.Name = "_txt5_1"
        Me._txt5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_1.Size = New System.Drawing.Size(85, 22)
        Me._txt5_1.TabIndex = 11
        Me._txt5_1.Visible = False
        '
        '_txt1_2
        '
        Me._txt1_2.AcceptsReturn = True
        Me._txt1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_2, CType(2, Short))
        Me._txt1_2.Location = New System.Drawing.Point(461, 428)
        Me._txt1_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_2.MaxLength = 10
        Me._txt1_2.Name = "_txt1_2"
        Me._txt1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_2.Size = New System.Drawing.Size(117, 22)
        Me._txt1_2.TabIndex = 10
        Me._txt1_2.Visible = False
        '
        '_txt2_2
        '
        Me._txt2_2.AcceptsReturn = True
        Me._txt2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_2, CType(2, Short))
        Me._txt2_2.Location = New System.Drawing.Point(589, 428)
        Me._txt2_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_2.MaxLength = 0
        Me._txt2_2.Name = "_txt2_2"
        Me._txt2_2.ReadOnly = True
        Me._txt2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_2.Size = New System.Drawing.Size(21, 22)
        Me._txt2_2.TabIndex = 9
        Me._txt2_2.TabStop = False
        Me._txt2_2.Text = "11"
        Me._txt2_2.Visible = False
        '
        '_txt5_2
        '
        Me._txt5_2.AcceptsReturn = True
        Me._txt5_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_2, CType(2, Short))
        Me._txt5_2.Location = New System.Drawing.Point(845, 428)
        Me._txt5_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_2.MaxLength = 9
        Me._txt5_2.Name = "_txt5_2"
        Me._txt5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_2.Size = New System.Drawing.Size(85, 22)
        Me._txt5_2.TabIndex = 8
        Me._txt5_2.Visible = False
        '
        '_txt1_3
        '
        Me._txt1_3.AcceptsReturn = True
        Me._txt1_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_3, CType(3, Short))
        Me._txt1_3.Location = New System.Drawing.Point(461, 478)
        Me._txt1_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_3.MaxLength = 10
        Me._txt1_3.Name = "_txt1_3"
        Me._txt1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_3.Size = New System.Drawing.Size(117, 22)
        Me._txt1_3.TabIndex = 7
        Me._txt1_3.Visible = False
        '
        '_txt2_3
        '
        Me._txt2_3.AcceptsReturn = True
        Me._txt2_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_3, CType(3, Short))
        Me._txt2_3.Location = New System.Drawing.Point(589, 478)
        Me._txt2_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_3.MaxLength = 0
        Me._txt2_3.Name = "_txt2_3"
        Me._txt2_3.ReadOnly = True
        Me._txt2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_3.Size = New System.Drawing.Size(21, 22)
        Me._txt2_3.TabIndex = 6
        Me._txt2_3.TabStop = False
        Me._txt2_3.Text = "11"
        Me._txt2_3.Visible = False
        '
        '_txt5_3
        '
        Me._txt5_3.AcceptsReturn = True
        Me._txt5_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_3, CType(3, Short))
        Me._txt5_3.Location = New System.Drawing.Point(845, 478)
        Me._txt5_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_3.MaxLength = 9
        Me._txt5_3.Name = "_txt5_3"
        Me._txt5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_3.Size = New System.Drawing.Size(85, 22)
        Me._txt5_3.TabIndex = 5
        Me._txt5_3.Visible = False
        '
        '_txt4_0
        '
        Me._txt4_0.AcceptsReturn = True
        Me._txt4_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_0, CType(0, Short))
        Me._txt4_0.Location = New System.Drawing.Point(792, 330)
        Me._txt4_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_0.MaxLength = 2
        Me._txt4_0.Name = "_txt4_0"
        Me._txt4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_0.Size = New System.Drawing.Size(32, 22)
        Me._txt4_0.TabIndex = 4
        '
        '_txt4_1
        '
        Me._txt4_1.AcceptsReturn = True
        Me._txt4_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_1, CType(1, Short))
        Me._txt4_1.Location = New System.Drawing.Point(792, 379)
        Me._txt4_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_1.MaxLength = 2
        Me._txt4_1.Name = "_txt4_1"
        Me._txt4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_1.Size = New System.Drawing.Size(32, 22)
        Me._txt4_1.TabIndex = 3
        Me._txt4_1.Visible = False
        '
        '_txt4_2
        '
        Me._txt4_2.AcceptsReturn = True
        Me._txt4_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_2, CType(2, Short))
        Me._txt4_2.Location = New System.Drawing.Point(792, 428)
        Me._txt4_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_2.MaxLength = 2
        Me._txt4_2.Name = "_txt4_2"
        Me._txt4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_2.Size = New System.Drawing.Size(32, 22)
        Me._txt4_2.TabIndex = 2
        Me._txt4_2.Visible = False
        '
        '_txt4_3
        '
        Me._txt4_3.AcceptsReturn = True
        Me._txt4_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt4_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt4_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt4_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt4.SetIndex(Me._txt4_3, CType(3, Short))
        Me._txt4_3.Location = New System.Drawing.Point(792, 478)
        Me._txt4_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt4_3.MaxLength = 2
        Me._txt4_3.Name = "_txt4_3"
        Me._txt4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt4_3.Size = New System.Drawing.Size(32, 22)
        Me._txt4_3.TabIndex = 1
        Me._txt4_3.Visible = False
        '
        'Command15
        '
        Me.Command15.BackColor = System.Drawing.SystemColors.Control
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Location = New System.Drawing.Point(1064, 164)
        Me.Command15.Margin = New System.Windows.Forms.Padding(4)
        Me.Command15.Name = "Command15"
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.Size = New System.Drawing.Size(220, 31)
        Me.Command15.TabIndex = 0
        Me.Command15.Text = "間仕切りデータ入力終了"
        Me.Command15.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(344, 199)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(449, 31)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Label1"
        '
        '_lblNumber_11
        '
        Me._lblNumber_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_11, CType(11, Short))
        Me._lblNumber_11.Location = New System.Drawing.Point(421, 889)
        Me._lblNumber_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_11.Name = "_lblNumber_11"
        Me._lblNumber_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_11.Size = New System.Drawing.Size(28, 25)
        Me._lblNumber_11.TabIndex = 79
        Me._lblNumber_11.Text = "⑫"
        Me._lblNumber_11.Visible = False
        '
        '_lblNumber_10
        '
        Me._lblNumber_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_10, CType(10, Short))
        Me._lblNumber_10.Location = New System.Drawing.Point(420, 838)
        Me._lblNumber_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_10.Name = "_lblNumber_10"
        Me._lblNumber_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_10.Size = New System.Drawing.Size(28, 25)
        Me._lblNumber_10.TabIndex = 78
        Me._lblNumber_10.Text = "⑪"
        Me._lblNumber_10.Visible = False
        '
        '_lblNumber_9
        '
        Me._lblNumber_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_9, CType(9, Short))
        Me._lblNumber_9.Location = New System.Drawing.Point(421, 789)
        Me._lblNumber_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_9.Name = "_lblNumber_9"
        Me._lblNumber_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_9.Size = New System.Drawing.Size(28, 25)
        Me._lblNumber_9.TabIndex = 77
        Me._lblNumber_9.Text = "⑩"
        Me._lblNumber_9.Visible = False
        '
        '_lblNumber_8
        '
        Me._lblNumber_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_8, CType(8, Short))
        Me._lblNumber_8.Location = New System.Drawing.Point(419, 735)
        Me._lblNumber_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_8.Name = "_lblNumber_8"
        Me._lblNumber_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_8.Size = New System.Drawing.Size(28, 25)
        Me._lblNumber_8.TabIndex = 76
        Me._lblNumber_8.Text = "⑨"
        Me._lblNumber_8.Visible = False
        '
        '_lblNumber_7
        '
        Me._lblNumber_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_7, CType(7, Short))
        Me._lblNumber_7.Location = New System.Drawing.Point(419, 687)
        Me._lblNumber_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_7.Name = "_lblNumber_7"
        Me._lblNumber_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_7.Size = New System.Drawing.Size(28, 25)
        Me._lblNumber_7.TabIndex = 55
        Me._lblNumber_7.Text = "⑧"
        Me._lblNumber_7.Visible = False
        '
        '_lblNumber_6
        '
        Me._lblNumber_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_6, CType(6, Short))
        Me._lblNumber_6.Location = New System.Drawing.Point(418, 637)
        Me._lblNumber_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_6.Name = "_lblNumber_6"
        Me._lblNumber_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_6.Size = New System.Drawing.Size(28, 30)
        Me._lblNumber_6.TabIndex = 54
        Me._lblNumber_6.Text = "⑦"
        Me._lblNumber_6.Visible = False
        '
        '_lblNumber_5
        '
        Me._lblNumber_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_5, CType(5, Short))
        Me._lblNumber_5.Location = New System.Drawing.Point(416, 584)
        Me._lblNumber_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_5.Name = "_lblNumber_5"
        Me._lblNumber_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_5.Size = New System.Drawing.Size(33, 25)
        Me._lblNumber_5.TabIndex = 53
        Me._lblNumber_5.Text = "⑥"
        Me._lblNumber_5.Visible = False
        '
        '_lblNumber_4
        '
        Me._lblNumber_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_4, CType(4, Short))
        Me._lblNumber_4.Location = New System.Drawing.Point(417, 529)
        Me._lblNumber_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_4.Name = "_lblNumber_4"
        Me._lblNumber_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_4.Size = New System.Drawing.Size(37, 25)
        Me._lblNumber_4.TabIndex = 52
        Me._lblNumber_4.Text = "⑤"
        Me._lblNumber_4.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(607, 292)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(165, 21)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "　壁体番号：　壁体名称"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(345, 234)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(149, 24)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "間仕切りデータ数"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(469, 292)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 21)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "間仕切り名称"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(861, 292)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(91, 26)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "面積（㎡）"
        '
        '_lblNumber_0
        '
        Me._lblNumber_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_0, CType(0, Short))
        Me._lblNumber_0.Location = New System.Drawing.Point(415, 330)
        Me._lblNumber_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_0.Name = "_lblNumber_0"
        Me._lblNumber_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_0.Size = New System.Drawing.Size(39, 25)
        Me._lblNumber_0.TabIndex = 27
        Me._lblNumber_0.Text = "①"
        '
        '_lblNumber_1
        '
        Me._lblNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_1, CType(1, Short))
        Me._lblNumber_1.Location = New System.Drawing.Point(415, 379)
        Me._lblNumber_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_1.Name = "_lblNumber_1"
        Me._lblNumber_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_1.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_1.TabIndex = 26
        Me._lblNumber_1.Text = "②"
        Me._lblNumber_1.Visible = False
        '
        '_lblNumber_2
        '
        Me._lblNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_2, CType(2, Short))
        Me._lblNumber_2.Location = New System.Drawing.Point(416, 428)
        Me._lblNumber_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_2.Name = "_lblNumber_2"
        Me._lblNumber_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_2.Size = New System.Drawing.Size(39, 25)
        Me._lblNumber_2.TabIndex = 25
        Me._lblNumber_2.Text = "③"
        Me._lblNumber_2.Visible = False
        '
        '_lblNumber_3
        '
        Me._lblNumber_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._lblNumber_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_3, CType(3, Short))
        Me._lblNumber_3.Location = New System.Drawing.Point(416, 478)
        Me._lblNumber_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_3.Name = "_lblNumber_3"
        Me._lblNumber_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_3.Size = New System.Drawing.Size(41, 25)
        Me._lblNumber_3.TabIndex = 24
        Me._lblNumber_3.Text = "④"
        Me._lblNumber_3.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(780, 292)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(73, 21)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "隣室番号"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(584, 164)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(209, 32)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "間仕切りデータ入力無し"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(968, 328)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 26)
        Me.Button2.TabIndex = 130
        Me.Button2.Text = "1行追加"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(968, 376)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 26)
        Me.Button3.TabIndex = 131
        Me.Button3.Text = "1行追加"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(968, 428)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 26)
        Me.Button4.TabIndex = 132
        Me.Button4.Text = "1行追加"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(968, 475)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 26)
        Me.Button5.TabIndex = 133
        Me.Button5.Text = "1行追加"
        Me.Button5.UseVisualStyleBackColor = False
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(968, 526)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(105, 26)
        Me.Button6.TabIndex = 134
        Me.Button6.Text = "1行追加"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(968, 582)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 26)
        Me.Button7.TabIndex = 135
        Me.Button7.Text = "1行追加"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(968, 635)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 26)
        Me.Button8.TabIndex = 136
        Me.Button8.Text = "1行追加"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(968, 685)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(105, 26)
        Me.Button9.TabIndex = 137
        Me.Button9.Text = "1行追加"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(968, 736)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(105, 26)
        Me.Button10.TabIndex = 138
        Me.Button10.Text = "1行追加"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(968, 788)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(105, 26)
        Me.Button11.TabIndex = 139
        Me.Button11.Text = "1行追加"
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(968, 838)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(105, 26)
        Me.Button12.TabIndex = 140
        Me.Button12.Text = "1行追加"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(555, 234)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(406, 34)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "＊①番目から順番に入力してください"
        '
        'frmMajikiri2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1491, 958)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._txt4_11)
        Me.Controls.Add(Me._txt4_10)
        Me.Controls.Add(Me._txt4_9)
        Me.Controls.Add(Me._txt4_8)
        Me.Controls.Add(Me._txt5_11)
        Me.Controls.Add(Me._txt2_11)
        Me.Controls.Add(Me._txt1_11)
        Me.Controls.Add(Me._txt5_10)
        Me.Controls.Add(Me._txt2_10)
        Me.Controls.Add(Me._txt1_10)
        Me.Controls.Add(Me._txt5_9)
        Me.Controls.Add(Me._txt2_9)
        Me.Controls.Add(Me._txt1_9)
        Me.Controls.Add(Me._txt5_8)
        Me.Controls.Add(Me._txt2_8)
        Me.Controls.Add(Me._txt1_8)
        Me.Controls.Add(Me._cboHekitai_11)
        Me.Controls.Add(Me._cboHekitai_10)
        Me.Controls.Add(Me._cboHekitai_9)
        Me.Controls.Add(Me._cboHekitai_8)
        Me.Controls.Add(Me._txt4_7)
        Me.Controls.Add(Me._txt4_6)
        Me.Controls.Add(Me._txt4_5)
        Me.Controls.Add(Me._txt4_4)
        Me.Controls.Add(Me._txt5_7)
        Me.Controls.Add(Me._txt2_7)
        Me.Controls.Add(Me._txt1_7)
        Me.Controls.Add(Me._txt5_6)
        Me.Controls.Add(Me._txt2_6)
        Me.Controls.Add(Me._txt1_6)
        Me.Controls.Add(Me._txt5_5)
        Me.Controls.Add(Me._txt2_5)
        Me.Controls.Add(Me._txt1_5)
        Me.Controls.Add(Me._txt5_4)
        Me.Controls.Add(Me._txt2_4)
        Me.Controls.Add(Me._txt1_4)
        Me.Controls.Add(Me._cboHekitai_7)
        Me.Controls.Add(Me._cboHekitai_6)
        Me.Controls.Add(Me._cboHekitai_5)
        Me.Controls.Add(Me._cboHekitai_4)
        Me.Controls.Add(Me._cboHekitai_0)
        Me.Controls.Add(Me._cboHekitai_1)
        Me.Controls.Add(Me._cboHekitai_2)
        Me.Controls.Add(Me._cboHekitai_3)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me._txt1_0)
        Me.Controls.Add(Me._txt2_0)
        Me.Controls.Add(Me._txt5_0)
        Me.Controls.Add(Me._txt1_1)
        Me.Controls.Add(Me._txt2_1)
        Me.Controls.Add(Me._txt5_1)
        Me.Controls.Add(Me._txt1_2)
        Me.Controls.Add(Me._txt2_2)
        Me.Controls.Add(Me._txt5_2)
        Me.Controls.Add(Me._txt1_3)
        Me.Controls.Add(Me._txt2_3)
        Me.Controls.Add(Me._txt5_3)
        Me.Controls.Add(Me._txt4_0)
        Me.Controls.Add(Me._txt4_1)
        Me.Controls.Add(Me._txt4_2)
        Me.Controls.Add(Me._txt4_3)
        Me.Controls.Add(Me.Command15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._lblNumber_11)
        Me.Controls.Add(Me._lblNumber_10)
        Me.Controls.Add(Me._lblNumber_9)
        Me.Controls.Add(Me._lblNumber_8)
        Me.Controls.Add(Me._lblNumber_7)
        Me.Controls.Add(Me._lblNumber_6)
        Me.Controls.Add(Me._lblNumber_5)
        Me.Controls.Add(Me._lblNumber_4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me._lblNumber_0)
        Me.Controls.Add(Me._lblNumber_1)
        Me.Controls.Add(Me._lblNumber_2)
        Me.Controls.Add(Me._lblNumber_3)
        Me.Controls.Add(Me.Label5)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-1, 47)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMajikiri2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "間仕切りデータ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame1.ResumeLayout(False)
        CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
