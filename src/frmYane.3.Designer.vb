Partial Class frmYane
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYane))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me._txt6_11 = New System.Windows.Forms.TextBox()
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
        Me._cboKage_11 = New System.Windows.Forms.ComboBox()
        Me._cboKage_10 = New System.Windows.Forms.ComboBox()
        Me._cboKage_9 = New System.Windows.Forms.ComboBox()
        Me._cboKage_8 = New System.Windows.Forms.ComboBox()
        Me._cboKage_7 = New System.Windows.Forms.ComboBox()
        Me._cboKage_6 = New System.Windows.Forms.ComboBox()
        Me._cboKage_5 = New System.Windows.Forms.ComboBox()
        Me._cboKage_4 = New System.Windows.Forms.ComboBox()
        Me._cboKage_3 = New System.Windows.Forms.ComboBox()
        Me._cboKage_2 = New System.Windows.Forms.ComboBox()
        Me._cboKage_1 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_11 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_10 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_9 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_8 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_7 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_6 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_5 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_4 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_3 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_2 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_1 = New System.Windows.Forms.ComboBox()
        Me.Command2 = New System.Windows.Forms.Button()
        Me._cboKage_0 = New System.Windows.Forms.ComboBox()
        Me._cboHekitai_0 = New System.Windows.Forms.ComboBox()
        Me._txt1_0 = New System.Windows.Forms.TextBox()
        Me._txt2_0 = New System.Windows.Forms.TextBox()
        Me._txt5_0 = New System.Windows.Forms.TextBox()
        Me._txt7_0 = New System.Windows.Forms.TextBox()
        Me._txt8_0 = New System.Windows.Forms.TextBox()
        Me._txt1_1 = New System.Windows.Forms.TextBox()
        Me._txt2_1 = New System.Windows.Forms.TextBox()
        Me._txt5_1 = New System.Windows.Forms.TextBox()
        Me._txt7_1 = New System.Windows.Forms.TextBox()
        Me._txt8_1 = New System.Windows.Forms.TextBox()
        Me._txt1_2 = New System.Windows.Forms.TextBox()
        Me._txt2_2 = New System.Windows.Forms.TextBox()
        Me._txt5_2 = New System.Windows.Forms.TextBox()
        Me._txt7_2 = New System.Windows.Forms.TextBox()
        Me._txt8_2 = New System.Windows.Forms.TextBox()
        Me._txt1_3 = New System.Windows.Forms.TextBox()
        Me._txt2_3 = New System.Windows.Forms.TextBox()
        Me._txt5_3 = New System.Windows.Forms.TextBox()
        Me._txt7_3 = New System.Windows.Forms.TextBox()
        Me._txt8_3 = New System.Windows.Forms.TextBox()
        Me._txt1_4 = New System.Windows.Forms.TextBox()
        Me._txt2_4 = New System.Windows.Forms.TextBox()
        Me._txt5_4 = New System.Windows.Forms.TextBox()
        Me._txt7_4 = New System.Windows.Forms.TextBox()
        Me._txt8_4 = New System.Windows.Forms.TextBox()
        Me._txt1_5 = New System.Windows.Forms.TextBox()
        Me._txt2_5 = New System.Windows.Forms.TextBox()
        Me._txt5_5 = New System.Windows.Forms.TextBox()
        Me._txt7_5 = New System.Windows.Forms.TextBox()
        Me._txt8_5 = New System.Windows.Forms.TextBox()
        Me._txt1_6 = New System.Windows.Forms.TextBox()
        Me._txt2_6 = New System.Windows.Forms.TextBox()
        Me._txt5_6 = New System.Windows.Forms.TextBox()
        Me._txt7_6 = New System.Windows.Forms.TextBox()
        Me._txt8_6 = New System.Windows.Forms.TextBox()
        Me._txt1_7 = New System.Windows.Forms.TextBox()
        Me._txt2_7 = New System.Windows.Forms.TextBox()
        Me._txt5_7 = New System.Windows.Forms.TextBox()
        Me._txt7_7 = New System.Windows.Forms.TextBox()
        Me._txt8_7 = New System.Windows.Forms.TextBox()
        Me._txt1_8 = New System.Windows.Forms.TextBox()
        Me._txt2_8 = New System.Windows.Forms.TextBox()
        Me._txt5_8 = New System.Windows.Forms.TextBox()
        Me._txt7_8 = New System.Windows.Forms.TextBox()
        Me._txt8_8 = New System.Windows.Forms.TextBox()
        Me._txt1_9 = New System.Windows.Forms.TextBox()
        Me._txt2_9 = New System.Windows.Forms.TextBox()
        Me._txt5_9 = New System.Windows.Forms.TextBox()
        Me._txt7_9 = New System.Windows.Forms.TextBox()
        Me._txt8_9 = New System.Windows.Forms.TextBox()
        Me._txt1_10 = New System.Windows.Forms.TextBox()
        Me._txt2_10 = New System.Windows.Forms.TextBox()
        Me._txt5_10 = New System.Windows.Forms.TextBox()
        Me._txt7_10 = New System.Windows.Forms.TextBox()
        Me._txt8_10 = New System.Windows.Forms.TextBox()
        Me._txt1_11 = New System.Windows.Forms.TextBox()
        Me._txt2_11 = New System.Windows.Forms.TextBox()
        Me._txt5_11 = New System.Windows.Forms.TextBox()
        Me._txt7_11 = New System.Windows.Forms.TextBox()
        Me._txt8_11 = New System.Windows.Forms.TextBox()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.lblSpacename = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._lblNumber_0 = New System.Windows.Forms.Label()
        Me._lblNumber_1 = New System.Windows.Forms.Label()
        Me._lblNumber_2 = New System.Windows.Forms.Label()
        Me._lblNumber_3 = New System.Windows.Forms.Label()
        Me._lblNumber_4 = New System.Windows.Forms.Label()
        Me._lblNumber_5 = New System.Windows.Forms.Label()
        Me._lblNumber_6 = New System.Windows.Forms.Label()
        Me._lblNumber_7 = New System.Windows.Forms.Label()
        Me._lblNumber_8 = New System.Windows.Forms.Label()
        Me._lblNumber_9 = New System.Windows.Forms.Label()
        Me._lblNumber_10 = New System.Windows.Forms.Label()
        Me._lblNumber_11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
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
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label19)
        Me.Frame1.Controls.Add(Me.Label18)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(13, 115)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(692, 81)
        Me.Frame1.TabIndex = 119
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "注意"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(21, 50)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(657, 31)
        Me.Label19.TabIndex = 121
        Me.Label19.Text = "②傾斜角は内側の水平からの角度（°）　＜フラット屋根０，垂直壁９０＞"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(21, 20)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(640, 30)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "①方位；（北０，東９０，南１８０，西２７０）＜フラット屋根の場合方位は０＞"
        '
        '_txt6_11
        '
        Me._txt6_11.AcceptsReturn = True
        Me._txt6_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_11, CType(11, Short))
        Me._txt6_11.Location = New System.Drawing.Point(947, 932)
        Me._txt6_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_11.MaxLength = 3
        Me._txt6_11.Name = "_txt6_11"
        Me._txt6_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_11.Size = New System.Drawing.Size(53, 22)
        Me._txt6_11.TabIndex = 118
        Me._txt6_11.Visible = False
        '
        '_txt6_10
        '
        Me._txt6_10.AcceptsReturn = True
        Me._txt6_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_10, CType(10, Short))
        Me._txt6_10.Location = New System.Drawing.Point(947, 882)
        Me._txt6_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_10.MaxLength = 3
        Me._txt6_10.Name = "_txt6_10"
        Me._txt6_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_10.Size = New System.Drawing.Size(53, 22)
        Me._txt6_10.TabIndex = 117
        Me._txt6_10.Visible = False
        '
        '_txt6_9
        '
        Me._txt6_9.AcceptsReturn = True
        Me._txt6_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_9, CType(9, Short))
        Me._txt6_9.Location = New System.Drawing.Point(947, 834)
        Me._txt6_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_9.MaxLength = 3
        Me._txt6_9.Name = "_txt6_9"
        Me._txt6_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_9.Size = New System.Drawing.Size(53, 22)
        Me._txt6_9.TabIndex = 116
        Me._txt6_9.Visible = False
        '
        '_txt6_8
        '
        Me._txt6_8.AcceptsReturn = True
        Me._txt6_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_8, CType(8, Short))
        Me._txt6_8.Location = New System.Drawing.Point(947, 778)
        Me._txt6_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_8.MaxLength = 3
        Me._txt6_8.Name = "_txt6_8"
        Me._txt6_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_8.Size = New System.Drawing.Size(53, 22)
        Me._txt6_8.TabIndex = 115
        Me._txt6_8.Visible = False
        '
        '_txt6_7
        '
        Me._txt6_7.AcceptsReturn = True
        Me._txt6_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_7, CType(7, Short))
        Me._txt6_7.Location = New System.Drawing.Point(947, 721)
        Me._txt6_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_7.MaxLength = 3
        Me._txt6_7.Name = "_txt6_7"
        Me._txt6_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_7.Size = New System.Drawing.Size(53, 22)
        Me._txt6_7.TabIndex = 114
        Me._txt6_7.Visible = False
        '
        '_txt6_6
        '
        Me._txt6_6.AcceptsReturn = True
        Me._txt6_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_6, CType(6, Short))
        Me._txt6_6.Location = New System.Drawing.Point(947, 666)
        Me._txt6_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_6.MaxLength = 3
        Me._txt6_6.Name = "_txt6_6"
        Me._txt6_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_6.Size = New System.Drawing.Size(53, 22)
        Me._txt6_6.TabIndex = 113
        Me._txt6_6.Visible = False
        '
        '_txt6_5
        '
        Me._txt6_5.AcceptsReturn = True
        Me._txt6_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_5, CType(5, Short))
        Me._txt6_5.Location = New System.Drawing.Point(947, 612)
        Me._txt6_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_5.MaxLength = 3
        Me._txt6_5.Name = "_txt6_5"
        Me._txt6_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_5.Size = New System.Drawing.Size(53, 22)
        Me._txt6_5.TabIndex = 112
        Me._txt6_5.Visible = False
        '
        '_txt6_4
        '
        Me._txt6_4.AcceptsReturn = True
        Me._txt6_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_4, CType(4, Short))
        Me._txt6_4.Location = New System.Drawing.Point(947, 556)
        Me._txt6_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_4.MaxLength = 3
        Me._txt6_4.Name = "_txt6_4"
        Me._txt6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_4.Size = New System.Drawing.Size(53, 22)
        Me._txt6_4.TabIndex = 111
        Me._txt6_4.Visible = False
        '
        '_txt6_3
        '
        Me._txt6_3.AcceptsReturn = True
        Me._txt6_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_3, CType(3, Short))
        Me._txt6_3.Location = New System.Drawing.Point(947, 502)
        Me._txt6_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_3.MaxLength = 3
        Me._txt6_3.Name = "_txt6_3"
        Me._txt6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_3.Size = New System.Drawing.Size(53, 22)
        Me._txt6_3.TabIndex = 110
        Me._txt6_3.Visible = False
        '
        '_txt6_2
        '
        Me._txt6_2.AcceptsReturn = True
        Me._txt6_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_2, CType(2, Short))
        Me._txt6_2.Location = New System.Drawing.Point(947, 446)
        Me._txt6_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_2.MaxLength = 3
        Me._txt6_2.Name = "_txt6_2"
        Me._txt6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_2.Size = New System.Drawing.Size(53, 22)
        Me._txt6_2.TabIndex = 109
        Me._txt6_2.Visible = False
        '
        '_txt6_1
        '
        Me._txt6_1.AcceptsReturn = True
        Me._txt6_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_1, CType(1, Short))
        Me._txt6_1.Location = New System.Drawing.Point(947, 389)
        Me._txt6_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_1.MaxLength = 3
        Me._txt6_1.Name = "_txt6_1"
        Me._txt6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_1.Size = New System.Drawing.Size(53, 22)
        Me._txt6_1.TabIndex = 108
        Me._txt6_1.Visible = False
        '
        '_txt6_0
        '
        Me._txt6_0.AcceptsReturn = True
        Me._txt6_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt6_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt6_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt6_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt6.SetIndex(Me._txt6_0, CType(0, Short))
        Me._txt6_0.Location = New System.Drawing.Point(947, 330)
        Me._txt6_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt6_0.MaxLength = 3
        Me._txt6_0.Name = "_txt6_0"
        Me._txt6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt6_0.Size = New System.Drawing.Size(53, 22)
        Me._txt6_0.TabIndex = 107
        '
        '_cboKage_11
        '
        Me._cboKage_11.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_11, CType(11, Short))
        Me._cboKage_11.Location = New System.Drawing.Point(680, 932)
        Me._cboKage_11.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_11.Name = "_cboKage_11"
        Me._cboKage_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_11.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_11.TabIndex = 106
        Me._cboKage_11.Visible = False
        '
        '_cboKage_10
        '
        Me._cboKage_10.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_10, CType(10, Short))
        Me._cboKage_10.Location = New System.Drawing.Point(680, 882)
        Me._cboKage_10.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_10.Name = "_cboKage_10"
        Me._cboKage_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_10.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_10.TabIndex = 105
        Me._cboKage_10.Visible = False
        '
        '_cboKage_9
        '
        Me._cboKage_9.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_9, CType(9, Short))
        Me._cboKage_9.Location = New System.Drawing.Point(680, 834)
        Me._cboKage_9.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_9.Name = "_cboKage_9"
        Me._cboKage_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_9.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_9.TabIndex = 104
        Me._cboKage_9.Visible = False
        '
        '_cboKage_8
        '
        Me._cboKage_8.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_8, CType(8, Short))
        Me._cboKage_8.Location = New System.Drawing.Point(680, 778)
        Me._cboKage_8.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_8.Name = "_cboKage_8"
        Me._cboKage_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_8.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_8.TabIndex = 103
        Me._cboKage_8.Visible = False
        '
        '_cboKage_7
        '
        Me._cboKage_7.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_7, CType(7, Short))
        Me._cboKage_7.Location = New System.Drawing.Point(680, 721)
        Me._cboKage_7.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_7.Name = "_cboKage_7"
        Me._cboKage_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_7.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_7.TabIndex = 102
        Me._cboKage_7.Visible = False
        '
        '_cboKage_6
        '
        Me._cboKage_6.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_6, CType(6, Short))
        Me._cboKage_6.Location = New System.Drawing.Point(680, 666)
        Me._cboKage_6.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_6.Name = "_cboKage_6"
        Me._cboKage_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_6.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_6.TabIndex = 101
        Me._cboKage_6.Visible = False
        '
        '_cboKage_5
        '
        Me._cboKage_5.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_5, CType(5, Short))
        Me._cboKage_5.Location = New System.Drawing.Point(680, 612)
        Me._cboKage_5.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_5.Name = "_cboKage_5"
        Me._cboKage_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_5.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_5.TabIndex = 100
        Me._cboKage_5.Visible = False
        '
        '_cboKage_4
        '
        Me._cboKage_4.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_4, CType(4, Short))
        Me._cboKage_4.Location = New System.Drawing.Point(680, 556)
        Me._cboKage_4.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_4.Name = "_cboKage_4"
        Me._cboKage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_4.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_4.TabIndex = 99
        Me._cboKage_4.Visible = False
        '
        '_cboKage_3
        '
        Me._cboKage_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_3, CType(3, Short))
        Me._cboKage_3.Location = New System.Drawing.Point(680, 502)
        Me._cboKage_3.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_3.Name = "_cboKage_3"
        Me._cboKage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_3.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_3.TabIndex = 98
        Me._cboKage_3.Visible = False
        '
        '_cboKage_2
        '
        Me._cboKage_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_2, CType(2, Short))
        Me._cboKage_2.Location = New System.Drawing.Point(680, 446)
        Me._cboKage_2.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_2.Name = "_cboKage_2"
        Me._cboKage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_2.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_2.TabIndex = 97
        Me._cboKage_2.Visible = False
        '
        '_cboKage_1
        '
        Me._cboKage_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_1, CType(1, Short))
        Me._cboKage_1.Location = New System.Drawing.Point(680, 389)
        Me._cboKage_1.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_1.Name = "_cboKage_1"
        Me._cboKage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_1.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_1.TabIndex = 96
        Me._cboKage_1.Visible = False
        '
        '_cboHekitai_11
        '
        Me._cboHekitai_11.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_11, CType(11, Short))
        Me._cboHekitai_11.Location = New System.Drawing.Point(499, 932)
        Me._cboHekitai_11.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_11.Name = "_cboHekitai_11"
        Me._cboHekitai_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_11.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_11.TabIndex = 95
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
        Me._cboHekitai_10.Location = New System.Drawing.Point(499, 882)
        Me._cboHekitai_10.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_10.Name = "_cboHekitai_10"
        Me._cboHekitai_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_10.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_10.TabIndex = 94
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
        Me._cboHekitai_9.Location = New System.Drawing.Point(499, 834)
        Me._cboHekitai_9.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_9.Name = "_cboHekitai_9"
        Me._cboHekitai_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_9.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_9.TabIndex = 93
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
        Me._cboHekitai_8.Location = New System.Drawing.Point(499, 778)
        Me._cboHekitai_8.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_8.Name = "_cboHekitai_8"
        Me._cboHekitai_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_8.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_8.TabIndex = 92
        Me._cboHekitai_8.Visible = False
        '
        '_cboHekitai_7
        '
        Me._cboHekitai_7.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_7, CType(7, Short))
        Me._cboHekitai_7.Location = New System.Drawing.Point(499, 721)
        Me._cboHekitai_7.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_7.Name = "_cboHekitai_7"
        Me._cboHekitai_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_7.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_7.TabIndex = 91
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
        Me._cboHekitai_6.Location = New System.Drawing.Point(499, 666)
        Me._cboHekitai_6.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_6.Name = "_cboHekitai_6"
        Me._cboHekitai_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_6.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_6.TabIndex = 90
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
        Me._cboHekitai_5.Location = New System.Drawing.Point(499, 612)
        Me._cboHekitai_5.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_5.Name = "_cboHekitai_5"
        Me._cboHekitai_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_5.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_5.TabIndex = 89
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
        Me._cboHekitai_4.Location = New System.Drawing.Point(499, 556)
        Me._cboHekitai_4.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_4.Name = "_cboHekitai_4"
        Me._cboHekitai_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_4.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_4.TabIndex = 88
        Me._cboHekitai_4.Visible = False
        '
        '_cboHekitai_3
        '
        Me._cboHekitai_3.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_3, CType(3, Short))
        Me._cboHekitai_3.Location = New System.Drawing.Point(499, 502)
        Me._cboHekitai_3.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_3.Name = "_cboHekitai_3"
        Me._cboHekitai_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_3.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_3.TabIndex = 87
        Me._cboHekitai_3.Visible = False
        '
        '_cboHekitai_2
        '
        Me._cboHekitai_2.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_2, CType(2, Short))
        Me._cboHekitai_2.Location = New System.Drawing.Point(499, 446)
        Me._cboHekitai_2.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_2.Name = "_cboHekitai_2"
        Me._cboHekitai_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_2.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_2.TabIndex = 86
        Me._cboHekitai_2.Visible = False
        '
        '_cboHekitai_1
        '
        Me._cboHekitai_1.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_1, CType(1, Short))
        Me._cboHekitai_1.Location = New System.Drawing.Point(499, 389)
        Me._cboHekitai_1.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_1.Name = "_cboHekitai_1"
        Me._cboHekitai_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_1.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_1.TabIndex = 85
        Me._cboHekitai_1.Visible = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(877, 201)
        Me.Command2.Margin = New System.Windows.Forms.Padding(4)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(188, 34)
        Me.Command2.TabIndex = 84
        Me.Command2.Text = "屋根データ入力し直し"
        Me.Command2.UseVisualStyleBackColor = False
        Me.Command2.Visible = False
        '
        '_cboKage_0
        '
        Me._cboKage_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboKage_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboKage_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboKage_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboKage_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKage.SetIndex(Me._cboKage_0, CType(0, Short))
        Me._cboKage_0.Location = New System.Drawing.Point(680, 330)
        Me._cboKage_0.Margin = New System.Windows.Forms.Padding(4)
        Me._cboKage_0.Name = "_cboKage_0"
        Me._cboKage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboKage_0.Size = New System.Drawing.Size(160, 23)
        Me._cboKage_0.TabIndex = 83
        '
        '_cboHekitai_0
        '
        Me._cboHekitai_0.BackColor = System.Drawing.SystemColors.Window
        Me._cboHekitai_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cboHekitai_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._cboHekitai_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._cboHekitai_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboHekitai.SetIndex(Me._cboHekitai_0, CType(0, Short))
        Me._cboHekitai_0.Location = New System.Drawing.Point(499, 330)
        Me._cboHekitai_0.Margin = New System.Windows.Forms.Padding(4)
        Me._cboHekitai_0.Name = "_cboHekitai_0"
        Me._cboHekitai_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cboHekitai_0.Size = New System.Drawing.Size(171, 23)
        Me._cboHekitai_0.TabIndex = 82
        '
        '_txt1_0
        '
        Me._txt1_0.AcceptsReturn = True
        Me._txt1_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_0, CType(0, Short))
        Me._txt1_0.Location = New System.Drawing.Point(371, 330)
        Me._txt1_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_0.MaxLength = 10
        Me._txt1_0.Name = "_txt1_0"
        Me._txt1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_0.Size = New System.Drawing.Size(107, 22)
        Me._txt1_0.TabIndex = 61
        '
        '_txt2_0
        '
        Me._txt2_0.AcceptsReturn = True
        Me._txt2_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_0, CType(0, Short))
        Me._txt2_0.Location = New System.Drawing.Point(477, 330)
        Me._txt2_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_0.MaxLength = 0
        Me._txt2_0.Name = "_txt2_0"
        Me._txt2_0.ReadOnly = True
        Me._txt2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_0.Size = New System.Drawing.Size(21, 22)
        Me._txt2_0.TabIndex = 60
        Me._txt2_0.TabStop = False
        Me._txt2_0.Text = "1"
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
        Me._txt5_0.Location = New System.Drawing.Point(851, 330)
        Me._txt5_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_0.MaxLength = 9
        Me._txt5_0.Name = "_txt5_0"
        Me._txt5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_0.Size = New System.Drawing.Size(85, 22)
        Me._txt5_0.TabIndex = 59
        '
        '_txt7_0
        '
        Me._txt7_0.AcceptsReturn = True
        Me._txt7_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_0.ForeColor = System.Drawing.Color.Red
        Me._txt7_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_0, CType(0, Short))
        Me._txt7_0.Location = New System.Drawing.Point(1011, 330)
        Me._txt7_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_0.MaxLength = 2
        Me._txt7_0.Name = "_txt7_0"
        Me._txt7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_0.Size = New System.Drawing.Size(53, 22)
        Me._txt7_0.TabIndex = 58
        '
        '_txt8_0
        '
        Me._txt8_0.AcceptsReturn = True
        Me._txt8_0.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_0.ForeColor = System.Drawing.Color.Red
        Me._txt8_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_0, CType(0, Short))
        Me._txt8_0.Location = New System.Drawing.Point(1075, 330)
        Me._txt8_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_0.MaxLength = 9
        Me._txt8_0.Name = "_txt8_0"
        Me._txt8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_0.Size = New System.Drawing.Size(85, 22)
        Me._txt8_0.TabIndex = 57
        '
        '_txt1_1
        '
        Me._txt1_1.AcceptsReturn = True
        Me._txt1_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_1, CType(1, Short))
        Me._txt1_1.Location = New System.Drawing.Point(371, 389)
        Me._txt1_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_1.MaxLength = 10
        Me._txt1_1.Name = "_txt1_1"
        Me._txt1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_1.Size = New System.Drawing.Size(107, 22)
        Me._txt1_1.TabIndex = 56
        Me._txt1_1.Visible = False
        '
        '_txt2_1
        '
        Me._txt2_1.AcceptsReturn = True
        Me._txt2_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_1, CType(1, Short))
        Me._txt2_1.Location = New System.Drawing.Point(477, 389)
        Me._txt2_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_1.MaxLength = 0
        Me._txt2_1.Name = "_txt2_1"
        Me._txt2_1.ReadOnly = True
        Me._txt2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_1.Size = New System.Drawing.Size(21, 22)
        Me._txt2_1.TabIndex = 55
        Me._txt2_1.TabStop = False
        Me._txt2_1.Text = "1"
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
        Me._txt5_1.Location = New System.Drawing.Point(851, 389)
        Me._txt5_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_1.MaxLength = 9
        Me._txt5_1.Name = "_txt5_1"
        Me._txt5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_1.Size = New System.Drawing.Size(85, 22)
        Me._txt5_1.TabIndex = 54
        Me._txt5_1.Visible = False
        '
        '_txt7_1
        '
        Me._txt7_1.AcceptsReturn = True
        Me._txt7_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_1.ForeColor = System.Drawing.Color.Red
        Me._txt7_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_1, CType(1, Short))
        Me._txt7_1.Location = New System.Drawing.Point(1011, 389)
        Me._txt7_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_1.MaxLength = 3
        Me._txt7_1.Name = "_txt7_1"
        Me._txt7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_1.Size = New System.Drawing.Size(53, 22)
        Me._txt7_1.TabIndex = 53
        Me._txt7_1.Visible = False
        '
        '_txt8_1
        '
        Me._txt8_1.AcceptsReturn = True
        Me._txt8_1.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_1.ForeColor = System.Drawing.Color.Red
        Me._txt8_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_1, CType(1, Short))
        Me._txt8_1.Location = New System.Drawing.Point(1075, 389)
        Me._txt8_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_1.MaxLength = 9
        Me._txt8_1.Name = "_txt8_1"
        Me._txt8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_1.Size = New System.Drawing.Size(85, 22)
        Me._txt8_1.TabIndex = 52
        Me._txt8_1.Visible = False
        '
        '_txt1_2
        '
        Me._txt1_2.AcceptsReturn = True
        Me._txt1_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_2, CType(2, Short))
        Me._txt1_2.Location = New System.Drawing.Point(371, 446)
        Me._txt1_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_2.MaxLength = 10
        Me._txt1_2.Name = "_txt1_2"
        Me._txt1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_2.Size = New System.Drawing.Size(107, 22)
        Me._txt1_2.TabIndex = 51
        Me._txt1_2.Visible = False
        '
        '_txt2_2
        '
        Me._txt2_2.AcceptsReturn = True
        Me._txt2_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_2, CType(2, Short))
        Me._txt2_2.Location = New System.Drawing.Point(477, 446)
        Me._txt2_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_2.MaxLength = 0
        Me._txt2_2.Name = "_txt2_2"
        Me._txt2_2.ReadOnly = True
        Me._txt2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_2.Size = New System.Drawing.Size(21, 22)
        Me._txt2_2.TabIndex = 50
        Me._txt2_2.TabStop = False
        Me._txt2_2.Text = "1"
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
        Me._txt5_2.Location = New System.Drawing.Point(851, 446)
        Me._txt5_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_2.MaxLength = 9
        Me._txt5_2.Name = "_txt5_2"
        Me._txt5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_2.Size = New System.Drawing.Size(85, 22)
        Me._txt5_2.TabIndex = 49
        Me._txt5_2.Visible = False
        '
        '_txt7_2
        '
        Me._txt7_2.AcceptsReturn = True
        Me._txt7_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_2.ForeColor = System.Drawing.Color.Red
        Me._txt7_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_2, CType(2, Short))
        Me._txt7_2.Location = New System.Drawing.Point(1011, 446)
        Me._txt7_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_2.MaxLength = 3
        Me._txt7_2.Name = "_txt7_2"
        Me._txt7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_2.Size = New System.Drawing.Size(53, 22)
        Me._txt7_2.TabIndex = 48
        Me._txt7_2.Visible = False
        '
        '_txt8_2
        '
        Me._txt8_2.AcceptsReturn = True
        Me._txt8_2.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_2.ForeColor = System.Drawing.Color.Red
        Me._txt8_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_2, CType(2, Short))
        Me._txt8_2.Location = New System.Drawing.Point(1075, 446)
        Me._txt8_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_2.MaxLength = 9
        Me._txt8_2.Name = "_txt8_2"
        Me._txt8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_2.Size = New System.Drawing.Size(85, 22)
        Me._txt8_2.TabIndex = 47
        Me._txt8_2.Visible = False
        '
        '_txt1_3
        '
        Me._txt1_3.AcceptsReturn = True
        Me._txt1_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_3, CType(3, Short))
        Me._txt1_3.Location = New System.Drawing.Point(371, 502)
        Me._txt1_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_3.MaxLength = 10
        Me._txt1_3.Name = "_txt1_3"
        Me._txt1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_3.Size = New System.Drawing.Size(107, 22)
        Me._txt1_3.TabIndex = 46
        Me._txt1_3.Visible = False
        '
        '_txt2_3
        '
        Me._txt2_3.AcceptsReturn = True
        Me._txt2_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_3, CType(3, Short))
        Me._txt2_3.Location = New System.Drawing.Point(477, 502)
        Me._txt2_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_3.MaxLength = 0
        Me._txt2_3.Name = "_txt2_3"
        Me._txt2_3.ReadOnly = True
        Me._txt2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_3.Size = New System.Drawing.Size(21, 22)
        Me._txt2_3.TabIndex = 45
        Me._txt2_3.TabStop = False
        Me._txt2_3.Text = "1"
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
        Me._txt5_3.Location = New System.Drawing.Point(851, 502)
        Me._txt5_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_3.MaxLength = 9
        Me._txt5_3.Name = "_txt5_3"
        Me._txt5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_3.Size = New System.Drawing.Size(85, 22)
        Me._txt5_3.TabIndex = 44
        Me._txt5_3.Visible = False
        '
        '_txt7_3
        '
        Me._txt7_3.AcceptsReturn = True
        Me._txt7_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_3.ForeColor = System.Drawing.Color.Red
        Me._txt7_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_3, CType(3, Short))
        Me._txt7_3.Location = New System.Drawing.Point(1011, 502)
        Me._txt7_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_3.MaxLength = 3
        Me._txt7_3.Name = "_txt7_3"
        Me._txt7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_3.Size = New System.Drawing.Size(53, 22)
        Me._txt7_3.TabIndex = 43
        Me._txt7_3.Visible = False
        '
        '_txt8_3
        '
        Me._txt8_3.AcceptsReturn = True
        Me._txt8_3.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_3.ForeColor = System.Drawing.Color.Red
        Me._txt8_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_3, CType(3, Short))
        Me._txt8_3.Location = New System.Drawing.Point(1075, 502)
        Me._txt8_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_3.MaxLength = 9
        Me._txt8_3.Name = "_txt8_3"
        Me._txt8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_3.Size = New System.Drawing.Size(85, 22)
        Me._txt8_3.TabIndex = 42
        Me._txt8_3.Visible = False
        '
        '_txt1_4
        '
        Me._txt1_4.AcceptsReturn = True
        Me._txt1_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_4, CType(4, Short))
        Me._txt1_4.Location = New System.Drawing.Point(371, 556)
        Me._txt1_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_4.MaxLength = 10
        Me._txt1_4.Name = "_txt1_4"
        Me._txt1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_4.Size = New System.Drawing.Size(107, 22)
        Me._txt1_4.TabIndex = 41
        Me._txt1_4.Visible = False
        '
        '_txt2_4
        '
        Me._txt2_4.AcceptsReturn = True
        Me._txt2_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_4, CType(4, Short))
        Me._txt2_4.Location = New System.Drawing.Point(477, 556)
        Me._txt2_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_4.MaxLength = 0
        Me._txt2_4.Name = "_txt2_4"
        Me._txt2_4.ReadOnly = True
        Me._txt2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_4.Size = New System.Drawing.Size(21, 22)
        Me._txt2_4.TabIndex = 40
        Me._txt2_4.TabStop = False
        Me._txt2_4.Text = "1"
        Me._txt2_4.Visible = False
        '
        '_txt5_4
        '
        Me._txt5_4.AcceptsReturn = True
        Me._txt5_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_4, CType(4, Short))
        Me._txt5_4.Location = New System.Drawing.Point(851, 556)
        Me._txt5_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_4.MaxLength = 9
        Me._txt5_4.Name = "_txt5_4"
        Me._txt5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_4.Size = New System.Drawing.Size(85, 22)
        Me._txt5_4.TabIndex = 39
        Me._txt5_4.Visible = False
        '
        '_txt7_4
        '
        Me._txt7_4.AcceptsReturn = True
        Me._txt7_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_4.ForeColor = System.Drawing.Color.Red
        Me._txt7_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_4, CType(4, Short))
        Me._txt7_4.Location = New System.Drawing.Point(1011, 556)
        Me._txt7_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_4.MaxLength = 3
        Me._txt7_4.Name = "_txt7_4"
        Me._txt7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_4.Size = New System.Drawing.Size(53, 22)
        Me._txt7_4.TabIndex = 38
        Me._txt7_4.Visible = False
        '
        '_txt8_4
        '
        Me._txt8_4.AcceptsReturn = True
        Me._txt8_4.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_4.ForeColor = System.Drawing.Color.Red
        Me._txt8_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_4, CType(4, Short))
        Me._txt8_4.Location = New System.Drawing.Point(1075, 556)
        Me._txt8_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_4.MaxLength = 9
        Me._txt8_4.Name = "_txt8_4"
        Me._txt8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_4.Size = New System.Drawing.Size(85, 22)
        Me._txt8_4.TabIndex = 37
        Me._txt8_4.Visible = False
        '
        '_txt1_5
        '
        Me._txt1_5.AcceptsReturn = True
        Me._txt1_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_5, CType(5, Short))
        Me._txt1_5.Location = New System.Drawing.Point(371, 612)
        Me._txt1_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_5.MaxLength = 10
        Me._txt1_5.Name = "_txt1_5"
        Me._txt1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_5.Size = New System.Drawing.Size(107, 22)
        Me._txt1_5.TabIndex = 36
        Me._txt1_5.Visible = False
        '
        '_txt2_5
        '
        Me._txt2_5.AcceptsReturn = True
        Me._txt2_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_5, CType(5, Short))
        Me._txt2_5.Location = New System.Drawing.Point(477, 612)
        Me._txt2_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_5.MaxLength = 0
        Me._txt2_5.Name = "_txt2_5"
        Me._txt2_5.ReadOnly = True
        Me._txt2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_5.Size = New System.Drawing.Size(21, 22)
        Me._txt2_5.TabIndex = 35
        Me._txt2_5.TabStop = False
        Me._txt2_5.Text = "1"
        Me._txt2_5.Visible = False
        '
        '_txt5_5
        '
        Me._txt5_5.AcceptsReturn = True
        Me._txt5_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_5, CType(5, Short))
        Me._txt5_5.Location = New System.Drawing.Point(851, 612)
        Me._txt5_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_5.MaxLength = 9
        Me._txt5_5.Name = "_txt5_5"
        Me._txt5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_5.Size = New System.Drawing.Size(85, 22)
        Me._txt5_5.TabIndex = 34
        Me._txt5_5.Visible = False
        '
        '_txt7_5
        '
        Me._txt7_5.AcceptsReturn = True
        Me._txt7_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_5.ForeColor = System.Drawing.Color.Red
        Me._txt7_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_5, CType(5, Short))
        Me._txt7_5.Location = New System.Drawing.Point(1011, 612)
        Me._txt7_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_5.MaxLength = 3
        Me._txt7_5.Name = "_txt7_5"
        Me._txt7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_5.Size = New System.Drawing.Size(53, 22)
        Me._txt7_5.TabIndex = 33
        Me._txt7_5.Visible = False
        '
        '_txt8_5
        '
        Me._txt8_5.AcceptsReturn = True
        Me._txt8_5.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_5.ForeColor = System.Drawing.Color.Red
        Me._txt8_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_5, CType(5, Short))
        Me._txt8_5.Location = New System.Drawing.Point(1075, 612)
        Me._txt8_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_5.MaxLength = 9
        Me._txt8_5.Name = "_txt8_5"
        Me._txt8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_5.Size = New System.Drawing.Size(85, 22)
        Me._txt8_5.TabIndex = 32
        Me._txt8_5.Visible = False
        '
        '_txt1_6
        '
        Me._txt1_6.AcceptsReturn = True
        Me._txt1_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_6, CType(6, Short))
        Me._txt1_6.Location = New System.Drawing.Point(371, 666)
        Me._txt1_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_6.MaxLength = 10
        Me._txt1_6.Name = "_txt1_6"
        Me._txt1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_6.Size = New System.Drawing.Size(107, 22)
        Me._txt1_6.TabIndex = 31
        Me._txt1_6.Visible = False
        '
        '_txt2_6
        '
        Me._txt2_6.AcceptsReturn = True
        Me._txt2_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_6, CType(6, Short))
        Me._txt2_6.Location = New System.Drawing.Point(477, 666)
        Me._txt2_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_6.MaxLength = 0
        Me._txt2_6.Name = "_txt2_6"
        Me._txt2_6.ReadOnly = True
        Me._txt2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_6.Size = New System.Drawing.Size(21, 22)
        Me._txt2_6.TabIndex = 30
        Me._txt2_6.TabStop = False
        Me._txt2_6.Text = "1"
        Me._txt2_6.Visible = False
        '
        '_txt5_6
        '
        Me._txt5_6.AcceptsReturn = True
        Me._txt5_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_6, CType(6, Short))
        Me._txt5_6.Location = New System.Drawing.Point(851, 666)
        Me._txt5_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_6.MaxLength = 9
        Me._txt5_6.Name = "_txt5_6"
        Me._txt5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_6.Size = New System.Drawing.Size(85, 22)
        Me._txt5_6.TabIndex = 29
        Me._txt5_6.Visible = False
        '
        '_txt7_6
        '
        Me._txt7_6.AcceptsReturn = True
        Me._txt7_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_6.ForeColor = System.Drawing.Color.Red
        Me._txt7_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_6, CType(6, Short))
        Me._txt7_6.Location = New System.Drawing.Point(1011, 666)
        Me._txt7_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_6.MaxLength = 3
        Me._txt7_6.Name = "_txt7_6"
        Me._txt7_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_6.Size = New System.Drawing.Size(53, 22)
        Me._txt7_6.TabIndex = 28
        Me._txt7_6.Visible = False
        '
        '_txt8_6
        '
        Me._txt8_6.AcceptsReturn = True
        Me._txt8_6.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_6.ForeColor = System.Drawing.Color.Red
        Me._txt8_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_6, CType(6, Short))
        Me._txt8_6.Location = New System.Drawing.Point(1075, 666)
        Me._txt8_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_6.MaxLength = 9
        Me._txt8_6.Name = "_txt8_6"
        Me._txt8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_6.Size = New System.Drawing.Size(85, 22)
        Me._txt8_6.TabIndex = 27
        Me._txt8_6.Visible = False
        '
        '_txt1_7
        '
        Me._txt1_7.AcceptsReturn = True
        Me._txt1_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_7, CType(7, Short))
        Me._txt1_7.Location = New System.Drawing.Point(371, 721)
        Me._txt1_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_7.MaxLength = 10
        Me._txt1_7.Name = "_txt1_7"
        Me._txt1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_7.Size = New System.Drawing.Size(107, 22)
        Me._txt1_7.TabIndex = 26
        Me._txt1_7.Visible = False
        '
        '_txt2_7
        '
        Me._txt2_7.AcceptsReturn = True
        Me._txt2_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_7, CType(7, Short))
        Me._txt2_7.Location = New System.Drawing.Point(477, 721)
        Me._txt2_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_7.MaxLength = 0
        Me._txt2_7.Name = "_txt2_7"
        Me._txt2_7.ReadOnly = True
        Me._txt2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_7.Size = New System.Drawing.Size(21, 22)
        Me._txt2_7.TabIndex = 25
        Me._txt2_7.TabStop = False
        Me._txt2_7.Text = "1"
        Me._txt2_7.Visible = False
        '
        '_txt5_7
        '
        Me._txt5_7.AcceptsReturn = True
        Me._txt5_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_7, CType(7, Short))
        Me._txt5_7.Location = New System.Drawing.Point(851, 721)
        Me._txt5_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_7.MaxLength = 9
        Me._txt5_7.Name = "_txt5_7"
        Me._txt5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_7.Size = New System.Drawing.Size(85, 22)
        Me._txt5_7.TabIndex = 24
        Me._txt5_7.Visible = False
        '
        '_txt7_7
        '
        Me._txt7_7.AcceptsReturn = True
        Me._txt7_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_7.ForeColor = System.Drawing.Color.Red
        Me._txt7_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_7, CType(7, Short))
        Me._txt7_7.Location = New System.Drawing.Point(1011, 721)
        Me._txt7_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_7.MaxLength = 3
        Me._txt7_7.Name = "_txt7_7"
        Me._txt7_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_7.Size = New System.Drawing.Size(53, 22)
        Me._txt7_7.TabIndex = 23
        Me._txt7_7.Visible = False
        '
        '_txt8_7
        '
        Me._txt8_7.AcceptsReturn = True
        Me._txt8_7.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_7.ForeColor = System.Drawing.Color.Red
        Me._txt8_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_7, CType(7, Short))
        Me._txt8_7.Location = New System.Drawing.Point(1075, 721)
        Me._txt8_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_7.MaxLength = 9
        Me._txt8_7.Name = "_txt8_7"
        Me._txt8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_7.Size = New System.Drawing.Size(85, 22)
        Me._txt8_7.TabIndex = 22
        Me._txt8_7.Visible = False
        '
        '_txt1_8
        '
        Me._txt1_8.AcceptsReturn = True
        Me._txt1_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_8, CType(8, Short))
        Me._txt1_8.Location = New System.Drawing.Point(371, 778)
        Me._txt1_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_8.MaxLength = 10
        Me._txt1_8.Name = "_txt1_8"
        Me._txt1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_8.Size = New System.Drawing.Size(107, 22)
        Me._txt1_8.TabIndex = 21
        Me._txt1_8.Visible = False
        '
        '_txt2_8
        '
        Me._txt2_8.AcceptsReturn = True
        Me._txt2_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_8, CType(8, Short))
        Me._txt2_8.Location = New System.Drawing.Point(477, 778)
        Me._txt2_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_8.MaxLength = 0
        Me._txt2_8.Name = "_txt2_8"
        Me._txt2_8.ReadOnly = True
        Me._txt2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_8.Size = New System.Drawing.Size(21, 22)
        Me._txt2_8.TabIndex = 20
        Me._txt2_8.TabStop = False
        Me._txt2_8.Text = "1"
        Me._txt2_8.Visible = False
        '
        '_txt5_8
        '
        Me._txt5_8.AcceptsReturn = True
        Me._txt5_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_8, CType(8, Short))
        Me._txt5_8.Location = New System.Drawing.Point(851, 778)
        Me._txt5_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_8.MaxLength = 9
        Me._txt5_8.Name = "_txt5_8"
        Me._txt5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_8.Size = New System.Drawing.Size(85, 22)
        Me._txt5_8.TabIndex = 19
        Me._txt5_8.Visible = False
        '
        '_txt7_8
        '
        Me._txt7_8.AcceptsReturn = True
        Me._txt7_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_8.ForeColor = System.Drawing.Color.Red
        Me._txt7_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_8, CType(8, Short))
        Me._txt7_8.Location = New System.Drawing.Point(1011, 778)
        Me._txt7_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_8.MaxLength = 3
        Me._txt7_8.Name = "_txt7_8"
        Me._txt7_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_8.Size = New System.Drawing.Size(53, 22)
        Me._txt7_8.TabIndex = 18
        Me._txt7_8.Visible = False
        '
        '_txt8_8
        '
        Me._txt8_8.AcceptsReturn = True
        Me._txt8_8.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_8.ForeColor = System.Drawing.Color.Red
        Me._txt8_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_8, CType(8, Short))
        Me._txt8_8.Location = New System.Drawing.Point(1075, 778)
        Me._txt8_8.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_8.MaxLength = 9
        Me._txt8_8.Name = "_txt8_8"
        Me._txt8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_8.Size = New System.Drawing.Size(85, 22)
        Me._txt8_8.TabIndex = 17
        Me._txt8_8.Visible = False
        '
        '_txt1_9
        '
        Me._txt1_9.AcceptsReturn = True
        Me._txt1_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_9, CType(9, Short))
        Me._txt1_9.Location = New System.Drawing.Point(371, 834)
        Me._txt1_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_9.MaxLength = 10
        Me._txt1_9.Name = "_txt1_9"
        Me._txt1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_9.Size = New System.Drawing.Size(107, 22)
        Me._txt1_9.TabIndex = 16
        Me._txt1_9.Visible = False
        '
        '_txt2_9
        '
        Me._txt2_9.AcceptsReturn = True
        Me._txt2_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_9, CType(9, Short))
        Me._txt2_9.Location = New System.Drawing.Point(477, 834)
        Me._txt2_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_9.MaxLength = 0
        Me._txt2_9.Name = "_txt2_9"
        Me._txt2_9.ReadOnly = True
        Me._txt2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_9.Size = New System.Drawing.Size(21, 22)
        Me._txt2_9.TabIndex = 15
        Me._txt2_9.TabStop = False
        Me._txt2_9.Text = "1"
        Me._txt2_9.Visible = False
        '
        '_txt5_9
        '
        Me._txt5_9.AcceptsReturn = True
        Me._txt5_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt5_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt5_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt5_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt5.SetIndex(Me._txt5_9, CType(9, Short))
        Me._txt5_9.Location = New System.Drawing.Point(851, 834)
        Me._txt5_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_9.MaxLength = 9
        Me._txt5_9.Name = "_txt5_9"
        Me._txt5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_9.Size = New System.Drawing.Size(85, 22)
        Me._txt5_9.TabIndex = 14
        Me._txt5_9.Visible = False
        '
        '_txt7_9
        '
        Me._txt7_9.AcceptsReturn = True
        Me._txt7_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_9.ForeColor = System.Drawing.Color.Red
        Me._txt7_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_9, CType(9, Short))
        Me._txt7_9.Location = New System.Drawing.Point(1011, 834)
        Me._txt7_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_9.MaxLength = 3
        Me._txt7_9.Name = "_txt7_9"
        Me._txt7_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_9.Size = New System.Drawing.Size(53, 22)
        Me._txt7_9.TabIndex = 13
        Me._txt7_9.Visible = False
        '
        '_txt8_9
        '
        Me._txt8_9.AcceptsReturn = True
        Me._txt8_9.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_9.ForeColor = System.Drawing.Color.Red
        Me._txt8_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_9, CType(9, Short))
        Me._txt8_9.Location = New System.Drawing.Point(1075, 834)
        Me._txt8_9.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_9.MaxLength = 9
        Me._txt8_9.Name = "_txt8_9"
        Me._txt8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_9.Size = New System.Drawing.Size(85, 22)
        Me._txt8_9.TabIndex = 12
        Me._txt8_9.Visible = False
        '
        '_txt1_10
        '
        Me._txt1_10.AcceptsReturn = True
        Me._txt1_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_10, CType(10, Short))
        Me._txt1_10.Location = New System.Drawing.Point(371, 882)
        Me._txt1_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_10.MaxLength = 10
        Me._txt1_10.Name = "_txt1_10"
        Me._txt1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_10.Size = New System.Drawing.Size(107, 22)
        Me._txt1_10.TabIndex = 11
        Me._txt1_10.Visible = False
        '
        '_txt2_10
        '
        Me._txt2_10.AcceptsReturn = True
        Me._txt2_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_10, CType(10, Short))
        Me._txt2_10.Location = New System.Drawing.Point(477, 882)
        Me._txt2_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_10.MaxLength = 0
        Me._txt2_10.Name = "_txt2_10"
        Me._txt2_10.ReadOnly = True
        Me._txt2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_10.Size = New System.Drawing.Size(21, 22)
        Me._txt2_10.TabIndex = 10
        Me._txt2_10.TabStop = False
        Me._txt2_10.Text = "1"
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
        Me._txt5_10.Location = New System.Drawing.Point(851, 882)
        Me._txt5_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_10.MaxLength = 9
        Me._txt5_10.Name = "_txt5_10"
        Me._txt5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_10.Size = New System.Drawing.Size(85, 22)
        Me._txt5_10.TabIndex = 9
        Me._txt5_10.Visible = False
        '
        '_txt7_10
        '
        Me._txt7_10.AcceptsReturn = True
        Me._txt7_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_10.ForeColor = System.Drawing.Color.Red
        Me._txt7_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_10, CType(10, Short))
        Me._txt7_10.Location = New System.Drawing.Point(1011, 882)
        Me._txt7_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_10.MaxLength = 3
        Me._txt7_10.Name = "_txt7_10"
        Me._txt7_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_10.Size = New System.Drawing.Size(53, 22)
        Me._txt7_10.TabIndex = 8
        Me._txt7_10.Visible = False
        '
        '_txt8_10
        '
        Me._txt8_10.AcceptsReturn = True
        Me._txt8_10.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_10.ForeColor = System.Drawing.Color.Red
        Me._txt8_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_10, CType(10, Short))
        Me._txt8_10.Location = New System.Drawing.Point(1075, 882)
        Me._txt8_10.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_10.MaxLength = 9
        Me._txt8_10.Name = "_txt8_10"
        Me._txt8_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_10.Size = New System.Drawing.Size(85, 22)
        Me._txt8_10.TabIndex = 7
        Me._txt8_10.Visible = False
        '
        '_txt1_11
        '
        Me._txt1_11.AcceptsReturn = True
        Me._txt1_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt1_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt1_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txt1_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt1.SetIndex(Me._txt1_11, CType(11, Short))
        Me._txt1_11.Location = New System.Drawing.Point(371, 932)
        Me._txt1_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt1_11.MaxLength = 10
        Me._txt1_11.Name = "_txt1_11"
        Me._txt1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt1_11.Size = New System.Drawing.Size(107, 22)
        Me._txt1_11.TabIndex = 6
        Me._txt1_11.Visible = False
        '
        '_txt2_11
        '
        Me._txt2_11.AcceptsReturn = True
        Me._txt2_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt2_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt2_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt2.SetIndex(Me._txt2_11, CType(11, Short))
        Me._txt2_11.Location = New System.Drawing.Point(477, 932)
        Me._txt2_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt2_11.MaxLength = 0
        Me._txt2_11.Name = "_txt2_11"
        Me._txt2_11.ReadOnly = True
        Me._txt2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt2_11.Size = New System.Drawing.Size(21, 22)
        Me._txt2_11.TabIndex = 5
        Me._txt2_11.TabStop = False
        Me._txt2_11.Text = "1"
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
        Me._txt5_11.Location = New System.Drawing.Point(851, 932)
        Me._txt5_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt5_11.MaxLength = 9
        Me._txt5_11.Name = "_txt5_11"
        Me._txt5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt5_11.Size = New System.Drawing.Size(85, 22)
        Me._txt5_11.TabIndex = 4
        Me._txt5_11.Visible = False
        '
        '_txt7_11
        '
        Me._txt7_11.AcceptsReturn = True
        Me._txt7_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt7_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt7_11.ForeColor = System.Drawing.Color.Red
        Me._txt7_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt7.SetIndex(Me._txt7_11, CType(11, Short))
        Me._txt7_11.Location = New System.Drawing.Point(1011, 932)
        Me._txt7_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt7_11.MaxLength = 3
        Me._txt7_11.Name = "_txt7_11"
        Me._txt7_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt7_11.Size = New System.Drawing.Size(53, 22)
        Me._txt7_11.TabIndex = 3
        Me._txt7_11.Visible = False
        '
        '_txt8_11
        '
        Me._txt8_11.AcceptsReturn = True
        Me._txt8_11.BackColor = System.Drawing.SystemColors.Window
        Me._txt8_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txt8_11.ForeColor = System.Drawing.Color.Red
        Me._txt8_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt8.SetIndex(Me._txt8_11, CType(11, Short))
        Me._txt8_11.Location = New System.Drawing.Point(1075, 932)
        Me._txt8_11.Margin = New System.Windows.Forms.Padding(4)
        Me._txt8_11.MaxLength = 9
        Me._txt8_11.Name = "_txt8_11"
        Me._txt8_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txt8_11.Size = New System.Drawing.Size(85, 22)
        Me._txt8_11.TabIndex = 2
        Me._txt8_11.Visible = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(1075, 202)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(229, 31)
        Me.Command1.TabIndex = 1
        Me.Command1.Text = "屋根データ入力終了"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(444, 261)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(32, 22)
        Me.Text1.TabIndex = 0
        '
        'lblSpacename
        '
        Me.lblSpacename.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpacename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpacename.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpacename.ForeColor = System.Drawing.Color.Red
        Me.lblSpacename.Location = New System.Drawing.Point(40, 200)
        Me.lblSpacename.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSpacename.Name = "lblSpacename"
        Me.lblSpacename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpacename.Size = New System.Drawing.Size(460, 35)
        Me.lblSpacename.TabIndex = 122
        Me.lblSpacename.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(364, 299)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(108, 21)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "　屋根名称"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(495, 299)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(196, 27)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "壁体番号：壁体名称"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(847, 301)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(90, 26)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "面積（㎡）"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(932, 301)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(77, 25)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "　方位"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(995, 301)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(76, 21)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "　傾斜角"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(1072, 302)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(101, 26)
        Me.Label9.TabIndex = 76
        Me.Label9.Text = "日射吸収率"
        '
        '_lblNumber_0
        '
        Me._lblNumber_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_0, CType(0, Short))
        Me._lblNumber_0.Location = New System.Drawing.Point(339, 330)
        Me._lblNumber_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_0.Name = "_lblNumber_0"
        Me._lblNumber_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_0.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_0.TabIndex = 75
        Me._lblNumber_0.Text = "①"
        '
        '_lblNumber_1
        '
        Me._lblNumber_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_1, CType(1, Short))
        Me._lblNumber_1.Location = New System.Drawing.Point(339, 389)
        Me._lblNumber_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_1.Name = "_lblNumber_1"
        Me._lblNumber_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_1.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_1.TabIndex = 74
        Me._lblNumber_1.Text = "②"
        Me._lblNumber_1.Visible = False
        '
        '_lblNumber_2
        '
        Me._lblNumber_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_2, CType(2, Short))
        Me._lblNumber_2.Location = New System.Drawing.Point(339, 446)
        Me._lblNumber_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_2.Name = "_lblNumber_2"
        Me._lblNumber_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_2.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_2.TabIndex = 73
        Me._lblNumber_2.Text = "③"
        Me._lblNumber_2.Visible = False
        '
        '_lblNumber_3
        '
        Me._lblNumber_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_3, CType(3, Short))
        Me._lblNumber_3.Location = New System.Drawing.Point(339, 502)
        Me._lblNumber_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_3.Name = "_lblNumber_3"
        Me._lblNumber_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_3.Size = New System.Drawing.Size(40, 24)
        Me._lblNumber_3.TabIndex = 72
        Me._lblNumber_3.Text = "④"
        Me._lblNumber_3.Visible = False
        '
        '_lblNumber_4
        '
        Me._lblNumber_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_4, CType(4, Short))
        Me._lblNumber_4.Location = New System.Drawing.Point(339, 556)
        Me._lblNumber_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_4.Name = "_lblNumber_4"
        Me._lblNumber_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_4.Size = New System.Drawing.Size(40, 24)
        Me._lblNumber_4.TabIndex = 71
        Me._lblNumber_4.Text = "⑤"
        Me._lblNumber_4.Visible = False
        '
        '_lblNumber_5
        '
        Me._lblNumber_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_5, CType(5, Short))
        Me._lblNumber_5.Location = New System.Drawing.Point(339, 612)
        Me._lblNumber_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_5.Name = "_lblNumber_5"
        Me._lblNumber_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_5.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_5.TabIndex = 70
        Me._lblNumber_5.Text = "⑥"
        Me._lblNumber_5.Visible = False
        '
        '_lblNumber_6
        '
        Me._lblNumber_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_6, CType(6, Short))
        Me._lblNumber_6.Location = New System.Drawing.Point(339, 666)
        Me._lblNumber_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_6.Name = "_lblNumber_6"
        Me._lblNumber_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_6.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_6.TabIndex = 69
        Me._lblNumber_6.Text = "⑦"
        Me._lblNumber_6.Visible = False
        '
        '_lblNumber_7
        '
        Me._lblNumber_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_7, CType(7, Short))
        Me._lblNumber_7.Location = New System.Drawing.Point(339, 721)
        Me._lblNumber_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_7.Name = "_lblNumber_7"
        Me._lblNumber_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_7.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_7.TabIndex = 68
        Me._lblNumber_7.Text = "⑧"
        Me._lblNumber_7.Visible = False
        '
        '_lblNumber_8
        '
        Me._lblNumber_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_8, CType(8, Short))
        Me._lblNumber_8.Location = New System.Drawing.Point(339, 778)
        Me._lblNumber_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_8.Name = "_lblNumber_8"
        Me._lblNumber_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_8.Size = New System.Drawing.Size(24, 25)
        Me._lblNumber_8.TabIndex = 67
        Me._lblNumber_8.Text = "⑨"
        Me._lblNumber_8.Visible = False
        '
        '_lblNumber_9
        '
        Me._lblNumber_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_9, CType(9, Short))
        Me._lblNumber_9.Location = New System.Drawing.Point(339, 834)
        Me._lblNumber_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_9.Name = "_lblNumber_9"
        Me._lblNumber_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_9.Size = New System.Drawing.Size(40, 24)
        Me._lblNumber_9.TabIndex = 66
        Me._lblNumber_9.Text = "⑩"
        Me._lblNumber_9.Visible = False
        '
        '_lblNumber_10
        '
        Me._lblNumber_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_10, CType(10, Short))
        Me._lblNumber_10.Location = New System.Drawing.Point(339, 882)
        Me._lblNumber_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_10.Name = "_lblNumber_10"
        Me._lblNumber_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_10.Size = New System.Drawing.Size(24, 24)
        Me._lblNumber_10.TabIndex = 65
        Me._lblNumber_10.Text = "⑪"
        Me._lblNumber_10.Visible = False
        '
        '_lblNumber_11
        '
        Me._lblNumber_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblNumber_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblNumber_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._lblNumber_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNumber.SetIndex(Me._lblNumber_11, CType(11, Short))
        Me._lblNumber_11.Location = New System.Drawing.Point(339, 932)
        Me._lblNumber_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblNumber_11.Name = "_lblNumber_11"
        Me._lblNumber_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNumber_11.Size = New System.Drawing.Size(40, 25)
        Me._lblNumber_11.TabIndex = 64
        Me._lblNumber_11.Text = "⑫"
        Me._lblNumber_11.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(669, 299)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(151, 21)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "　　　　影形状"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(317, 261)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(121, 24)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "屋根データ数"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(633, 201)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 34)
        Me.Button1.TabIndex = 123
        Me.Button1.Text = "屋根データ入力無し"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(1181, 329)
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
        Me.Button3.Location = New System.Drawing.Point(1181, 386)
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
        Me.Button4.Location = New System.Drawing.Point(1181, 444)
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
        Me.Button5.Location = New System.Drawing.Point(1181, 500)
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
        Me.Button6.Location = New System.Drawing.Point(1181, 554)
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
        Me.Button7.Location = New System.Drawing.Point(1181, 610)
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
        Me.Button8.Location = New System.Drawing.Point(1181, 665)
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
        Me.Button9.Location = New System.Drawing.Point(1181, 719)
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
        Me.Button10.Location = New System.Drawing.Point(1181, 775)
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
        Me.Button11.Location = New System.Drawing.Point(1181, 831)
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
        Me.Button12.Location = New System.Drawing.Point(1181, 882)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(105, 26)
        Me.Button12.TabIndex = 140
        Me.Button12.Text = "1行追加"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(627, 239)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(406, 34)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "＊①番目から順番に入力してください"
        '
        'frmYane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMargin = New System.Drawing.Size(0, 100)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1423, 926)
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
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._txt6_11)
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
        Me.Controls.Add(Me._cboKage_11)
        Me.Controls.Add(Me._cboKage_10)
        Me.Controls.Add(Me._cboKage_9)
        Me.Controls.Add(Me._cboKage_8)
        Me.Controls.Add(Me._cboKage_7)
        Me.Controls.Add(Me._cboKage_6)
        Me.Controls.Add(Me._cboKage_5)
        Me.Controls.Add(Me._cboKage_4)
        Me.Controls.Add(Me._cboKage_3)
        Me.Controls.Add(Me._cboKage_2)
        Me.Controls.Add(Me._cboKage_1)
        Me.Controls.Add(Me._cboHekitai_11)
        Me.Controls.Add(Me._cboHekitai_10)
        Me.Controls.Add(Me._cboHekitai_9)
        Me.Controls.Add(Me._cboHekitai_8)
        Me.Controls.Add(Me._cboHekitai_7)
        Me.Controls.Add(Me._cboHekitai_6)
        Me.Controls.Add(Me._cboHekitai_5)
        Me.Controls.Add(Me._cboHekitai_4)
        Me.Controls.Add(Me._cboHekitai_3)
        Me.Controls.Add(Me._cboHekitai_2)
        Me.Controls.Add(Me._cboHekitai_1)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me._cboKage_0)
        Me.Controls.Add(Me._cboHekitai_0)
        Me.Controls.Add(Me._txt1_0)
        Me.Controls.Add(Me._txt2_0)
        Me.Controls.Add(Me._txt5_0)
        Me.Controls.Add(Me._txt7_0)
        Me.Controls.Add(Me._txt8_0)
        Me.Controls.Add(Me._txt1_1)
        Me.Controls.Add(Me._txt2_1)
        Me.Controls.Add(Me._txt5_1)
        Me.Controls.Add(Me._txt7_1)
        Me.Controls.Add(Me._txt8_1)
        Me.Controls.Add(Me._txt1_2)
        Me.Controls.Add(Me._txt2_2)
        Me.Controls.Add(Me._txt5_2)
        Me.Controls.Add(Me._txt7_2)
        Me.Controls.Add(Me._txt8_2)
        Me.Controls.Add(Me._txt1_3)
        Me.Controls.Add(Me._txt2_3)
        Me.Controls.Add(Me._txt5_3)
        Me.Controls.Add(Me._txt7_3)
        Me.Controls.Add(Me._txt8_3)
        Me.Controls.Add(Me._txt1_4)
        Me.Controls.Add(Me._txt2_4)
        Me.Controls.Add(Me._txt5_4)
        Me.Controls.Add(Me._txt7_4)
        Me.Controls.Add(Me._txt8_4)
        Me.Controls.Add(Me._txt1_5)
        Me.Controls.Add(Me._txt2_5)
        Me.Controls.Add(Me._txt5_5)
        Me.Controls.Add(Me._txt7_5)
        Me.Controls.Add(Me._txt8_5)
        Me.Controls.Add(Me._txt1_6)
        Me.Controls.Add(Me._txt2_6)
        Me.Controls.Add(Me._txt5_6)
        Me.Controls.Add(Me._txt7_6)
        Me.Controls.Add(Me._txt8_6)
        Me.Controls.Add(Me._txt1_7)
        Me.Controls.Add(Me._txt2_7)
        Me.Controls.Add(Me._txt5_7)
        Me.Controls.Add(Me._txt7_7)
        Me.Controls.Add(Me._txt8_7)
        Me.Controls.Add(Me._txt1_8)
        Me.Controls.Add(Me._txt2_8)
        Me.Controls.Add(Me._txt5_8)
        Me.Controls.Add(Me._txt7_8)
        Me.Controls.Add(Me._txt8_8)
        Me.Controls.Add(Me._txt1_9)
        Me.Controls.Add(Me._txt2_9)
        Me.Controls.Add(Me._txt5_9)
        Me.Controls.Add(Me._txt7_9)
        Me.Controls.Add(Me._txt8_9)
        Me.Controls.Add(Me._txt1_10)
        Me.Controls.Add(Me._txt2_10)
        Me.Controls.Add(Me._txt5_10)
        Me.Controls.Add(Me._txt7_10)
        Me.Controls.Add(Me._txt8_10)
        Me.Controls.Add(Me._txt1_11)
        Me.Controls.Add(Me._txt2_11)
        Me.Controls.Add(Me._txt5_11)
        Me.Controls.Add(Me._txt7_11)
        Me.Controls.Add(Me._txt8_11)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.lblSpacename)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me._lblNumber_0)
        Me.Controls.Add(Me._lblNumber_1)
        Me.Controls.Add(Me._lblNumber_2)
        Me.Controls.Add(Me._lblNumber_3)
        Me.Controls.Add(Me._lblNumber_4)
        Me.Controls.Add(Me._lblNumber_5)
        Me.Controls.Add(Me._lblNumber_6)
        Me.Controls.Add(Me._lblNumber_7)
        Me.Controls.Add(Me._lblNumber_8)
        Me.Controls.Add(Me._lblNumber_9)
        Me.Controls.Add(Me._lblNumber_10)
        Me.Controls.Add(Me._lblNumber_11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label20)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(2, 67)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmYane"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "屋根データ"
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
