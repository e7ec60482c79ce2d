Partial Class frmGaiheki
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGaiheki))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me._txt1_11 = New System.Windows.Forms.TextBox()
        Me._txt2_11 = New System.Windows.Forms.TextBox()
        Me._txt5_11 = New System.Windows.Forms.TextBox()
        Me._txt7_11 = New System.Windows.Forms.TextBox()
        Me._txt8_11 = New System.Windows.Forms.TextBox()
        Me._cboHekitai_11 = New System.Windows.Forms.ComboBox()
        Me._cboKage_11 = New System.Windows.Forms.ComboBox()
        Me._txt6_11 = New System.Windows.Forms.TextBox()
        Me._txt1_10 = New System.Windows.Forms.TextBox()
        Me._txt2_10 = New System.Windows.Forms.TextBox()
        Me._txt5_10 = New System.Windows.Forms.TextBox()
        Me._txt7_10 = New System.Windows.Forms.TextBox()
        Me._txt8_10 = New System.Windows.Forms.TextBox()
        Me._cboHekitai_10 = New System.Windows.Forms.ComboBox()
        Me._cboKage_10 = New System.Windows.Forms.ComboBox()
        Me._txt6_10 = New System.Windows.Forms.TextBox()
        Me._txt6_9 = New System.Windows.Forms.TextBox()
        Me._txt6_8 = New System.Windows.Forms.TextBox()
        Me._txt6_7 = New System.Windows.Forms.TextBox()
        Me._txt6_6 = New System.Windows.Forms.TextBox()
        Me._txt6_5 = New System.Windows.Forms.TextBox()
        Me._txt6_4 = New System.Windows.Forms.TextBox()
        Me._txt6_3 = New System.Windows.Forms.TextBox()
        Me._txt6_2 = New System.Windows.Forms.TextBox()
        Me._txt6_1 = New System.Windows.Forms.TextBox()
        Me._txt6_0 = New System.Windows.Forms.TextBox()
        Me._cboKage_9 = New System.Windows.Forms.ComboBox()
        Me._cboKage_8 = New System.Windows.Forms.ComboBox()
        Me._cboKage_7 = New System.Windows.Forms.ComboBox()
        Me._cboKage_6 = New System.Windows.Forms.ComboBox()
        Me._cboKage_5 = New System.Windows.Forms.ComboBox()
        Me._cboKage_4 = New System.Windows.Forms.ComboBox()
        Me._cboKage_3 = New System.Windows.Forms.ComboBox()
        Me._cboKage_2 = New System.Windows.Forms.ComboBox()
        Me._cboKage_1 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_9 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_8 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_7 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_6 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_5 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_4 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_3 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_2 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_1 = New System.Windows.Forms.ComboBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me._txt8_9 = New System.Windows.Forms.TextBox()
        Me._txt7_9 = New System.Windows.Forms.TextBox()
        Me._txt5_9 = New System.Windows.Forms.TextBox()
        Me._txt2_9 = New System.Windows.Forms.TextBox()
        Me._txt1_9 = New System.Windows.Forms.TextBox()
        Me._txt8_8 = New System.Windows.Forms.TextBox()
        Me._txt7_8 = New System.Windows.Forms.TextBox()
        Me._txt5_8 = New System.Windows.Forms.TextBox()
        Me._txt2_8 = New System.Windows.Forms.TextBox()
        Me._txt1_8 = New System.Windows.Forms.TextBox()
        Me._txt8_7 = New System.Windows.Forms.TextBox()
        Me._txt7_7 = New System.Windows.Forms.TextBox()
        Me._txt5_7 = New System.Windows.Forms.TextBox()
        Me._txt2_7 = New System.Windows.Forms.TextBox()
        Me._txt1_7 = New System.Windows.Forms.TextBox()
        Me._txt8_6 = New System.Windows.Forms.TextBox()
        Me._txt7_6 = New System.Windows.Forms.TextBox()
        Me._txt5_6 = New System.Windows.Forms.TextBox()
        Me._txt2_6 = New System.Windows.Forms.TextBox()
        Me._txt1_6 = New System.Windows.Forms.TextBox()
        Me._txt8_5 = New System.Windows.Forms.TextBox()
        Me._txt7_5 = New System.Windows.Forms.TextBox()
        Me._txt5_5 = New System.Windows.Forms.TextBox()
        Me._txt2_5 = New System.Windows.Forms.TextBox()
        Me._txt1_5 = New System.Windows.Forms.TextBox()
        Me._txt8_4 = New System.Windows.Forms.TextBox()
        Me._txt7_4 = New System.Windows.Forms.TextBox()
        Me._txt5_4 = New System.Windows.Forms.TextBox()
        Me._txt2_4 = New System.Windows.Forms.TextBox()
        Me._txt1_4 = New System.Windows.Forms.TextBox()
        Me._txt8_3 = New System.Windows.Forms.TextBox()
        Me._txt7_3 = New System.Windows.Forms.TextBox()
        Me._txt5_3 = New System.Windows.Forms.TextBox()
        Me._txt2_3 = New System.Windows.Forms.TextBox()
        Me._txt1_3 = New System.Windows.Forms.TextBox()
        Me._txt8_2 = New System.Windows.Forms.TextBox()
        Me._txt7_2 = New System.Windows.Forms.TextBox()
        Me._txt5_2 = New System.Windows.Forms.TextBox()
        Me._txt2_2 = New System.Windows.Forms.TextBox()
        Me._txt1_2 = New System.Windows.Forms.TextBox()
        Me._txt8_1 = New System.Windows.Forms.TextBox()
        Me._txt7_1 = New System.Windows.Forms.TextBox()
        Me._txt5_1 = New System.Windows.Forms.TextBox()
        Me._txt2_1 = New System.Windows.Forms.TextBox()
        Me._txt1_1 = New System.Windows.Forms.TextBox()
        Me._txt8_0 = New System.Windows.Forms.TextBox()
        Me._txt7_0 = New System.Windows.Forms.TextBox()
        Me._txt5_0 = New System.Windows.Forms.TextBox()
        Me._txt2_0 = New System.Windows.Forms.TextBox()
        Me._txt1_0 = New System.Windows.Forms.TextBox()
        Me._cboHekitai_0 = New System.Windows.Forms.ComboBox()
        Me._cboKage_0 = New System.Windows.Forms.ComboBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblSpaceName = New System.Windows.Forms.Label()
        Me._lblNumber_11 = New System.Windows.Forms.Label()
        Me._lblNumber_10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._lblNumber_9 = New System.Windows.Forms.Label()
        Me._lblNumber_8 = New System.Windows.Forms.Label()
        Me._lblNumber_7 = New System.Windows.Forms.Label()
        Me._lblNumber_6 = New System.Windows.Forms.Label()
        Me._lblNumber_5 = New System.Windows.Forms.Label()
        Me._lblNumber_4 = New System.Windows.Forms.Label()
        Me._lblNumber_3 = New System.Windows.Forms.Label()
        Me._lblNumber_2 = New System.Windows.Forms.Label()
        Me._lblNumber_1 = New System.Windows.Forms.Label()
        Me._lblNumber_0 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboHekitai = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.cboKage = New Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray(Me.components)
        Me.lblNumber = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txt1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt7 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txt8 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame2.Location = New System.Drawing.Point(493, 52)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(367, 68)
        Me.Frame2.TabIndex = 119
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "注意２"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(11, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(295, 41)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "傾斜角は内側の水平からの角度（°）" & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & Global.Microsoft.VisualBasic.ChrW(12288) & "＜フラット屋根０，垂直壁９０＞"
        '
        '_txt1_11
        '
        Me._txt1_11.AcceptsReturn = True
        Me._txt1_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_11, CType(11, Short))
        Me._txt1_11.Location = New System.Drawing.Point(299, 811)
        Me._txt1_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_11.MaxLength = 10
        Me._txt1_11.Name = "_txt1_11"
        Me._txt1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_11.Size = New System.Drawing.Size(107, 22)
        Me._txt1_11.TabIndex = 117
        '
        '_txt2_11
        '
        Me._txt2_11.AcceptsReturn = True
        Me._txt2_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_11, CType(11, Short))
        Me._txt2_11.Location = New System.Drawing.Point(405, 811)
        Me._txt2_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_11.MaxLength = 0
        Me._txt2_11.Name = "_txt2_11"
        Me._txt2_11.ReadOnly = True
        Me._txt2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_11.Size = New System.Drawing.Size(21, 22)
        Me._txt2_11.TabIndex = 116
        Me._txt2_11.TabStop = False
        Me._txt2_11.Text = "2"
        Me._txt2_11.Visible = False
        '
        '_txt5_11
        '
        Me._txt5_11.AcceptsReturn = True
        Me._txt5_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_11, CType(11, Short))
        Me._txt5_11.Location = New System.Drawing.Point(809, 811)
        Me._txt5_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_11.MaxLength = 9
        Me._txt5_11.Name = "_txt5_11"
        Me._txt5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_11.Size = New System.Drawing.Size(96, 22)
        Me._txt5_11.TabIndex = 115
        '
        '_txt7_11
        '
        Me._txt7_11.AcceptsReturn = True
        Me._txt7_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_11.ForeColor = System.Drawing.Color.Red
        Me._txt7_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_11, CType(11, Short))
        Me._txt7_11.Location = New System.Drawing.Point(980, 811)
        Me._txt7_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_11.MaxLength = 3
        Me._txt7_11.Name = "_txt7_11"
        Me._txt7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_11.Size = New System.Drawing.Size(53, 22)
        Me._txt7_11.TabIndex = 114
        '
        '_txt8_11
        '
        Me._txt8_11.AcceptsReturn = True
        Me._txt8_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_11.ForeColor = System.Drawing.Color.Red
        Me._txt8_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_11, CType(11, Short))
        Me._txt8_11.Location = New System.Drawing.Point(1044, 811)
        Me._txt8_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_11.MaxLength = 9
        Me._txt8_11.Name = "_txt8_11"
        Me._txt8_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_11.Size = New System.Drawing.Size(96, 22)
        Me._txt8_11.TabIndex = 113
        '
        '_cboHekitai_11
        '
        Me._cboHekitai_11.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_11, CType(11, Short))
        Me._cboHekitai_11.Location = New System.Drawing.Point(437, 811)
        Me._cboHekitai_11.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_11.Name = "_cboHekitai_11"
        Me._cboHekitai_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_11.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_11.TabIndex = 112
        '
        '_cboKage_11
        '
        Me._cboKage_11.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_11, CType(11, Short))
        Me._cboKage_11.Location = New System.Drawing.Point(639, 811)
        Me._cboKage_11.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_11.Name = "_cboKage_11"
        Me._cboKage_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_11.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_11.TabIndex = 111
        '
        '_txt6_11
        '
        Me._txt6_11.AcceptsReturn = True
        Me._txt6_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_11, CType(11, Short))
        Me._txt6_11.Location = New System.Drawing.Point(916, 811)
        Me._txt6_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_11.MaxLength = 3
        Me._txt6_11.Name = "_txt6_11"
        Me._txt6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_11.Size = New System.Drawing.Size(53, 22)
        Me._txt6_11.TabIndex = 110
        '
        '_txt1_10
        '
        Me._txt1_10.AcceptsReturn = True
        Me._txt1_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_10, CType(10, Short))
        Me._txt1_10.Location = New System.Drawing.Point(299, 758)
        Me._txt1_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_10.MaxLength = 10
        Me._txt1_10.Name = "_txt1_10"
        Me._txt1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_10.Size = New System.Drawing.Size(107, 22)
        Me._txt1_10.TabIndex = 108
        '
        '_txt2_10
        '
        Me._txt2_10.AcceptsReturn = True
        Me._txt2_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_10, CType(10, Short))
        Me._txt2_10.Location = New System.Drawing.Point(405, 758)
        Me._txt2_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_10.MaxLength = 0
        Me._txt2_10.Name = "_txt2_10"
        Me._txt2_10.ReadOnly = True
        Me._txt2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_10.Size = New System.Drawing.Size(21, 22)
        Me._txt2_10.TabIndex = 107
        Me._txt2_10.TabStop = False
        Me._txt2_10.Text = "2"
        Me._txt2_10.Visible = False
        '
        '_txt5_10
        '
        Me._txt5_10.AcceptsReturn = True
        Me._txt5_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_10, CType(10, Short))
        Me._txt5_10.Location = New System.Drawing.Point(809, 758)
        Me._txt5_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_10.MaxLength = 9
        Me._txt5_10.Name = "_txt5_10"
        Me._txt5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_10.Size = New System.Drawing.Size(96, 22)
        Me._txt5_10.TabIndex = 106
        '
        '_txt7_10
        '
        Me._txt7_10.AcceptsReturn = True
        Me._txt7_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_10.ForeColor = System.Drawing.Color.Red
        Me._txt7_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_10, CType(10, Short))
        Me._txt7_10.Location = New System.Drawing.Point(980, 758)
        Me._txt7_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_10.MaxLength = 3
        Me._txt7_10.Name = "_txt7_10"
        Me._txt7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_10.Size = New System.Drawing.Size(53, 22)
        Me._txt7_10.TabIndex = 105
        '
        '_txt8_10
        '
        Me._txt8_10.AcceptsReturn = True
        Me._txt8_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_10.ForeColor = System.Drawing.Color.Red
        Me._txt8_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_10, CType(10, Short))
        Me._txt8_10.Location = New System.Drawing.Point(1044, 758)
        Me._txt8_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_10.MaxLength = 9
        Me._txt8_10.Name = "_txt8_10"
        Me._txt8_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_10.Size = New System.Drawing.Size(96, 22)
        Me._txt8_10.TabIndex = 104
        '
        '_cboHekitai_10
        '
        Me._cboHekitai_10.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_10, CType(10, Short))
        Me._cboHekitai_10.Location = New System.Drawing.Point(437, 758)
        Me._cboHekitai_10.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_10.Name = "_cboHekitai_10"
        Me._cboHekitai_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_10.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_10.TabIndex = 103
        '
        '_cboKage_10
        '
        Me._cboKage_10.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_10, CType(10, Short))
        Me._cboKage_10.Location = New System.Drawing.Point(639, 758)
        Me._cboKage_10.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_10.Name = "_cboKage_10"
        Me._cboKage_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_10.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_10.TabIndex = 102
        '
        '_txt6_10
        '
        Me._txt6_10.AcceptsReturn = True
        Me._txt6_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_10, CType(10, Short))
        Me._txt6_10.Location = New System.Drawing.Point(916, 758)
        Me._txt6_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_10.MaxLength = 3
        Me._txt6_10.Name = "_txt6_10"
        Me._txt6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_10.Size = New System.Drawing.Size(53, 22)
        Me._txt6_10.TabIndex = 101
        '
        '_txt6_9
        '
        Me._txt6_9.AcceptsReturn = True
        Me._txt6_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_9, CType(9, Short))
        Me._txt6_9.Location = New System.Drawing.Point(916, 705)
        Me._txt6_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_9.MaxLength = 3
        Me._txt6_9.Name = "_txt6_9"
        Me._txt6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_9.Size = New System.Drawing.Size(53, 22)
        Me._txt6_9.TabIndex = 100
        '
        '_txt6_8
        '
        Me._txt6_8.AcceptsReturn = True
        Me._txt6_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_8, CType(8, Short))
        Me._txt6_8.Location = New System.Drawing.Point(916, 652)
        Me._txt6_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_8.MaxLength = 3
        Me._txt6_8.Name = "_txt6_8"
        Me._txt6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_8.Size = New System.Drawing.Size(53, 22)
        Me._txt6_8.TabIndex = 99
        '
        '_txt6_7
        '
        Me._txt6_7.AcceptsReturn = True
        Me._txt6_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_7, CType(7, Short))
        Me._txt6_7.Location = New System.Drawing.Point(915, 602)
        Me._txt6_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_7.MaxLength = 3
        Me._txt6_7.Name = "_txt6_7"
        Me._txt6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_7.Size = New System.Drawing.Size(53, 22)
        Me._txt6_7.TabIndex = 98
        '
        '_txt6_6
        '
        Me._txt6_6.AcceptsReturn = True
        Me._txt6_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_6, CType(6, Short))
        Me._txt6_6.Location = New System.Drawing.Point(916, 551)
        Me._txt6_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_6.MaxLength = 3
        Me._txt6_6.Name = "_txt6_6"
        Me._txt6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_6.Size = New System.Drawing.Size(53, 22)
        Me._txt6_6.TabIndex = 97
        '
        '_txt6_5
        '
        Me._txt6_5.AcceptsReturn = True
        Me._txt6_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_5, CType(5, Short))
        Me._txt6_5.Location = New System.Drawing.Point(916, 495)
        Me._txt6_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_5.MaxLength = 3
        Me._txt6_5.Name = "_txt6_5"
        Me._txt6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_5.Size = New System.Drawing.Size(53, 22)
        Me._txt6_5.TabIndex = 96
        '
        '_txt6_4
        '
        Me._txt6_4.AcceptsReturn = True
        Me._txt6_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_4, CType(4, Short))
        Me._txt6_4.Location = New System.Drawing.Point(916, 445)
        Me._txt6_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_4.MaxLength = 3
        Me._txt6_4.Name = "_txt6_4"
        Me._txt6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_4.Size = New System.Drawing.Size(53, 22)
        Me._txt6_4.TabIndex = 95
        '
        '_txt6_3
        '
        Me._txt6_3.AcceptsReturn = True
        Me._txt6_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_3, CType(3, Short))
        Me._txt6_3.Location = New System.Drawing.Point(916, 400)
        Me._txt6_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_3.MaxLength = 3
        Me._txt6_3.Name = "_txt6_3"
        Me._txt6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_3.Size = New System.Drawing.Size(53, 22)
        Me._txt6_3.TabIndex = 94
        '
        '_txt6_2
        '
        Me._txt6_2.AcceptsReturn = True
        Me._txt6_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_2, CType(2, Short))
        Me._txt6_2.Location = New System.Drawing.Point(916, 350)
        Me._txt6_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_2.MaxLength = 3
        Me._txt6_2.Name = "_txt6_2"
        Me._txt6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_2.Size = New System.Drawing.Size(53, 22)
        Me._txt6_2.TabIndex = 93
        '
        '_txt6_1
        '
        Me._txt6_1.AcceptsReturn = True
        Me._txt6_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_1, CType(1, Short))
        Me._txt6_1.Location = New System.Drawing.Point(916, 302)
        Me._txt6_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_1.MaxLength = 3
        Me._txt6_1.Name = "_txt6_1"
        Me._txt6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_1.Size = New System.Drawing.Size(53, 22)
        Me._txt6_1.TabIndex = 92
        '
        '_txt6_0
        '
        Me._txt6_0.AcceptsReturn = True
        Me._txt6_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt6.SetIndex(Me._txt6_0, CType(0, Short))
        Me._txt6_0.Location = New System.Drawing.Point(917, 249)
        Me._txt6_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_0.MaxLength = 3
        Me._txt6_0.Name = "_txt6_0"
        Me._txt6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_0.Size = New System.Drawing.Size(53, 22)
        Me._txt6_0.TabIndex = 91
        '
        '_cboKage_9
        '
        Me._cboKage_9.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_9, CType(9, Short))
        Me._cboKage_9.Location = New System.Drawing.Point(639, 705)
        Me._cboKage_9.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_9.Name = "_cboKage_9"
        Me._cboKage_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_9.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_9.TabIndex = 90
        '
        '_cboKage_8
        '
        Me._cboKage_8.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_8, CType(8, Short))
        Me._cboKage_8.Location = New System.Drawing.Point(639, 652)
        Me._cboKage_8.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_8.Name = "_cboKage_8"
        Me._cboKage_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_8.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_8.TabIndex = 89
        '
        '_cboKage_7
        '
        Me._cboKage_7.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_7, CType(7, Short))
        Me._cboKage_7.Location = New System.Drawing.Point(637, 602)
        Me._cboKage_7.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_7.Name = "_cboKage_7"
        Me._cboKage_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_7.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_7.TabIndex = 88
        '
        '_cboKage_6
        '
        Me._cboKage_6.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_6, CType(6, Short))
        Me._cboKage_6.Location = New System.Drawing.Point(639, 551)
        Me._cboKage_6.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_6.Name = "_cboKage_6"
        Me._cboKage_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_6.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_6.TabIndex = 87
        '
        '_cboKage_5
        '
        Me._cboKage_5.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_5, CType(5, Short))
        Me._cboKage_5.Location = New System.Drawing.Point(639, 495)
        Me._cboKage_5.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_5.Name = "_cboKage_5"
        Me._cboKage_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_5.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_5.TabIndex = 86
        '
        '_cboKage_4
        '
        Me._cboKage_4.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_4, CType(4, Short))
        Me._cboKage_4.Location = New System.Drawing.Point(639, 445)
        Me._cboKage_4.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_4.Name = "_cboKage_4"
        Me._cboKage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_4.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_4.TabIndex = 85
        '
        '_cboKage_3
        '
        Me._cboKage_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_3, CType(3, Short))
        Me._cboKage_3.Location = New System.Drawing.Point(639, 400)
        Me._cboKage_3.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_3.Name = "_cboKage_3"
        Me._cboKage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_3.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_3.TabIndex = 84
        '
        '_cboKage_2
        '
        Me._cboKage_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_2, CType(2, Short))
        Me._cboKage_2.Location = New System.Drawing.Point(639, 350)
        Me._cboKage_2.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_2.Name = "_cboKage_2"
        Me._cboKage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_2.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_2.TabIndex = 83
        '
        '_cboKage_1
        '
        Me._cboKage_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_1, CType(1, Short))
        Me._cboKage_1.Location = New System.Drawing.Point(639, 302)
        Me._cboKage_1.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_1.Name = "_cboKage_1"
        Me._cboKage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_1.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_1.TabIndex = 82
        '
        '_cboHekitai_9
        '
        Me._cboHekitai_9.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_9, CType(9, Short))
        Me._cboHekitai_9.Location = New System.Drawing.Point(437, 705)
        Me._cboHekitai_9.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_9.Name = "_cboHekitai_9"
        Me._cboHekitai_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_9.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_9.TabIndex = 81
        '
        '_cboHekitai_8
        '
        Me._cboHekitai_8.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_8, CType(8, Short))
        Me._cboHekitai_8.Location = New System.Drawing.Point(437, 652)
        Me._cboHekitai_8.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_8.Name = "_cboHekitai_8"
        Me._cboHekitai_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_8.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_8.TabIndex = 80
        '
        '_cboHekitai_7
        '
        Me._cboHekitai_7.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_7, CType(7, Short))
        Me._cboHekitai_7.Location = New System.Drawing.Point(433, 602)
        Me._cboHekitai_7.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_7.Name = "_cboHekitai_7"
        Me._cboHekitai_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_7.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_7.TabIndex = 79
        '
        '_cboHekitai_6
        '
        Me._cboHekitai_6.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_6, CType(6, Short))
        Me._cboHekitai_6.Location = New System.Drawing.Point(438, 551)
        Me._cboHekitai_6.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_6.Name = "_cboHekitai_6"
        Me._cboHekitai_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_6.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_6.TabIndex = 78
        '
        '_cboHekitai_5
        '
        Me._cboHekitai_5.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_5, CType(5, Short))
        Me._cboHekitai_5.Location = New System.Drawing.Point(437, 495)
        Me._cboHekitai_5.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_5.Name = "_cboHekitai_5"
        Me._cboHekitai_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_5.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_5.TabIndex = 77
        '
        '_cboHekitai_4
        '
        Me._cboHekitai_4.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_4, CType(4, Short))
        Me._cboHekitai_4.Location = New System.Drawing.Point(437, 445)
        Me._cboHekitai_4.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_4.Name = "_cboHekitai_4"
        Me._cboHekitai_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_4.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_4.TabIndex = 76
        '
        '_cboHekitai_3
        '
        Me._cboHekitai_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_3, CType(3, Short))
        Me._cboHekitai_3.Location = New System.Drawing.Point(437, 400)
        Me._cboHekitai_3.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_3.Name = "_cboHekitai_3"
        Me._cboHekitai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_3.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_3.TabIndex = 75
        '
        '_cboHekitai_2
        '
        Me._cboHekitai_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_2, CType(2, Short))
        Me._cboHekitai_2.Location = New System.Drawing.Point(437, 350)
        Me._cboHekitai_2.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_2.Name = "_cboHekitai_2"
        Me._cboHekitai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_2.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_2.TabIndex = 74
        '
        '_cboHekitai_1
        '
        Me._cboHekitai_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_1, CType(1, Short))
        Me._cboHekitai_1.Location = New System.Drawing.Point(437, 302)
        Me._cboHekitai_1.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_1.Name = "_cboHekitai_1"
        Me._cboHekitai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_1.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_1.TabIndex = 73
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(343, 195)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(32, 22)
        Me.Text1.TabIndex = 54
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(1111, 145)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(183, 31)
        Me.Command1.TabIndex = 53
        Me.Command1.Text = "外壁データ入力終了"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_txt8_9
        '
        Me._txt8_9.AcceptsReturn = True
        Me._txt8_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_9.ForeColor = System.Drawing.Color.Red
        Me._txt8_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_9, CType(9, Short))
        Me._txt8_9.Location = New System.Drawing.Point(1044, 705)
        Me._txt8_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_9.MaxLength = 9
        Me._txt8_9.Name = "_txt8_9"
        Me._txt8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_9.Size = New System.Drawing.Size(96, 22)
        Me._txt8_9.TabIndex = 52
        '
        '_txt7_9
        '
        Me._txt7_9.AcceptsReturn = True
        Me._txt7_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_9.ForeColor = System.Drawing.Color.Red
        Me._txt7_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_9, CType(9, Short))
        Me._txt7_9.Location = New System.Drawing.Point(980, 705)
        Me._txt7_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_9.MaxLength = 3
        Me._txt7_9.Name = "_txt7_9"
        Me._txt7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_9.Size = New System.Drawing.Size(53, 22)
        Me._txt7_9.TabIndex = 51
        '
        '_txt5_9
        '
        Me._txt5_9.AcceptsReturn = True
        Me._txt5_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_9, CType(9, Short))
        Me._txt5_9.Location = New System.Drawing.Point(809, 705)
        Me._txt5_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_9.MaxLength = 9
        Me._txt5_9.Name = "_txt5_9"
        Me._txt5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_9.Size = New System.Drawing.Size(96, 22)
        Me._txt5_9.TabIndex = 50
        '
        '_txt2_9
        '
        Me._txt2_9.AcceptsReturn = True
        Me._txt2_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_9, CType(9, Short))
        Me._txt2_9.Location = New System.Drawing.Point(405, 705)
        Me._txt2_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_9.MaxLength = 0
        Me._txt2_9.Name = "_txt2_9"
        Me._txt2_9.ReadOnly = True
        Me._txt2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_9.Size = New System.Drawing.Size(21, 22)
        Me._txt2_9.TabIndex = 49
        Me._txt2_9.TabStop = False
        Me._txt2_9.Text = "2"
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
        Me._txt1_9.Location = New System.Drawing.Point(299, 705)
        Me._txt1_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_9.MaxLength = 10
        Me._txt1_9.Name = "_txt1_9"
        Me._txt1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_9.Size = New System.Drawing.Size(107, 22)
        Me._txt1_9.TabIndex = 48
        '
        '_txt8_8
        '
        Me._txt8_8.AcceptsReturn = True
        Me._txt8_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_8.ForeColor = System.Drawing.Color.Red
        Me._txt8_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_8, CType(8, Short))
        Me._txt8_8.Location = New System.Drawing.Point(1044, 652)
        Me._txt8_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_8.MaxLength = 9
        Me._txt8_8.Name = "_txt8_8"
        Me._txt8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_8.Size = New System.Drawing.Size(96, 22)
        Me._txt8_8.TabIndex = 47
        '
        '_txt7_8
        '
        Me._txt7_8.AcceptsReturn = True
        Me._txt7_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_8.ForeColor = System.Drawing.Color.Red
        Me._txt7_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_8, CType(8, Short))
        Me._txt7_8.Location = New System.Drawing.Point(980, 652)
        Me._txt7_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_8.MaxLength = 3
        Me._txt7_8.Name = "_txt7_8"
        Me._txt7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_8.Size = New System.Drawing.Size(53, 22)
        Me._txt7_8.TabIndex = 46
        '
        '_txt5_8
        '
        Me._txt5_8.AcceptsReturn = True
        Me._txt5_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_8, CType(8, Short))
        Me._txt5_8.Location = New System.Drawing.Point(809, 652)
        Me._txt5_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_8.MaxLength = 9
        Me._txt5_8.Name = "_txt5_8"
        Me._txt5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_8.Size = New System.Drawing.Size(96, 22)
        Me._txt5_8.TabIndex = 45
        '
        '_txt2_8
        '
        Me._txt2_8.AcceptsReturn = True
        Me._txt2_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_8, CType(8, Short))
        Me._txt2_8.Location = New System.Drawing.Point(405, 652)
        Me._txt2_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_8.MaxLength = 0
        Me._txt2_8.Name = "_txt2_8"
        Me._txt2_8.ReadOnly = True
        Me._txt2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_8.Size = New System.Drawing.Size(21, 22)
        Me._txt2_8.TabIndex = 44
        Me._txt2_8.TabStop = False
        Me._txt2_8.Text = "2"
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
        Me._txt1_8.Location = New System.Drawing.Point(299, 652)
        Me._txt1_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_8.MaxLength = 10
        Me._txt1_8.Name = "_txt1_8"
        Me._txt1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_8.Size = New System.Drawing.Size(107, 22)
        Me._txt1_8.TabIndex = 43
        '
        '_txt8_7
        '
        Me._txt8_7.AcceptsReturn = True
        Me._txt8_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_7.ForeColor = System.Drawing.Color.Red
        Me._txt8_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_7, CType(7, Short))
        Me._txt8_7.Location = New System.Drawing.Point(1043, 602)
        Me._txt8_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_7.MaxLength = 9
        Me._txt8_7.Name = "_txt8_7"
        Me._txt8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_7.Size = New System.Drawing.Size(96, 22)
        Me._txt8_7.TabIndex = 42
        '
        '_txt7_7
        '
        Me._txt7_7.AcceptsReturn = True
        Me._txt7_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_7.ForeColor = System.Drawing.Color.Red
        Me._txt7_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_7, CType(7, Short))
        Me._txt7_7.Location = New System.Drawing.Point(979, 602)
        Me._txt7_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_7.MaxLength = 3
        Me._txt7_7.Name = "_txt7_7"
        Me._txt7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_7.Size = New System.Drawing.Size(53, 22)
        Me._txt7_7.TabIndex = 41
        '
        '_txt5_7
        '
        Me._txt5_7.AcceptsReturn = True
        Me._txt5_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_7, CType(7, Short))
        Me._txt5_7.Location = New System.Drawing.Point(808, 602)
        Me._txt5_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_7.MaxLength = 9
        Me._txt5_7.Name = "_txt5_7"
        Me._txt5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_7.Size = New System.Drawing.Size(96, 22)
        Me._txt5_7.TabIndex = 40
        '
        '_txt2_7
        '
        Me._txt2_7.AcceptsReturn = True
        Me._txt2_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_7, CType(7, Short))
        Me._txt2_7.Location = New System.Drawing.Point(401, 602)
        Me._txt2_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_7.MaxLength = 0
        Me._txt2_7.Name = "_txt2_7"
        Me._txt2_7.ReadOnly = True
        Me._txt2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_7.Size = New System.Drawing.Size(21, 22)
        Me._txt2_7.TabIndex = 39
        Me._txt2_7.TabStop = False
        Me._txt2_7.Text = "2"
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
        Me._txt1_7.Location = New System.Drawing.Point(299, 602)
        Me._txt1_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_7.MaxLength = 10
        Me._txt1_7.Name = "_txt1_7"
        Me._txt1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_7.Size = New System.Drawing.Size(107, 22)
        Me._txt1_7.TabIndex = 38
        '
        '_txt8_6
        '
        Me._txt8_6.AcceptsReturn = True
        Me._txt8_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_6.ForeColor = System.Drawing.Color.Red
        Me._txt8_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_6, CType(6, Short))
        Me._txt8_6.Location = New System.Drawing.Point(1044, 551)
        Me._txt8_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_6.MaxLength = 9
        Me._txt8_6.Name = "_txt8_6"
        Me._txt8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_6.Size = New System.Drawing.Size(96, 22)
        Me._txt8_6.TabIndex = 37
        '
        '_txt7_6
        '
        Me._txt7_6.AcceptsReturn = True
        Me._txt7_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_6.ForeColor = System.Drawing.Color.Red
        Me._txt7_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_6, CType(6, Short))
        Me._txt7_6.Location = New System.Drawing.Point(980, 551)
        Me._txt7_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_6.MaxLength = 3
        Me._txt7_6.Name = "_txt7_6"
        Me._txt7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_6.Size = New System.Drawing.Size(53, 22)
        Me._txt7_6.TabIndex = 36
        '
        '_txt5_6
        '
        Me._txt5_6.AcceptsReturn = True
        Me._txt5_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_6, CType(6, Short))
        Me._txt5_6.Location = New System.Drawing.Point(809, 551)
        Me._txt5_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_6.MaxLength = 9
        Me._txt5_6.Name = "_txt5_6"
        Me._txt5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_6.Size = New System.Drawing.Size(96, 22)
        Me._txt5_6.TabIndex = 35
        '
        '_txt2_6
        '
        Me._txt2_6.AcceptsReturn = True
        Me._txt2_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_6, CType(6, Short))
        Me._txt2_6.Location = New System.Drawing.Point(401, 551)
        Me._txt2_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_6.MaxLength = 0
        Me._txt2_6.Name = "_txt2_6"
        Me._txt2_6.ReadOnly = True
        Me._txt2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_6.Size = New System.Drawing.Size(21, 22)
        Me._txt2_6.TabIndex = 34
        Me._txt2_6.TabStop = False
        Me._txt2_6.Text = "2"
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
        Me._txt1_6.Location = New System.Drawing.Point(299, 551)
        Me._txt1_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_6.MaxLength = 10
        Me._txt1_6.Name = "_txt1_6"
        Me._txt1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_6.Size = New System.Drawing.Size(107, 22)
        Me._txt1_6.TabIndex = 33
        '
        '_txt8_5
        '
        Me._txt8_5.AcceptsReturn = True
        Me._txt8_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_5.ForeColor = System.Drawing.Color.Red
        Me._txt8_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_5, CType(5, Short))
        Me._txt8_5.Location = New System.Drawing.Point(1044, 495)
        Me._txt8_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_5.MaxLength = 9
        Me._txt8_5.Name = "_txt8_5"
        Me._txt8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_5.Size = New System.Drawing.Size(96, 22)
        Me._txt8_5.TabIndex = 32
        '
        '_txt7_5
        '
        Me._txt7_5.AcceptsReturn = True
        Me._txt7_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_5.ForeColor = System.Drawing.Color.Red
        Me._txt7_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_5, CType(5, Short))
        Me._txt7_5.Location = New System.Drawing.Point(980, 495)
        Me._txt7_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_5.MaxLength = 3
        Me._txt7_5.Name = "_txt7_5"
        Me._txt7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_5.Size = New System.Drawing.Size(53, 22)
        Me._txt7_5.TabIndex = 31
        '
        '_txt5_5
        '
        Me._txt5_5.AcceptsReturn = True
        Me._txt5_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_5, CType(5, Short))
        Me._txt5_5.Location = New System.Drawing.Point(809, 495)
        Me._txt5_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_5.MaxLength = 9
        Me._txt5_5.Name = "_txt5_5"
        Me._txt5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_5.Size = New System.Drawing.Size(96, 22)
        Me._txt5_5.TabIndex = 30
        '
        '_txt2_5
        '
        Me._txt2_5.AcceptsReturn = True
        Me._txt2_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_5, CType(5, Short))
        Me._txt2_5.Location = New System.Drawing.Point(405, 495)
        Me._txt2_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_5.MaxLength = 0
        Me._txt2_5.Name = "_txt2_5"
        Me._txt2_5.ReadOnly = True
        Me._txt2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_5.Size = New System.Drawing.Size(21, 22)
        Me._txt2_5.TabIndex = 29
        Me._txt2_5.TabStop = False
        Me._txt2_5.Text = "2"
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
        Me._txt1_5.Location = New System.Drawing.Point(299, 495)
        Me._txt1_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_5.MaxLength = 10
        Me._txt1_5.Name = "_txt1_5"
        Me._txt1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_5.Size = New System.Drawing.Size(107, 22)
        Me._txt1_5.TabIndex = 28
        '
        '_txt8_4
        '
        Me._txt8_4.AcceptsReturn = True
        Me._txt8_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_4.ForeColor = System.Drawing.Color.Red
        Me._txt8_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_4, CType(4, Short))
        Me._txt8_4.Location = New System.Drawing.Point(1044, 445)
        Me._txt8_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_4.MaxLength = 9
        Me._txt8_4.Name = "_txt8_4"
        Me._txt8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_4.Size = New System.Drawing.Size(96, 22)
        Me._txt8_4.TabIndex = 27
        '
        '_txt7_4
        '
        Me._txt7_4.AcceptsReturn = True
        Me._txt7_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_4.ForeColor = System.Drawing.Color.Red
        Me._txt7_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_4, CType(4, Short))
        Me._txt7_4.Location = New System.Drawing.Point(980, 445)
        Me._txt7_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_4.MaxLength = 3
        Me._txt7_4.Name = "_txt7_4"
        Me._txt7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_4.Size = New System.Drawing.Size(53, 22)
        Me._txt7_4.TabIndex = 26
        '
        '_txt5_4
        '
        Me._txt5_4.AcceptsReturn = True
        Me._txt5_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_4, CType(4, Short))
        Me._txt5_4.Location = New System.Drawing.Point(809, 445)
        Me._txt5_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_4.MaxLength = 9
        Me._txt5_4.Name = "_txt5_4"
        Me._txt5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_4.Size = New System.Drawing.Size(96, 22)
        Me._txt5_4.TabIndex = 25
        '
        '_txt2_4
        '
        Me._txt2_4.AcceptsReturn = True
        Me._txt2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_4, CType(4, Short))
        Me._txt2_4.Location = New System.Drawing.Point(405, 445)
        Me._txt2_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_4.MaxLength = 0
        Me._txt2_4.Name = "_txt2_4"
        Me._txt2_4.ReadOnly = True
        Me._txt2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_4.Size = New System.Drawing.Size(21, 22)
        Me._txt2_4.TabIndex = 24
        Me._txt2_4.TabStop = False
        Me._txt2_4.Text = "2"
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
        Me._txt1_4.Location = New System.Drawing.Point(299, 445)
        Me._txt1_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_4.MaxLength = 10
        Me._txt1_4.Name = "_txt1_4"
        Me._txt1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_4.Size = New System.Drawing.Size(107, 22)
        Me._txt1_4.TabIndex = 23
        '
        '_txt8_3
        '
        Me._txt8_3.AcceptsReturn = True
        Me._txt8_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_3.ForeColor = System.Drawing.Color.Red
        Me._txt8_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_3, CType(3, Short))
        Me._txt8_3.Location = New System.Drawing.Point(1044, 400)
        Me._txt8_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_3.MaxLength = 9
        Me._txt8_3.Name = "_txt8_3"
        Me._txt8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_3.Size = New System.Drawing.Size(96, 22)
        Me._txt8_3.TabIndex = 22
        '
        '_txt7_3
        '
        Me._txt7_3.AcceptsReturn = True
        Me._txt7_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_3.ForeColor = System.Drawing.Color.Red
        Me._txt7_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_3, CType(3, Short))
        Me._txt7_3.Location = New System.Drawing.Point(980, 400)
        Me._txt7_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_3.MaxLength = 3
        Me._txt7_3.Name = "_txt7_3"
        Me._txt7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_3.Size = New System.Drawing.Size(53, 22)
        Me._txt7_3.TabIndex = 21
        '
        '_txt5_3
        '
        Me._txt5_3.AcceptsReturn = True
        Me._txt5_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_3, CType(3, Short))
        Me._txt5_3.Location = New System.Drawing.Point(809, 400)
        Me._txt5_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_3.MaxLength = 9
        Me._txt5_3.Name = "_txt5_3"
        Me._txt5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_3.Size = New System.Drawing.Size(96, 22)
        Me._txt5_3.TabIndex = 20
        '
        '_txt2_3
        '
        Me._txt2_3.AcceptsReturn = True
        Me._txt2_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_3, CType(3, Short))
        Me._txt2_3.Location = New System.Drawing.Point(405, 400)
        Me._txt2_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_3.MaxLength = 0
        Me._txt2_3.Name = "_txt2_3"
        Me._txt2_3.ReadOnly = True
        Me._txt2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_3.Size = New System.Drawing.Size(21, 22)
        Me._txt2_3.TabIndex = 19
        Me._txt2_3.TabStop = False
        Me._txt2_3.Text = "2"
        Me._txt2_3.Visible = False
        '
        '_txt1_3
        '
        Me._txt1_3.AcceptsReturn = True
        Me._txt1_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_3, CType(3, Short))
        Me._txt1_3.Location = New System.Drawing.Point(299, 400)
        Me._txt1_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_3.MaxLength = 10
        Me._txt1_3.Name = "_txt1_3"
        Me._txt1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_3.Size = New System.Drawing.Size(107, 22)
        Me._txt1_3.TabIndex = 18
        '
        '_txt8_2
        '
        Me._txt8_2.AcceptsReturn = True
        Me._txt8_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_2.ForeColor = System.Drawing.Color.Red
        Me._txt8_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_2, CType(2, Short))
        Me._txt8_2.Location = New System.Drawing.Point(1044, 350)
        Me._txt8_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_2.MaxLength = 9
        Me._txt8_2.Name = "_txt8_2"
        Me._txt8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_2.Size = New System.Drawing.Size(96, 22)
        Me._txt8_2.TabIndex = 17
        '
        '_txt7_2
        '
        Me._txt7_2.AcceptsReturn = True
        Me._txt7_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_2.ForeColor = System.Drawing.Color.Red
        Me._txt7_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_2, CType(2, Short))
        Me._txt7_2.Location = New System.Drawing.Point(980, 350)
        Me._txt7_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_2.MaxLength = 3
        Me._txt7_2.Name = "_txt7_2"
        Me._txt7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_2.Size = New System.Drawing.Size(53, 22)
        Me._txt7_2.TabIndex = 16
        '
        '_txt5_2
        '
        Me._txt5_2.AcceptsReturn = True
        Me._txt5_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_2, CType(2, Short))
        Me._txt5_2.Location = New System.Drawing.Point(809, 350)
        Me._txt5_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_2.MaxLength = 9
        Me._txt5_2.Name = "_txt5_2"
        Me._txt5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_2.Size = New System.Drawing.Size(96, 22)
        Me._txt5_2.TabIndex = 15
        '
        '_txt2_2
        '
        Me._txt2_2.AcceptsReturn = True
        Me._txt2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_2, CType(2, Short))
        Me._txt2_2.Location = New System.Drawing.Point(405, 350)
        Me._txt2_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_2.MaxLength = 0
        Me._txt2_2.Name = "_txt2_2"
        Me._txt2_2.ReadOnly = True
        Me._txt2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_2.Size = New System.Drawing.Size(21, 22)
        Me._txt2_2.TabIndex = 14
        Me._txt2_2.TabStop = False
        Me._txt2_2.Text = "2"
        Me._txt2_2.Visible = False
        '
        '_txt1_2
        '
        Me._txt1_2.AcceptsReturn = True
        Me._txt1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_2, CType(2, Short))
        Me._txt1_2.Location = New System.Drawing.Point(299, 350)
        Me._txt1_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_2.MaxLength = 10
        Me._txt1_2.Name = "_txt1_2"
        Me._txt1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_2.Size = New System.Drawing.Size(107, 22)
        Me._txt1_2.TabIndex = 13
        '
        '_txt8_1
        '
        Me._txt8_1.AcceptsReturn = True
        Me._txt8_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_1.ForeColor = System.Drawing.Color.Red
        Me._txt8_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_1, CType(1, Short))
        Me._txt8_1.Location = New System.Drawing.Point(1044, 302)
        Me._txt8_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_1.MaxLength = 9
        Me._txt8_1.Name = "_txt8_1"
        Me._txt8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_1.Size = New System.Drawing.Size(96, 22)
        Me._txt8_1.TabIndex = 12
        '
        '_txt7_1
        '
        Me._txt7_1.AcceptsReturn = True
        Me._txt7_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_1.ForeColor = System.Drawing.Color.Red
        Me._txt7_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_1, CType(1, Short))
        Me._txt7_1.Location = New System.Drawing.Point(980, 302)
        Me._txt7_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_1.MaxLength = 3
        Me._txt7_1.Name = "_txt7_1"
        Me._txt7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_1.Size = New System.Drawing.Size(53, 22)
        Me._txt7_1.TabIndex = 11
        '
        '_txt5_1
        '
        Me._txt5_1.AcceptsReturn = True
        Me._txt5_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_1, CType(1, Short))
        Me._txt5_1.Location = New System.Drawing.Point(809, 302)
        Me._txt5_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_1.MaxLength = 9
        Me._txt5_1.Name = "_txt5_1"
        Me._txt5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_1.Size = New System.Drawing.Size(96, 22)
        Me._txt5_1.TabIndex = 10
        '
        '_txt2_1
        '
        Me._txt2_1.AcceptsReturn = True
        Me._txt2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_1, CType(1, Short))
        Me._txt2_1.Location = New System.Drawing.Point(405, 302)
        Me._txt2_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_1.MaxLength = 0
        Me._txt2_1.Name = "_txt2_1"
        Me._txt2_1.ReadOnly = True
        Me._txt2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_1.Size = New System.Drawing.Size(21, 22)
        Me._txt2_1.TabIndex = 9
        Me._txt2_1.TabStop = False
        Me._txt2_1.Text = "2"
        Me._txt2_1.Visible = False
        '
        '_txt1_1
        '
        Me._txt1_1.AcceptsReturn = True
        Me._txt1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_1, CType(1, Short))
        Me._txt1_1.Location = New System.Drawing.Point(299, 302)
        Me._txt1_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_1.MaxLength = 10
        Me._txt1_1.Name = "_txt1_1"
        Me._txt1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_1.Size = New System.Drawing.Size(107, 22)
        Me._txt1_1.TabIndex = 8
        '
        '_txt8_0
        '
        Me._txt8_0.AcceptsReturn = True
        Me._txt8_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_0.ForeColor = System.Drawing.Color.Red
        Me._txt8_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_0, CType(0, Short))
        Me._txt8_0.Location = New System.Drawing.Point(1044, 249)
        Me._txt8_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_0.MaxLength = 9
        Me._txt8_0.Name = "_txt8_0"
        Me._txt8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_0.Size = New System.Drawing.Size(96, 22)
        Me._txt8_0.TabIndex = 7
        '
        '_txt7_0
        '
        Me._txt7_0.AcceptsReturn = True
        Me._txt7_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_0.ForeColor = System.Drawing.Color.Red
        Me._txt7_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_0, CType(0, Short))
        Me._txt7_0.Location = New System.Drawing.Point(980, 249)
        Me._txt7_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_0.MaxLength = 3
        Me._txt7_0.Name = "_txt7_0"
        Me._txt7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_0.Size = New System.Drawing.Size(53, 22)
        Me._txt7_0.TabIndex = 6
        '
        '_txt5_0
        '
        Me._txt5_0.AcceptsReturn = True
        Me._txt5_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_0, CType(0, Short))
        Me._txt5_0.Location = New System.Drawing.Point(809, 249)
        Me._txt5_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_0.MaxLength = 9
        Me._txt5_0.Name = "_txt5_0"
        Me._txt5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_0.Size = New System.Drawing.Size(96, 22)
        Me._txt5_0.TabIndex = 5
        '
        '_txt2_0
        '
        Me._txt2_0.AcceptsReturn = True
        Me._txt2_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_0, CType(0, Short))
        Me._txt2_0.Location = New System.Drawing.Point(401, 249)
        Me._txt2_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_0.MaxLength = 0
        Me._txt2_0.Name = "_txt2_0"
        Me._txt2_0.ReadOnly = True
        Me._txt2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_0.Size = New System.Drawing.Size(21, 22)
        Me._txt2_0.TabIndex = 4
        Me._txt2_0.TabStop = False
        Me._txt2_0.Text = "2"
        Me._txt2_0.Visible = False
        '
        '_txt1_0
        '
        Me._txt1_0.AcceptsReturn = True
        Me._txt1_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_0, CType(0, Short))
        Me._txt1_0.Location = New System.Drawing.Point(299, 249)
        Me._txt1_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_0.MaxLength = 10
        Me._txt1_0.Name = "_txt1_0"
        Me._txt1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_0.Size = New System.Drawing.Size(111, 22)
        Me._txt1_0.TabIndex = 3
        '
        '_cboHekitai_0
        '
        Me._cboHekitai_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_0, CType(0, Short))
        Me._cboHekitai_0.Location = New System.Drawing.Point(437, 249)
        Me._cboHekitai_0.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_0.Name = "_cboHekitai_0"
        Me._cboHekitai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_0.Size = New System.Drawing.Size(149, 23)
        Me._cboHekitai_0.TabIndex = 2
        '
        '_cboKage_0
        '
        Me._cboKage_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_0, CType(0, Short))
        Me._cboKage_0.Location = New System.Drawing.Point(639, 249)
        Me._cboKage_0.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_0.Name = "_cboKage_0"
        Me._cboKage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_0.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_0.TabIndex = 1
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(902, 146)
        Me.Command2.Margin = New System.Windows.Forms.Padding(4)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(207, 31)
        Me.Command2.TabIndex = 0
        Me.Command2.Text = "外壁データ入力し直し"
        Me.Command2.UseVisualStyleBackColor = False
        Me.Command2.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(134, 52)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(337, 61)
        Me.Frame1.TabIndex = 122
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "注意１"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(11, 20)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(302, 24)
        Me.Label10.TabIndex = 123
        Me.Label10.Text = "方位（北０，東９０，南１８０，西２７０）"
        '
        'lblSpaceName
        '
        Me.lblSpaceName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpaceName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpaceName.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpaceName.ForeColor = System.Drawing.Color.Red
        Me.lblSpaceName.Location = New System.Drawing.Point(45, 130)
        Me.lblSpaceName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSpaceName.Name = "lblSpaceName"
        Me.lblSpaceName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpaceName.Size = New System.Drawing.Size(647, 27)
        Me.lblSpaceName.TabIndex = 121
        Me.lblSpaceName.Text = "Label10"
        '
        '_lblNumber_11
        '
        Me._lblNumber_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_11, CType(11, Short))
        Me._lblNumber_11.Location = New System.Drawing.Point(256, 810)
        Me._lblNumber_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_11.Name = "_lblNumber_11"
        Me._lblNumber_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_11.Size = New System.Drawing.Size(32, 40)
        Me._lblNumber_11.TabIndex = 118
        Me._lblNumber_11.Text = "⑫"
        '
        '_lblNumber_10
        '
        Me._lblNumber_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_10, CType(10, Short))
        Me._lblNumber_10.Location = New System.Drawing.Point(256, 757)
        Me._lblNumber_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_10.Name = "_lblNumber_10"
        Me._lblNumber_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_10.Size = New System.Drawing.Size(32, 25)
        Me._lblNumber_10.TabIndex = 109
        Me._lblNumber_10.Text = "⑪"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(220, 198)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(136, 24)
        Me.Label20.TabIndex = 72
        Me.Label20.Text = "外壁データ数"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(689, 223)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(91, 29)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "影形状"
        '
        '_lblNumber_9
        '
        Me._lblNumber_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_9.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_9, CType(9, Short))
        Me._lblNumber_9.Location = New System.Drawing.Point(257, 704)
        Me._lblNumber_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_9.Name = "_lblNumber_9"
        Me._lblNumber_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_9.Size = New System.Drawing.Size(32, 25)
        Me._lblNumber_9.TabIndex = 70
        Me._lblNumber_9.Text = "⑩"
        '
        '_lblNumber_8
        '
        Me._lblNumber_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_8, CType(8, Short))
        Me._lblNumber_8.Location = New System.Drawing.Point(255, 650)
        Me._lblNumber_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_8.Name = "_lblNumber_8"
        Me._lblNumber_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_8.Size = New System.Drawing.Size(32, 25)
        Me._lblNumber_8.TabIndex = 69
        Me._lblNumber_8.Text = "⑨"
        '
        '_lblNumber_7
        '
        Me._lblNumber_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_7, CType(7, Short))
        Me._lblNumber_7.Location = New System.Drawing.Point(256, 602)
        Me._lblNumber_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_7.Name = "_lblNumber_7"
        Me._lblNumber_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_7.Size = New System.Drawing.Size(36, 25)
        Me._lblNumber_7.TabIndex = 68
        Me._lblNumber_7.Text = "⑧"
        '
        '_lblNumber_6
        '
        Me._lblNumber_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_6, CType(6, Short))
        Me._lblNumber_6.Location = New System.Drawing.Point(256, 548)
        Me._lblNumber_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_6.Name = "_lblNumber_6"
        Me._lblNumber_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_6.Size = New System.Drawing.Size(43, 25)
        Me._lblNumber_6.TabIndex = 67
        Me._lblNumber_6.Text = "⑦"
        '
        '_lblNumber_5
        '
        Me._lblNumber_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_5, CType(5, Short))
        Me._lblNumber_5.Location = New System.Drawing.Point(256, 498)
        Me._lblNumber_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_5.Name = "_lblNumber_5"
        Me._lblNumber_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_5.Size = New System.Drawing.Size(35, 35)
        Me._lblNumber_5.TabIndex = 66
        Me._lblNumber_5.Text = "⑥"
        '
        '_lblNumber_4
        '
        Me._lblNumber_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_4, CType(4, Short))
        Me._lblNumber_4.Location = New System.Drawing.Point(253, 445)
        Me._lblNumber_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_4.Name = "_lblNumber_4"
        Me._lblNumber_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_4.Size = New System.Drawing.Size(37, 25)
        Me._lblNumber_4.TabIndex = 65
        Me._lblNumber_4.Text = "⑤"
        '
        '_lblNumber_3
        '
        Me._lblNumber_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_3, CType(3, Short))
        Me._lblNumber_3.Location = New System.Drawing.Point(253, 400)
        Me._lblNumber_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_3.Name = "_lblNumber_3"
        Me._lblNumber_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_3.Size = New System.Drawing.Size(37, 25)
        Me._lblNumber_3.TabIndex = 64
        Me._lblNumber_3.Text = "④"
        '
        '_lblNumber_2
        '
        Me._lblNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_2, CType(2, Short))
        Me._lblNumber_2.Location = New System.Drawing.Point(253, 350)
        Me._lblNumber_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_2.Name = "_lblNumber_2"
        Me._lblNumber_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_2.Size = New System.Drawing.Size(33, 25)
        Me._lblNumber_2.TabIndex = 63
        Me._lblNumber_2.Text = "③"
        '
        '_lblNumber_1
        '
        Me._lblNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_1, CType(1, Short))
        Me._lblNumber_1.Location = New System.Drawing.Point(253, 302)
        Me._lblNumber_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_1.Name = "_lblNumber_1"
        Me._lblNumber_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_1.Size = New System.Drawing.Size(33, 25)
        Me._lblNumber_1.TabIndex = 62
        Me._lblNumber_1.Text = "②"
        '
        '_lblNumber_0
        '
        Me._lblNumber_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_0.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_0, CType(0, Short))
        Me._lblNumber_0.Location = New System.Drawing.Point(253, 249)
        Me._lblNumber_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_0.Name = "_lblNumber_0"
        Me._lblNumber_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_0.Size = New System.Drawing.Size(37, 25)
        Me._lblNumber_0.TabIndex = 61
        Me._lblNumber_0.Text = "①"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(1048, 221)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(104, 26)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "日射吸収率"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(964, 221)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(76, 21)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "　傾斜角"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(910, 221)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(55, 21)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "　方位"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(810, 222)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(102, 26)
        Me.Label6.TabIndex = 57
        Me.Label6.Text = "　面積（㎡）"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(425, 224)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(201, 21)
        Me.Label4.TabIndex = 56
        Me.Label4.Text = "　壁体番号：　壁体名称"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(306, 224)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(108, 21)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "　外壁名称"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(726, 145)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 34)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "外壁データ入力無し"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(601, 252)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(28, 22)
        Me.TextBox1.TabIndex = 124
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(601, 305)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(27, 22)
        Me.TextBox2.TabIndex = 125
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(601, 352)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(28, 22)
        Me.TextBox3.TabIndex = 126
        Me.TextBox3.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(603, 404)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(27, 22)
        Me.TextBox4.TabIndex = 127
        Me.TextBox4.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(605, 445)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(24, 22)
        Me.TextBox5.TabIndex = 128
        Me.TextBox5.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(1171, 250)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 26)
        Me.Button2.TabIndex = 129
        Me.Button2.Text = "1行追加"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(1171, 300)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(105, 26)
        Me.Button3.TabIndex = 130
        Me.Button3.Text = "1行追加"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(1171, 350)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 26)
        Me.Button4.TabIndex = 131
        Me.Button4.Text = "1行追加"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(1171, 404)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(105, 26)
        Me.Button5.TabIndex = 132
        Me.Button5.Text = "1行追加"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.Location = New System.Drawing.Point(1171, 448)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(105, 26)
        Me.Button6.TabIndex = 133
        Me.Button6.Text = "1行追加"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Location = New System.Drawing.Point(1171, 498)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 26)
        Me.Button7.TabIndex = 134
        Me.Button7.Text = "1行追加"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.Location = New System.Drawing.Point(1171, 548)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 26)
        Me.Button8.TabIndex = 135
        Me.Button8.Text = "1行追加"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.Location = New System.Drawing.Point(1171, 600)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(105, 26)
        Me.Button9.TabIndex = 136
        Me.Button9.Text = "1行追加"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(1171, 650)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(105, 26)
        Me.Button10.TabIndex = 137
        Me.Button10.Text = "1行追加"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Location = New System.Drawing.Point(1171, 702)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(105, 26)
        Me.Button11.TabIndex = 138
        Me.Button11.Text = "1行追加"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Location = New System.Drawing.Point(1171, 755)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(105, 26)
        Me.Button12.TabIndex = 139
        Me.Button12.Text = "1行追加"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(217, 154)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 34)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "＊①番目から順番に入力してください"
        '
        'frmGaiheki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(0, 100)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1355, 870)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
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
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me._txt1_11)
        Me.Controls.Add(Me._txt2_11)
        Me.Controls.Add(Me._txt5_11)
        Me.Controls.Add(Me._txt7_11)
        Me.Controls.Add(Me._txt8_11)
        Me.Controls.Add(Me._cboHekitai_11)
        Me.Controls.Add(Me._cboKage_11)
        Me.Controls.Add(Me._txt6_11)
        Me.Controls.Add(Me._txt1_10)
        Me.Controls.Add(Me._txt2_10)
        Me.Controls.Add(Me._txt5_10)
        Me.Controls.Add(Me._txt7_10)
        Me.Controls.Add(Me._txt8_10)
        Me.Controls.Add(Me._cboHekitai_10)
        Me.Controls.Add(Me._cboKage_10)
        Me.Controls.Add(Me._txt6_10)
        Me.Controls.Add(Me._txt6_9)
        Me.Controls.Add(Me._txt6_8)
        Me.Controls.Add(Me._txt6_7)
        Me.Controls.Add(Me._txt6_6)
        Me.Controls.Add(Me._txt6_5)
        Me.Controls.Add(Me._txt6_4)
        Me.Controls.Add(Me._txt6_3)
        Me.Controls.Add(Me._txt6_2)
        Me.Controls.Add(Me._txt6_1)
        Me.Controls.Add(Me._txt6_0)
        Me.Controls.Add(Me._cboKage_9)
        Me.Controls.Add(Me._cboKage_8)
        Me.Controls.Add(Me._cboKage_7)
        Me.Controls.Add(Me._cboKage_6)
        Me.Controls.Add(Me._cboKage_5)
        Me.Controls.Add(Me._cboKage_4)
        Me.Controls.Add(Me._cboKage_3)
        Me.Controls.Add(Me._cboKage_2)
        Me.Controls.Add(Me._cboKage_1)
        Me.Controls.Add(Me._cboHekitai_9)
        Me.Controls.Add(Me._cboHekitai_8)
        Me.Controls.Add(Me._cboHekitai_7)
        Me.Controls.Add(Me._cboHekitai_6)
        Me.Controls.Add(Me._cboHekitai_5)
        Me.Controls.Add(Me._cboHekitai_4)
        Me.Controls.Add(Me._cboHekitai_3)
        Me.Controls.Add(Me._cboHekitai_2)
        Me.Controls.Add(Me._cboHekitai_1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._txt8_9)
        Me.Controls.Add(Me._txt7_9)
        Me.Controls.Add(Me._txt5_9)
        Me.Controls.Add(Me._txt2_9)
        Me.Controls.Add(Me._txt1_9)
        Me.Controls.Add(Me._txt8_8)
        Me.Controls.Add(Me._txt7_8)
        Me.Controls.Add(Me._txt5_8)
        Me.Controls.Add(Me._txt2_8)
        Me.Controls.Add(Me._txt1_8)
        Me.Controls.Add(Me._txt8_7)
        Me.Controls.Add(Me._txt7_7)
        Me.Controls.Add(Me._txt5_7)
        Me.Controls.Add(Me._txt2_7)
        Me.Controls.Add(Me._txt1_7)
        Me.Controls.Add(Me._txt8_6)
        Me.Controls.Add(Me._txt7_6)
        Me.Controls.Add(Me._txt5_6)
        Me.Controls.Add(Me._txt2_6)
        Me.Controls.Add(Me._txt1_6)
        Me.Controls.Add(Me._txt8_5)
        Me.Controls.Add(Me._txt7_5)
        Me.Controls.Add(Me._txt5_5)
        Me.Controls.Add(Me._txt2_5)
        Me.Controls.Add(Me._txt1_5)
        Me.Controls.Add(Me._txt8_4)
        Me.Controls.Add(Me._txt7_4)
        Me.Controls.Add(Me._txt5_4)
        Me.Controls.Add(Me._txt2_4)
        Me.Controls.Add(Me._txt1_4)
        Me.Controls.Add(Me._txt8_3)
        Me.Controls.Add(Me._txt7_3)
        Me.Controls.Add(Me._txt5_3)
        Me.Controls.Add(Me._txt2_3)
        Me.Controls.Add(Me._txt1_3)
        Me.Controls.Add(Me._txt8_2)
        Me.Controls.Add(Me._txt7_2)
        Me.Controls.Add(Me._txt5_2)
        Me.Controls.Add(Me._txt2_2)
        Me.Controls.Add(Me._txt1_2)
        Me.Controls.Add(Me._txt8_1)
        Me.Controls.Add(Me._txt7_1)
        Me.Controls.Add(Me._txt5_1)
        Me.Controls.Add(Me._txt2_1)
        Me.Controls.Add(Me._txt1_1)
        Me.Controls.Add(Me._txt8_0)
        Me.Controls.Add(Me._txt7_0)
        Me.Controls.Add(Me._txt5_0)
        Me.Controls.Add(Me._txt2_0)
        Me.Controls.Add(Me._txt1_0)
        Me.Controls.Add(Me._cboHekitai_0)
        Me.Controls.Add(Me._cboKage_0)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.lblSpaceName)
        Me.Controls.Add(Me._lblNumber_11)
        Me.Controls.Add(Me._lblNumber_10)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._lblNumber_9)
        Me.Controls.Add(Me._lblNumber_8)
        Me.Controls.Add(Me._lblNumber_7)
        Me.Controls.Add(Me._lblNumber_6)
        Me.Controls.Add(Me._lblNumber_5)
        Me.Controls.Add(Me._lblNumber_4)
        Me.Controls.Add(Me._lblNumber_3)
        Me.Controls.Add(Me._lblNumber_2)
        Me.Controls.Add(Me._lblNumber_1)
        Me.Controls.Add(Me._lblNumber_0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 39)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmGaiheki"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "外壁データ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.cboHekitai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
