Partial Class frmKakuData
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKakuData))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.PBoxSukima3Sumi = New System.Windows.Forms.PictureBox
        Me.PBoxSukima3 = New System.Windows.Forms.PictureBox
        Me._lblOK_14 = New System.Windows.Forms.Label
        Me.PBoxGaikiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxKikiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxJintaiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxShomeiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxSukima2Sumi = New System.Windows.Forms.PictureBox
        Me.PBoxSukima1Sumi = New System.Windows.Forms.PictureBox
        Me.PBoxUsuimajikiriSumi = New System.Windows.Forms.PictureBox
        Me.PBoxMajikiriSumi = New System.Windows.Forms.PictureBox
        Me.PBoxDomaSumi = New System.Windows.Forms.PictureBox
        Me.PBoxYukaSumi = New System.Windows.Forms.PictureBox
        Me.PBoxTenjyoSumi = New System.Windows.Forms.PictureBox
        Me.PBoxKaikobuSumi = New System.Windows.Forms.PictureBox
        Me.PBoxUsuigaihekiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxGaihekiSumi = New System.Windows.Forms.PictureBox
        Me.PBoxYaneSumi = New System.Windows.Forms.PictureBox
        Me.PBoxGaiki = New System.Windows.Forms.PictureBox
        Me.PBoxKiki = New System.Windows.Forms.PictureBox
        Me.PBoxJintai = New System.Windows.Forms.PictureBox
        Me.PBoxShomei = New System.Windows.Forms.PictureBox
        Me.PBoxSukima2 = New System.Windows.Forms.PictureBox
        Me.PBoxSukima1 = New System.Windows.Forms.PictureBox
        Me.PBoxUsuimajikiri = New System.Windows.Forms.PictureBox
        Me.PBoxMajikiri = New System.Windows.Forms.PictureBox
        Me.PBoxDoma = New System.Windows.Forms.PictureBox
        Me.PBoxYuka = New System.Windows.Forms.PictureBox
        Me.PBoxTenjyo = New System.Windows.Forms.PictureBox
        Me.PBoxKaikobu = New System.Windows.Forms.PictureBox
        Me.PBoxUsuigaiheki = New System.Windows.Forms.PictureBox
        Me.PBoxGaiheki = New System.Windows.Forms.PictureBox
        Me.PBoxYane = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Command15 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me.cmdGaiki = New System.Windows.Forms.Button
        Me.cmdKigu = New System.Windows.Forms.Button
        Me.cmdJintai = New System.Windows.Forms.Button
        Me.cmdSyomei = New System.Windows.Forms.Button
        Me.cmdKagu = New System.Windows.Forms.Button
        Me.cmdSukima2 = New System.Windows.Forms.Button
        Me.cmdSukima1 = New System.Windows.Forms.Button
        Me.cmdUsuiMajikiri = New System.Windows.Forms.Button
        Me.cmdMajikiri2 = New System.Windows.Forms.Button
        Me.cmdDomayuka = New System.Windows.Forms.Button
        Me.cmdYuka2 = New System.Windows.Forms.Button
        Me.cmdTenjyo2 = New System.Windows.Forms.Button
        Me.cmdGarasu = New System.Windows.Forms.Button
        Me.cmdUsui = New System.Windows.Forms.Button
        Me.cmdGaiheki = New System.Windows.Forms.Button
        Me.cmdYane = New System.Windows.Forms.Button
        Me._lblOK_32 = New System.Windows.Forms.Label
        Me._lblOK_4 = New System.Windows.Forms.Label
        Me._lblOK_0 = New System.Windows.Forms.Label
        Me._lblOK_1 = New System.Windows.Forms.Label
        Me._lblOK_2 = New System.Windows.Forms.Label
        Me._lblOK_3 = New System.Windows.Forms.Label
        Me._lblOK_5 = New System.Windows.Forms.Label
        Me._lblOK_7 = New System.Windows.Forms.Label
        Me._lblOK_8 = New System.Windows.Forms.Label
        Me._lblOK_10 = New System.Windows.Forms.Label
        Me._lblOK_11 = New System.Windows.Forms.Label
        Me._lblOK_12 = New System.Windows.Forms.Label
        Me._lblOK_13 = New System.Windows.Forms.Label
        Me._lblOK_15 = New System.Windows.Forms.Label
        Me._lblOK_16 = New System.Windows.Forms.Label
        Me._lblOK_18 = New System.Windows.Forms.Label
        Me._lblOK_19 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Command14 = New System.Windows.Forms.Button
        Me.Command13 = New System.Windows.Forms.Button
        Me.Command12 = New System.Windows.Forms.Button
        Me.Command11 = New System.Windows.Forms.Button
        Me.Command10 = New System.Windows.Forms.Button
        Me.Command9 = New System.Windows.Forms.Button
        Me.Command8 = New System.Windows.Forms.Button
        Me.Command7 = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Command5 = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me._lblOK_31 = New System.Windows.Forms.Label
        Me._lblOK_30 = New System.Windows.Forms.Label
        Me._lblOK_29 = New System.Windows.Forms.Label
        Me._lblOK_28 = New System.Windows.Forms.Label
        Me._lblOK_27 = New System.Windows.Forms.Label
        Me._lblOK_26 = New System.Windows.Forms.Label
        Me._lblOK_25 = New System.Windows.Forms.Label
        Me._lblOK_24 = New System.Windows.Forms.Label
        Me._lblOK_23 = New System.Windows.Forms.Label
        Me._lblOK_22 = New System.Windows.Forms.Label
        Me._lblOK_21 = New System.Windows.Forms.Label
        Me._lblOK_20 = New System.Windows.Forms.Label
        Me.lblSpacename = New System.Windows.Forms.Label
        Me.lblOK = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        CType(Me.PBoxSukima3Sumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSukima3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxGaikiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxKikiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxJintaiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxShomeiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSukima2Sumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSukima1Sumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxUsuimajikiriSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMajikiriSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxDomaSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxYukaSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxTenjyoSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxKaikobuSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxUsuigaihekiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxGaihekiSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxYaneSumi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxGaiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxKiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxJintai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxShomei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSukima2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxSukima1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxUsuimajikiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxMajikiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxDoma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxYuka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxTenjyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxKaikobu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxUsuigaiheki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxGaiheki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBoxYane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        CType(Me.lblOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(1211, 699)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(98, 39)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "OK"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.PBoxSukima3Sumi)
        Me.Frame1.Controls.Add(Me.PBoxSukima3)
        Me.Frame1.Controls.Add(Me._lblOK_14)
        Me.Frame1.Controls.Add(Me.PBoxGaikiSumi)
        Me.Frame1.Controls.Add(Me.PBoxKikiSumi)
        Me.Frame1.Controls.Add(Me.PBoxJintaiSumi)
        Me.Frame1.Controls.Add(Me.PBoxShomeiSumi)
        Me.Frame1.Controls.Add(Me.PBoxSukima2Sumi)
        Me.Frame1.Controls.Add(Me.PBoxSukima1Sumi)
        Me.Frame1.Controls.Add(Me.PBoxUsuimajikiriSumi)
        Me.Frame1.Controls.Add(Me.PBoxMajikiriSumi)
        Me.Frame1.Controls.Add(Me.PBoxDomaSumi)
        Me.Frame1.Controls.Add(Me.PBoxYukaSumi)
        Me.Frame1.Controls.Add(Me.PBoxTenjyoSumi)
        Me.Frame1.Controls.Add(Me.PBoxKaikobuSumi)
        Me.Frame1.Controls.Add(Me.PBoxUsuigaihekiSumi)
        Me.Frame1.Controls.Add(Me.PBoxGaihekiSumi)
        Me.Frame1.Controls.Add(Me.PBoxYaneSumi)
        Me.Frame1.Controls.Add(Me.PBoxGaiki)
        Me.Frame1.Controls.Add(Me.PBoxKiki)
        Me.Frame1.Controls.Add(Me.PBoxJintai)
        Me.Frame1.Controls.Add(Me.PBoxShomei)
        Me.Frame1.Controls.Add(Me.PBoxSukima2)
        Me.Frame1.Controls.Add(Me.PBoxSukima1)
        Me.Frame1.Controls.Add(Me.PBoxUsuimajikiri)
        Me.Frame1.Controls.Add(Me.PBoxMajikiri)
        Me.Frame1.Controls.Add(Me.PBoxDoma)
        Me.Frame1.Controls.Add(Me.PBoxYuka)
        Me.Frame1.Controls.Add(Me.PBoxTenjyo)
        Me.Frame1.Controls.Add(Me.PBoxKaikobu)
        Me.Frame1.Controls.Add(Me.PBoxUsuigaiheki)
        Me.Frame1.Controls.Add(Me.PBoxGaiheki)
        Me.Frame1.Controls.Add(Me.PBoxYane)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Command15)
        Me.Frame1.Controls.Add(Me.Command3)
        Me.Frame1.Controls.Add(Me.cmdGaiki)
        Me.Frame1.Controls.Add(Me.cmdKigu)
        Me.Frame1.Controls.Add(Me.cmdJintai)
        Me.Frame1.Controls.Add(Me.cmdSyomei)
        Me.Frame1.Controls.Add(Me.cmdKagu)
        Me.Frame1.Controls.Add(Me.cmdSukima2)
        Me.Frame1.Controls.Add(Me.cmdSukima1)
        Me.Frame1.Controls.Add(Me.cmdUsuiMajikiri)
        Me.Frame1.Controls.Add(Me.cmdMajikiri2)
        Me.Frame1.Controls.Add(Me.cmdDomayuka)
        Me.Frame1.Controls.Add(Me.cmdYuka2)
        Me.Frame1.Controls.Add(Me.cmdTenjyo2)
        Me.Frame1.Controls.Add(Me.cmdGarasu)
        Me.Frame1.Controls.Add(Me.cmdUsui)
        Me.Frame1.Controls.Add(Me.cmdGaiheki)
        Me.Frame1.Controls.Add(Me.cmdYane)
        Me.Frame1.Controls.Add(Me._lblOK_32)
        Me.Frame1.Controls.Add(Me._lblOK_4)
        Me.Frame1.Controls.Add(Me._lblOK_0)
        Me.Frame1.Controls.Add(Me._lblOK_1)
        Me.Frame1.Controls.Add(Me._lblOK_2)
        Me.Frame1.Controls.Add(Me._lblOK_3)
        Me.Frame1.Controls.Add(Me._lblOK_5)
        Me.Frame1.Controls.Add(Me._lblOK_7)
        Me.Frame1.Controls.Add(Me._lblOK_8)
        Me.Frame1.Controls.Add(Me._lblOK_10)
        Me.Frame1.Controls.Add(Me._lblOK_11)
        Me.Frame1.Controls.Add(Me._lblOK_12)
        Me.Frame1.Controls.Add(Me._lblOK_13)
        Me.Frame1.Controls.Add(Me._lblOK_15)
        Me.Frame1.Controls.Add(Me._lblOK_16)
        Me.Frame1.Controls.Add(Me._lblOK_18)
        Me.Frame1.Controls.Add(Me._lblOK_19)
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(164, 230)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(664, 461)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "スペースに該当するデータをインプットしてください"
        '
        'PBoxSukima3Sumi
        '
        Me.PBoxSukima3Sumi.Image = CType(resources.GetObject("PBoxSukima3Sumi.Image"), System.Drawing.Image)
        Me.PBoxSukima3Sumi.Location = New System.Drawing.Point(597, 182)
        Me.PBoxSukima3Sumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima3Sumi.Name = "PBoxSukima3Sumi"
        Me.PBoxSukima3Sumi.Size = New System.Drawing.Size(41, 36)
        Me.PBoxSukima3Sumi.TabIndex = 99
        Me.PBoxSukima3Sumi.TabStop = False
        '
        'PBoxSukima3
        '
        Me.PBoxSukima3.Image = CType(resources.GetObject("PBoxSukima3.Image"), System.Drawing.Image)
        Me.PBoxSukima3.Location = New System.Drawing.Point(317, 180)
        Me.PBoxSukima3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima3.Name = "PBoxSukima3"
        Me.PBoxSukima3.Size = New System.Drawing.Size(40, 34)
        Me.PBoxSukima3.TabIndex = 98
        Me.PBoxSukima3.TabStop = False
        Me.PBoxSukima3.Visible = False
        '
        '_lblOK_14
        '
        Me._lblOK_14.BackColor = System.Drawing.Color.White
        Me._lblOK_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblOK_14.Location = New System.Drawing.Point(567, 198)
        Me._lblOK_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_14.Name = "_lblOK_14"
        Me._lblOK_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_14.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_14.TabIndex = 97
        Me._lblOK_14.Text = "☆"
        Me._lblOK_14.Visible = False
        '
        'PBoxGaikiSumi
        '
        Me.PBoxGaikiSumi.Image = CType(resources.GetObject("PBoxGaikiSumi.Image"), System.Drawing.Image)
        Me.PBoxGaikiSumi.Location = New System.Drawing.Point(597, 394)
        Me.PBoxGaikiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxGaikiSumi.Name = "PBoxGaikiSumi"
        Me.PBoxGaikiSumi.Size = New System.Drawing.Size(39, 36)
        Me.PBoxGaikiSumi.TabIndex = 96
        Me.PBoxGaikiSumi.TabStop = False
        '
        'PBoxKikiSumi
        '
        Me.PBoxKikiSumi.Image = CType(resources.GetObject("PBoxKikiSumi.Image"), System.Drawing.Image)
        Me.PBoxKikiSumi.Location = New System.Drawing.Point(596, 345)
        Me.PBoxKikiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxKikiSumi.Name = "PBoxKikiSumi"
        Me.PBoxKikiSumi.Size = New System.Drawing.Size(40, 35)
        Me.PBoxKikiSumi.TabIndex = 95
        Me.PBoxKikiSumi.TabStop = False
        '
        'PBoxJintaiSumi
        '
        Me.PBoxJintaiSumi.Image = CType(resources.GetObject("PBoxJintaiSumi.Image"), System.Drawing.Image)
        Me.PBoxJintaiSumi.Location = New System.Drawing.Point(597, 286)
        Me.PBoxJintaiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxJintaiSumi.Name = "PBoxJintaiSumi"
        Me.PBoxJintaiSumi.Size = New System.Drawing.Size(41, 35)
        Me.PBoxJintaiSumi.TabIndex = 94
        Me.PBoxJintaiSumi.TabStop = False
        '
        'PBoxShomeiSumi
        '
        Me.PBoxShomeiSumi.Image = CType(resources.GetObject("PBoxShomeiSumi.Image"), System.Drawing.Image)
        Me.PBoxShomeiSumi.Location = New System.Drawing.Point(596, 234)
        Me.PBoxShomeiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxShomeiSumi.Name = "PBoxShomeiSumi"
        Me.PBoxShomeiSumi.Size = New System.Drawing.Size(37, 39)
        Me.PBoxShomeiSumi.TabIndex = 93
        Me.PBoxShomeiSumi.TabStop = False
        '
        'PBoxSukima2Sumi
        '
        Me.PBoxSukima2Sumi.Image = CType(resources.GetObject("PBoxSukima2Sumi.Image"), System.Drawing.Image)
        Me.PBoxSukima2Sumi.Location = New System.Drawing.Point(597, 111)
        Me.PBoxSukima2Sumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima2Sumi.Name = "PBoxSukima2Sumi"
        Me.PBoxSukima2Sumi.Size = New System.Drawing.Size(41, 36)
        Me.PBoxSukima2Sumi.TabIndex = 91
        Me.PBoxSukima2Sumi.TabStop = False
        '
        'PBoxSukima1Sumi
        '
        Me.PBoxSukima1Sumi.Image = CType(resources.GetObject("PBoxSukima1Sumi.Image"), System.Drawing.Image)
        Me.PBoxSukima1Sumi.Location = New System.Drawing.Point(597, 35)
        Me.PBoxSukima1Sumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima1Sumi.Name = "PBoxSukima1Sumi"
        Me.PBoxSukima1Sumi.Size = New System.Drawing.Size(41, 38)
        Me.PBoxSukima1Sumi.TabIndex = 90
        Me.PBoxSukima1Sumi.TabStop = False
        '
        'PBoxUsuimajikiriSumi
        '
        Me.PBoxUsuimajikiriSumi.Image = CType(resources.GetObject("PBoxUsuimajikiriSumi.Image"), System.Drawing.Image)
        Me.PBoxUsuimajikiriSumi.Location = New System.Drawing.Point(252, 415)
        Me.PBoxUsuimajikiriSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxUsuimajikiriSumi.Name = "PBoxUsuimajikiriSumi"
        Me.PBoxUsuimajikiriSumi.Size = New System.Drawing.Size(39, 31)
        Me.PBoxUsuimajikiriSumi.TabIndex = 89
        Me.PBoxUsuimajikiriSumi.TabStop = False
        '
        'PBoxMajikiriSumi
        '
        Me.PBoxMajikiriSumi.Image = CType(resources.GetObject("PBoxMajikiriSumi.Image"), System.Drawing.Image)
        Me.PBoxMajikiriSumi.Location = New System.Drawing.Point(255, 371)
        Me.PBoxMajikiriSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxMajikiriSumi.Name = "PBoxMajikiriSumi"
        Me.PBoxMajikiriSumi.Size = New System.Drawing.Size(36, 35)
        Me.PBoxMajikiriSumi.TabIndex = 88
        Me.PBoxMajikiriSumi.TabStop = False
        '
        'PBoxDomaSumi
        '
        Me.PBoxDomaSumi.Image = CType(resources.GetObject("PBoxDomaSumi.Image"), System.Drawing.Image)
        Me.PBoxDomaSumi.Location = New System.Drawing.Point(252, 329)
        Me.PBoxDomaSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxDomaSumi.Name = "PBoxDomaSumi"
        Me.PBoxDomaSumi.Size = New System.Drawing.Size(39, 32)
        Me.PBoxDomaSumi.TabIndex = 87
        Me.PBoxDomaSumi.TabStop = False
        '
        'PBoxYukaSumi
        '
        Me.PBoxYukaSumi.Image = CType(resources.GetObject("PBoxYukaSumi.Image"), System.Drawing.Image)
        Me.PBoxYukaSumi.Location = New System.Drawing.Point(252, 280)
        Me.PBoxYukaSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxYukaSumi.Name = "PBoxYukaSumi"
        Me.PBoxYukaSumi.Size = New System.Drawing.Size(39, 33)
        Me.PBoxYukaSumi.TabIndex = 86
        Me.PBoxYukaSumi.TabStop = False
        '
        'PBoxTenjyoSumi
        '
        Me.PBoxTenjyoSumi.Image = CType(resources.GetObject("PBoxTenjyoSumi.Image"), System.Drawing.Image)
        Me.PBoxTenjyoSumi.Location = New System.Drawing.Point(251, 230)
        Me.PBoxTenjyoSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxTenjyoSumi.Name = "PBoxTenjyoSumi"
        Me.PBoxTenjyoSumi.Size = New System.Drawing.Size(40, 34)
        Me.PBoxTenjyoSumi.TabIndex = 85
        Me.PBoxTenjyoSumi.TabStop = False
        '
        'PBoxKaikobuSumi
        '
        Me.PBoxKaikobuSumi.Image = CType(resources.GetObject("PBoxKaikobuSumi.Image"), System.Drawing.Image)
        Me.PBoxKaikobuSumi.Location = New System.Drawing.Point(253, 179)
        Me.PBoxKaikobuSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxKaikobuSumi.Name = "PBoxKaikobuSumi"
        Me.PBoxKaikobuSumi.Size = New System.Drawing.Size(39, 35)
        Me.PBoxKaikobuSumi.TabIndex = 84
        Me.PBoxKaikobuSumi.TabStop = False
        '
        'PBoxUsuigaihekiSumi
        '
        Me.PBoxUsuigaihekiSumi.Image = CType(resources.GetObject("PBoxUsuigaihekiSumi.Image"), System.Drawing.Image)
        Me.PBoxUsuigaihekiSumi.Location = New System.Drawing.Point(253, 128)
        Me.PBoxUsuigaihekiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxUsuigaihekiSumi.Name = "PBoxUsuigaihekiSumi"
        Me.PBoxUsuigaihekiSumi.Size = New System.Drawing.Size(38, 33)
        Me.PBoxUsuigaihekiSumi.TabIndex = 83
        Me.PBoxUsuigaihekiSumi.TabStop = False
        '
        'PBoxGaihekiSumi
        '
        Me.PBoxGaihekiSumi.Image = CType(resources.GetObject("PBoxGaihekiSumi.Image"), System.Drawing.Image)
        Me.PBoxGaihekiSumi.Location = New System.Drawing.Point(253, 84)
        Me.PBoxGaihekiSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxGaihekiSumi.Name = "PBoxGaihekiSumi"
        Me.PBoxGaihekiSumi.Size = New System.Drawing.Size(38, 32)
        Me.PBoxGaihekiSumi.TabIndex = 82
        Me.PBoxGaihekiSumi.TabStop = False
        '
        'PBoxYaneSumi
        '
        Me.PBoxYaneSumi.Image = CType(resources.GetObject("PBoxYaneSumi.Image"), System.Drawing.Image)
        Me.PBoxYaneSumi.Location = New System.Drawing.Point(255, 39)
        Me.PBoxYaneSumi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxYaneSumi.Name = "PBoxYaneSumi"
        Me.PBoxYaneSumi.Size = New System.Drawing.Size(36, 31)
        Me.PBoxYaneSumi.TabIndex = 81
        Me.PBoxYaneSumi.TabStop = False
        '
        'PBoxGaiki
        '
        Me.PBoxGaiki.Image = CType(resources.GetObject("PBoxGaiki.Image"), System.Drawing.Image)
        Me.PBoxGaiki.Location = New System.Drawing.Point(320, 399)
        Me.PBoxGaiki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxGaiki.Name = "PBoxGaiki"
        Me.PBoxGaiki.Size = New System.Drawing.Size(43, 32)
        Me.PBoxGaiki.TabIndex = 80
        Me.PBoxGaiki.TabStop = False
        Me.PBoxGaiki.Visible = False
        '
        'PBoxKiki
        '
        Me.PBoxKiki.Image = CType(resources.GetObject("PBoxKiki.Image"), System.Drawing.Image)
        Me.PBoxKiki.Location = New System.Drawing.Point(323, 340)
        Me.PBoxKiki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxKiki.Name = "PBoxKiki"
        Me.PBoxKiki.Size = New System.Drawing.Size(40, 35)
        Me.PBoxKiki.TabIndex = 79
        Me.PBoxKiki.TabStop = False
        Me.PBoxKiki.Visible = False
        '
        'PBoxJintai
        '
        Me.PBoxJintai.Image = CType(resources.GetObject("PBoxJintai.Image"), System.Drawing.Image)
        Me.PBoxJintai.Location = New System.Drawing.Point(323, 288)
        Me.PBoxJintai.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxJintai.Name = "PBoxJintai"
        Me.PBoxJintai.Size = New System.Drawing.Size(40, 34)
        Me.PBoxJintai.TabIndex = 78
        Me.PBoxJintai.TabStop = False
        Me.PBoxJintai.Visible = False
        '
        'PBoxShomei
        '
        Me.PBoxShomei.Image = CType(resources.GetObject("PBoxShomei.Image"), System.Drawing.Image)
        Me.PBoxShomei.Location = New System.Drawing.Point(320, 234)
        Me.PBoxShomei.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxShomei.Name = "PBoxShomei"
        Me.PBoxShomei.Size = New System.Drawing.Size(43, 38)
        Me.PBoxShomei.TabIndex = 77
        Me.PBoxShomei.TabStop = False
        Me.PBoxShomei.Visible = False
        '
        'PBoxSukima2
        '
        Me.PBoxSukima2.Image = CType(resources.GetObject("PBoxSukima2.Image"), System.Drawing.Image)
        Me.PBoxSukima2.Location = New System.Drawing.Point(323, 114)
        Me.PBoxSukima2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima2.Name = "PBoxSukima2"
        Me.PBoxSukima2.Size = New System.Drawing.Size(40, 34)
        Me.PBoxSukima2.TabIndex = 75
        Me.PBoxSukima2.TabStop = False
        Me.PBoxSukima2.Visible = False
        '
        'PBoxSukima1
        '
        Me.PBoxSukima1.Image = CType(resources.GetObject("PBoxSukima1.Image"), System.Drawing.Image)
        Me.PBoxSukima1.Location = New System.Drawing.Point(319, 35)
        Me.PBoxSukima1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxSukima1.Name = "PBoxSukima1"
        Me.PBoxSukima1.Size = New System.Drawing.Size(39, 38)
        Me.PBoxSukima1.TabIndex = 74
        Me.PBoxSukima1.TabStop = False
        Me.PBoxSukima1.Visible = False
        '
        'PBoxUsuimajikiri
        '
        Me.PBoxUsuimajikiri.Image = CType(resources.GetObject("PBoxUsuimajikiri.Image"), System.Drawing.Image)
        Me.PBoxUsuimajikiri.Location = New System.Drawing.Point(5, 412)
        Me.PBoxUsuimajikiri.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxUsuimajikiri.Name = "PBoxUsuimajikiri"
        Me.PBoxUsuimajikiri.Size = New System.Drawing.Size(39, 34)
        Me.PBoxUsuimajikiri.TabIndex = 73
        Me.PBoxUsuimajikiri.TabStop = False
        Me.PBoxUsuimajikiri.Visible = False
        '
        'PBoxMajikiri
        '
        Me.PBoxMajikiri.Image = CType(resources.GetObject("PBoxMajikiri.Image"), System.Drawing.Image)
        Me.PBoxMajikiri.Location = New System.Drawing.Point(7, 369)
        Me.PBoxMajikiri.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxMajikiri.Name = "PBoxMajikiri"
        Me.PBoxMajikiri.Size = New System.Drawing.Size(37, 35)
        Me.PBoxMajikiri.TabIndex = 72
        Me.PBoxMajikiri.TabStop = False
        Me.PBoxMajikiri.Visible = False
        '
        'PBoxDoma
        '
        Me.PBoxDoma.Image = CType(resources.GetObject("PBoxDoma.Image"), System.Drawing.Image)
        Me.PBoxDoma.Location = New System.Drawing.Point(7, 325)
        Me.PBoxDoma.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxDoma.Name = "PBoxDoma"
        Me.PBoxDoma.Size = New System.Drawing.Size(36, 36)
        Me.PBoxDoma.TabIndex = 71
        Me.PBoxDoma.TabStop = False
        Me.PBoxDoma.Visible = False
        '
        'PBoxYuka
        '
        Me.PBoxYuka.Image = CType(resources.GetObject("PBoxYuka.Image"), System.Drawing.Image)
        Me.PBoxYuka.Location = New System.Drawing.Point(5, 275)
        Me.PBoxYuka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxYuka.Name = "PBoxYuka"
        Me.PBoxYuka.Size = New System.Drawing.Size(36, 38)
        Me.PBoxYuka.TabIndex = 70
        Me.PBoxYuka.TabStop = False
        Me.PBoxYuka.Visible = False
        '
        'PBoxTenjyo
        '
        Me.PBoxTenjyo.Image = CType(resources.GetObject("PBoxTenjyo.Image"), System.Drawing.Image)
        Me.PBoxTenjyo.Location = New System.Drawing.Point(7, 230)
        Me.PBoxTenjyo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxTenjyo.Name = "PBoxTenjyo"
        Me.PBoxTenjyo.Size = New System.Drawing.Size(36, 34)
        Me.PBoxTenjyo.TabIndex = 69
        Me.PBoxTenjyo.TabStop = False
        Me.PBoxTenjyo.Visible = False
        '
        'PBoxKaikobu
        '
        Me.PBoxKaikobu.Image = CType(resources.GetObject("PBoxKaikobu.Image"), System.Drawing.Image)
        Me.PBoxKaikobu.Location = New System.Drawing.Point(7, 178)
        Me.PBoxKaikobu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxKaikobu.Name = "PBoxKaikobu"
        Me.PBoxKaikobu.Size = New System.Drawing.Size(36, 36)
        Me.PBoxKaikobu.TabIndex = 68
        Me.PBoxKaikobu.TabStop = False
        Me.PBoxKaikobu.Visible = False
        '
        'PBoxUsuigaiheki
        '
        Me.PBoxUsuigaiheki.Image = CType(resources.GetObject("PBoxUsuigaiheki.Image"), System.Drawing.Image)
        Me.PBoxUsuigaiheki.Location = New System.Drawing.Point(5, 125)
        Me.PBoxUsuigaiheki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxUsuigaiheki.Name = "PBoxUsuigaiheki"
        Me.PBoxUsuigaiheki.Size = New System.Drawing.Size(37, 36)
        Me.PBoxUsuigaiheki.TabIndex = 67
        Me.PBoxUsuigaiheki.TabStop = False
        Me.PBoxUsuigaiheki.Visible = False
        '
        'PBoxGaiheki
        '
        Me.PBoxGaiheki.Image = CType(resources.GetObject("PBoxGaiheki.Image"), System.Drawing.Image)
        Me.PBoxGaiheki.Location = New System.Drawing.Point(5, 79)
        Me.PBoxGaiheki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxGaiheki.Name = "PBoxGaiheki"
        Me.PBoxGaiheki.Size = New System.Drawing.Size(37, 32)
        Me.PBoxGaiheki.TabIndex = 66
        Me.PBoxGaiheki.TabStop = False
        Me.PBoxGaiheki.Visible = False
        '
        'PBoxYane
        '
        Me.PBoxYane.Image = CType(resources.GetObject("PBoxYane.Image"), System.Drawing.Image)
        Me.PBoxYane.Location = New System.Drawing.Point(5, 32)
        Me.PBoxYane.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PBoxYane.Name = "PBoxYane"
        Me.PBoxYane.Size = New System.Drawing.Size(37, 36)
        Me.PBoxYane.TabIndex = 65
        Me.PBoxYane.TabStop = False
        Me.PBoxYane.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(363, 84)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 15)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "＊一般には使用しません"
        '
        'Command15
        '
        Me.Command15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Location = New System.Drawing.Point(377, 422)
        Me.Command15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command15.Name = "Command15"
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.Size = New System.Drawing.Size(161, 28)
        Me.Command15.TabIndex = 62
        Me.Command15.Text = "1７.フィルム貼付　　　ガラス "
        Me.Command15.UseVisualStyleBackColor = False
        Me.Command15.Visible = False
        '
        'Command3
        '
        Me.Command3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Location = New System.Drawing.Point(45, 178)
        Me.Command3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command3.Name = "Command3"
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.Size = New System.Drawing.Size(169, 31)
        Me.Command3.TabIndex = 35
        Me.Command3.Text = "４．開口部"
        Me.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Command3.UseVisualStyleBackColor = False
        '
        'cmdGaiki
        '
        Me.cmdGaiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdGaiki.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGaiki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGaiki.Location = New System.Drawing.Point(371, 399)
        Me.cmdGaiki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdGaiki.Name = "cmdGaiki"
        Me.cmdGaiki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGaiki.Size = New System.Drawing.Size(186, 31)
        Me.cmdGaiki.TabIndex = 17
        Me.cmdGaiki.Text = "１６．外気"
        Me.cmdGaiki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGaiki.UseVisualStyleBackColor = False
        '
        'cmdKigu
        '
        Me.cmdKigu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdKigu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKigu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKigu.Location = New System.Drawing.Point(371, 346)
        Me.cmdKigu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdKigu.Name = "cmdKigu"
        Me.cmdKigu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKigu.Size = New System.Drawing.Size(186, 31)
        Me.cmdKigu.TabIndex = 16
        Me.cmdKigu.Text = "１５．機器"
        Me.cmdKigu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdKigu.UseVisualStyleBackColor = False
        '
        'cmdJintai
        '
        Me.cmdJintai.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdJintai.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdJintai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdJintai.Location = New System.Drawing.Point(371, 290)
        Me.cmdJintai.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdJintai.Name = "cmdJintai"
        Me.cmdJintai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdJintai.Size = New System.Drawing.Size(186, 31)
        Me.cmdJintai.TabIndex = 15
        Me.cmdJintai.Text = "１４．人体"
        Me.cmdJintai.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdJintai.UseVisualStyleBackColor = False
        '
        'cmdSyomei
        '
        Me.cmdSyomei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdSyomei.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSyomei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSyomei.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSyomei.Location = New System.Drawing.Point(365, 240)
        Me.cmdSyomei.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdSyomei.Name = "cmdSyomei"
        Me.cmdSyomei.Size = New System.Drawing.Size(192, 31)
        Me.cmdSyomei.TabIndex = 14
        Me.cmdSyomei.Text = "１３．照明器具"
        Me.cmdSyomei.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSyomei.UseVisualStyleBackColor = False
        '
        'cmdKagu
        '
        Me.cmdKagu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdKagu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdKagu.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdKagu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdKagu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdKagu.Location = New System.Drawing.Point(367, 169)
        Me.cmdKagu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdKagu.Name = "cmdKagu"
        Me.cmdKagu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdKagu.Size = New System.Drawing.Size(190, 55)
        Me.cmdKagu.TabIndex = 13
        Me.cmdKagu.Text = "１２．隙間風　　　       （部屋相互換気回数）"
        Me.cmdKagu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdKagu.UseVisualStyleBackColor = False
        '
        'cmdSukima2
        '
        Me.cmdSukima2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSukima2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSukima2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSukima2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSukima2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSukima2.Location = New System.Drawing.Point(365, 105)
        Me.cmdSukima2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdSukima2.Name = "cmdSukima2"
        Me.cmdSukima2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSukima2.Size = New System.Drawing.Size(192, 56)
        Me.cmdSukima2.TabIndex = 12
        Me.cmdSukima2.Text = "１１．隙間風　    　　 　（外気との換気数）"
        Me.cmdSukima2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSukima2.UseVisualStyleBackColor = False
        '
        'cmdSukima1
        '
        Me.cmdSukima1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSukima1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSukima1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSukima1.Location = New System.Drawing.Point(365, 24)
        Me.cmdSukima1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdSukima1.Name = "cmdSukima1"
        Me.cmdSukima1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSukima1.Size = New System.Drawing.Size(192, 58)
        Me.cmdSukima1.TabIndex = 11
        Me.cmdSukima1.Text = "１０．隙間風                    （サッシ定数）"
        Me.cmdSukima1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSukima1.UseVisualStyleBackColor = False
        '
        'cmdUsuiMajikiri
        '
        Me.cmdUsuiMajikiri.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdUsuiMajikiri.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUsuiMajikiri.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUsuiMajikiri.Location = New System.Drawing.Point(47, 415)
        Me.cmdUsuiMajikiri.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdUsuiMajikiri.Name = "cmdUsuiMajikiri"
        Me.cmdUsuiMajikiri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUsuiMajikiri.Size = New System.Drawing.Size(169, 31)
        Me.cmdUsuiMajikiri.TabIndex = 10
        Me.cmdUsuiMajikiri.Text = "９．薄い間仕切り"
        Me.cmdUsuiMajikiri.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUsuiMajikiri.UseVisualStyleBackColor = False
        '
        'cmdMajikiri2
        '
        Me.cmdMajikiri2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdMajikiri2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdMajikiri2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdMajikiri2.Location = New System.Drawing.Point(48, 372)
        Me.cmdMajikiri2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdMajikiri2.Name = "cmdMajikiri2"
        Me.cmdMajikiri2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdMajikiri2.Size = New System.Drawing.Size(169, 31)
        Me.cmdMajikiri2.TabIndex = 9
        Me.cmdMajikiri2.Text = "８．間仕切り"
        Me.cmdMajikiri2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMajikiri2.UseVisualStyleBackColor = False
        '
        'cmdDomayuka
        '
        Me.cmdDomayuka.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDomayuka.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDomayuka.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDomayuka.Location = New System.Drawing.Point(45, 329)
        Me.cmdDomayuka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdDomayuka.Name = "cmdDomayuka"
        Me.cmdDomayuka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDomayuka.Size = New System.Drawing.Size(169, 31)
        Me.cmdDomayuka.TabIndex = 8
        Me.cmdDomayuka.Text = "７．土間床"
        Me.cmdDomayuka.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDomayuka.UseVisualStyleBackColor = False
        '
        'cmdYuka2
        '
        Me.cmdYuka2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdYuka2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYuka2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYuka2.Location = New System.Drawing.Point(45, 280)
        Me.cmdYuka2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdYuka2.Name = "cmdYuka2"
        Me.cmdYuka2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYuka2.Size = New System.Drawing.Size(169, 31)
        Me.cmdYuka2.TabIndex = 7
        Me.cmdYuka2.Text = "６．床"
        Me.cmdYuka2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdYuka2.UseVisualStyleBackColor = False
        '
        'cmdTenjyo2
        '
        Me.cmdTenjyo2.BackColor = System.Drawing.Color.LightCoral
        Me.cmdTenjyo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTenjyo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTenjyo2.Location = New System.Drawing.Point(45, 230)
        Me.cmdTenjyo2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdTenjyo2.Name = "cmdTenjyo2"
        Me.cmdTenjyo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTenjyo2.Size = New System.Drawing.Size(169, 31)
        Me.cmdTenjyo2.TabIndex = 6
        Me.cmdTenjyo2.Text = "５．天井"
        Me.cmdTenjyo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTenjyo2.UseVisualStyleBackColor = False
        '
        'cmdGarasu
        '
        Me.cmdGarasu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdGarasu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGarasu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGarasu.Location = New System.Drawing.Point(45, 178)
        Me.cmdGarasu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdGarasu.Name = "cmdGarasu"
        Me.cmdGarasu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGarasu.Size = New System.Drawing.Size(151, 31)
        Me.cmdGarasu.TabIndex = 5
        Me.cmdGarasu.Text = "４．ガラス"
        Me.cmdGarasu.UseVisualStyleBackColor = False
        Me.cmdGarasu.Visible = False
        '
        'cmdUsui
        '
        Me.cmdUsui.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdUsui.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUsui.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUsui.Location = New System.Drawing.Point(45, 128)
        Me.cmdUsui.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdUsui.Name = "cmdUsui"
        Me.cmdUsui.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUsui.Size = New System.Drawing.Size(169, 31)
        Me.cmdUsui.TabIndex = 4
        Me.cmdUsui.Text = "３．薄い外壁"
        Me.cmdUsui.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUsui.UseVisualStyleBackColor = False
        '
        'cmdGaiheki
        '
        Me.cmdGaiheki.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdGaiheki.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGaiheki.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdGaiheki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGaiheki.Location = New System.Drawing.Point(45, 80)
        Me.cmdGaiheki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdGaiheki.Name = "cmdGaiheki"
        Me.cmdGaiheki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGaiheki.Size = New System.Drawing.Size(169, 31)
        Me.cmdGaiheki.TabIndex = 3
        Me.cmdGaiheki.Text = "２．外壁"
        Me.cmdGaiheki.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdGaiheki.UseVisualStyleBackColor = False
        '
        'cmdYane
        '
        Me.cmdYane.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdYane.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYane.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdYane.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYane.Location = New System.Drawing.Point(45, 35)
        Me.cmdYane.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cmdYane.Name = "cmdYane"
        Me.cmdYane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYane.Size = New System.Drawing.Size(169, 31)
        Me.cmdYane.TabIndex = 2
        Me.cmdYane.Text = "１．屋根"
        Me.cmdYane.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdYane.UseVisualStyleBackColor = False
        '
        '_lblOK_32
        '
        Me._lblOK_32.BackColor = System.Drawing.Color.White
        Me._lblOK_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_32, CType(32, Short))
        Me._lblOK_32.Location = New System.Drawing.Point(565, 434)
        Me._lblOK_32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_32.Name = "_lblOK_32"
        Me._lblOK_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_32.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_32.TabIndex = 63
        Me._lblOK_32.Text = "☆"
        Me._lblOK_32.Visible = False
        '
        '_lblOK_4
        '
        Me._lblOK_4.BackColor = System.Drawing.Color.White
        Me._lblOK_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_4, CType(4, Short))
        Me._lblOK_4.Location = New System.Drawing.Point(223, 189)
        Me._lblOK_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_4.Name = "_lblOK_4"
        Me._lblOK_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_4.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_4.TabIndex = 36
        Me._lblOK_4.Text = "☆"
        Me._lblOK_4.Visible = False
        '
        '_lblOK_0
        '
        Me._lblOK_0.BackColor = System.Drawing.Color.White
        Me._lblOK_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_0, CType(0, Short))
        Me._lblOK_0.Location = New System.Drawing.Point(223, 44)
        Me._lblOK_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_0.Name = "_lblOK_0"
        Me._lblOK_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_0.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_0.TabIndex = 33
        Me._lblOK_0.Text = "☆"
        Me._lblOK_0.Visible = False
        '
        '_lblOK_1
        '
        Me._lblOK_1.BackColor = System.Drawing.Color.White
        Me._lblOK_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_1, CType(1, Short))
        Me._lblOK_1.Location = New System.Drawing.Point(223, 88)
        Me._lblOK_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_1.Name = "_lblOK_1"
        Me._lblOK_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_1.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_1.TabIndex = 32
        Me._lblOK_1.Text = "☆"
        Me._lblOK_1.Visible = False
        '
        '_lblOK_2
        '
        Me._lblOK_2.BackColor = System.Drawing.Color.White
        Me._lblOK_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_2, CType(2, Short))
        Me._lblOK_2.Location = New System.Drawing.Point(223, 138)
        Me._lblOK_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_2.Name = "_lblOK_2"
        Me._lblOK_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_2.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_2.TabIndex = 31
        Me._lblOK_2.Text = "☆"
        Me._lblOK_2.Visible = False
        '
        '_lblOK_3
        '
        Me._lblOK_3.BackColor = System.Drawing.Color.White
        Me._lblOK_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_3, CType(3, Short))
        Me._lblOK_3.Location = New System.Drawing.Point(223, 240)
        Me._lblOK_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_3.Name = "_lblOK_3"
        Me._lblOK_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_3.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_3.TabIndex = 30
        Me._lblOK_3.Text = "☆"
        Me._lblOK_3.Visible = False
        '
        '_lblOK_5
        '
        Me._lblOK_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._lblOK_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_5, CType(5, Short))
        Me._lblOK_5.Location = New System.Drawing.Point(195, 188)
        Me._lblOK_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_5.Name = "_lblOK_5"
        Me._lblOK_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_5.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_5.TabIndex = 29
        Me._lblOK_5.Text = "☆"
        Me._lblOK_5.Visible = False
        '
        '_lblOK_7
        '
        Me._lblOK_7.BackColor = System.Drawing.Color.White
        Me._lblOK_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_7, CType(7, Short))
        Me._lblOK_7.Location = New System.Drawing.Point(223, 289)
        Me._lblOK_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_7.Name = "_lblOK_7"
        Me._lblOK_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_7.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_7.TabIndex = 28
        Me._lblOK_7.Text = "☆"
        Me._lblOK_7.Visible = False
        '
        '_lblOK_8
        '
        Me._lblOK_8.BackColor = System.Drawing.Color.White
        Me._lblOK_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_8, CType(8, Short))
        Me._lblOK_8.Location = New System.Drawing.Point(223, 340)
        Me._lblOK_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_8.Name = "_lblOK_8"
        Me._lblOK_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_8.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_8.TabIndex = 27
        Me._lblOK_8.Text = "☆"
        Me._lblOK_8.Visible = False
        '
        '_lblOK_10
        '
        Me._lblOK_10.BackColor = System.Drawing.Color.White
        Me._lblOK_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_10, CType(10, Short))
        Me._lblOK_10.Location = New System.Drawing.Point(223, 378)
        Me._lblOK_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_10.Name = "_lblOK_10"
        Me._lblOK_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_10.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_10.TabIndex = 26
        Me._lblOK_10.Text = "☆"
        Me._lblOK_10.Visible = False
        '
        '_lblOK_11
        '
        Me._lblOK_11.BackColor = System.Drawing.Color.White
        Me._lblOK_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_11, CType(11, Short))
        Me._lblOK_11.Location = New System.Drawing.Point(223, 422)
        Me._lblOK_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_11.Name = "_lblOK_11"
        Me._lblOK_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_11.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_11.TabIndex = 25
        Me._lblOK_11.Text = "☆"
        Me._lblOK_11.Visible = False
        '
        '_lblOK_12
        '
        Me._lblOK_12.BackColor = System.Drawing.Color.White
        Me._lblOK_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_12, CType(12, Short))
        Me._lblOK_12.Location = New System.Drawing.Point(565, 42)
        Me._lblOK_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_12.Name = "_lblOK_12"
        Me._lblOK_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_12.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_12.TabIndex = 24
        Me._lblOK_12.Text = "☆"
        Me._lblOK_12.Visible = False
        '
        '_lblOK_13
        '
        Me._lblOK_13.BackColor = System.Drawing.Color.White
        Me._lblOK_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_13, CType(13, Short))
        Me._lblOK_13.Location = New System.Drawing.Point(565, 122)
        Me._lblOK_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_13.Name = "_lblOK_13"
        Me._lblOK_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_13.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_13.TabIndex = 23
        Me._lblOK_13.Text = "☆"
        Me._lblOK_13.Visible = False
        '
        '_lblOK_15
        '
        Me._lblOK_15.BackColor = System.Drawing.Color.White
        Me._lblOK_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_15, CType(15, Short))
        Me._lblOK_15.Location = New System.Drawing.Point(565, 251)
        Me._lblOK_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_15.Name = "_lblOK_15"
        Me._lblOK_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_15.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_15.TabIndex = 21
        Me._lblOK_15.Text = "☆"
        Me._lblOK_15.Visible = False
        '
        '_lblOK_16
        '
        Me._lblOK_16.BackColor = System.Drawing.Color.White
        Me._lblOK_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_16, CType(16, Short))
        Me._lblOK_16.Location = New System.Drawing.Point(565, 295)
        Me._lblOK_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_16.Name = "_lblOK_16"
        Me._lblOK_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_16.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_16.TabIndex = 20
        Me._lblOK_16.Text = "☆"
        Me._lblOK_16.Visible = False
        '
        '_lblOK_18
        '
        Me._lblOK_18.BackColor = System.Drawing.Color.White
        Me._lblOK_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_18, CType(18, Short))
        Me._lblOK_18.Location = New System.Drawing.Point(565, 354)
        Me._lblOK_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_18.Name = "_lblOK_18"
        Me._lblOK_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_18.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_18.TabIndex = 19
        Me._lblOK_18.Text = "☆"
        Me._lblOK_18.Visible = False
        '
        '_lblOK_19
        '
        Me._lblOK_19.BackColor = System.Drawing.Color.White
        Me._lblOK_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_19, CType(19, Short))
        Me._lblOK_19.Location = New System.Drawing.Point(564, 401)
        Me._lblOK_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_19.Name = "_lblOK_19"
        Me._lblOK_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_19.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_19.TabIndex = 18
        Me._lblOK_19.Text = "☆"
        Me._lblOK_19.Visible = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Frame2.Controls.Add(Me.Button1)
        Me.Frame2.Controls.Add(Me.Command14)
        Me.Frame2.Controls.Add(Me.Command13)
        Me.Frame2.Controls.Add(Me.Command12)
        Me.Frame2.Controls.Add(Me.Command11)
        Me.Frame2.Controls.Add(Me.Command10)
        Me.Frame2.Controls.Add(Me.Command9)
        Me.Frame2.Controls.Add(Me.Command8)
        Me.Frame2.Controls.Add(Me.Command7)
        Me.Frame2.Controls.Add(Me.Command6)
        Me.Frame2.Controls.Add(Me.Command5)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.Command2)
        Me.Frame2.Controls.Add(Me._lblOK_31)
        Me.Frame2.Controls.Add(Me._lblOK_30)
        Me.Frame2.Controls.Add(Me._lblOK_29)
        Me.Frame2.Controls.Add(Me._lblOK_28)
        Me.Frame2.Controls.Add(Me._lblOK_27)
        Me.Frame2.Controls.Add(Me._lblOK_26)
        Me.Frame2.Controls.Add(Me._lblOK_25)
        Me.Frame2.Controls.Add(Me._lblOK_24)
        Me.Frame2.Controls.Add(Me._lblOK_23)
        Me.Frame2.Controls.Add(Me._lblOK_22)
        Me.Frame2.Controls.Add(Me._lblOK_21)
        Me.Frame2.Controls.Add(Me._lblOK_20)
        Me.Frame2.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(836, 230)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(473, 461)
        Me.Frame2.TabIndex = 37
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "特殊部位"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(224, 205)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 41)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "保水性建材"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Command14
        '
        Me.Command14.BackColor = System.Drawing.SystemColors.Control
        Me.Command14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.Location = New System.Drawing.Point(224, 135)
        Me.Command14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command14.Name = "Command14"
        Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command14.Size = New System.Drawing.Size(165, 61)
        Me.Command14.TabIndex = 50
        Me.Command14.Text = "濡れた外付け遮蔽物付ガラス"
        Me.Command14.UseVisualStyleBackColor = False
        '
        'Command13
        '
        Me.Command13.BackColor = System.Drawing.SystemColors.Control
        Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command13.Location = New System.Drawing.Point(224, 80)
        Me.Command13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command13.Name = "Command13"
        Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command13.Size = New System.Drawing.Size(165, 51)
        Me.Command13.TabIndex = 49
        Me.Command13.Text = "濡れた外付け遮蔽物付薄い外壁"
        Me.Command13.UseVisualStyleBackColor = False
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.SystemColors.Control
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Location = New System.Drawing.Point(224, 30)
        Me.Command12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(165, 42)
        Me.Command12.TabIndex = 48
        Me.Command12.Text = "濡れた外付け遮蔽物付外壁"
        Me.Command12.UseVisualStyleBackColor = False
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.SystemColors.Control
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Location = New System.Drawing.Point(11, 399)
        Me.Command11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(161, 42)
        Me.Command11.TabIndex = 46
        Me.Command11.Text = "外付けスクリーンの　中空層換気"
        Me.Command11.UseVisualStyleBackColor = False
        Me.Command11.Visible = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.SystemColors.Control
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Location = New System.Drawing.Point(11, 345)
        Me.Command10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(161, 46)
        Me.Command10.TabIndex = 45
        Me.Command10.Text = "濡れた外付けスクリーン付ガラス"
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.SystemColors.Control
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Location = New System.Drawing.Point(11, 289)
        Me.Command9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(161, 42)
        Me.Command9.TabIndex = 44
        Me.Command9.Text = "濡れた外付けスクリーン付薄い外壁"
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.SystemColors.Control
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Location = New System.Drawing.Point(11, 230)
        Me.Command8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(161, 42)
        Me.Command8.TabIndex = 43
        Me.Command8.Text = "濡れた外付けスクリーン付　外壁"
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.SystemColors.Control
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(11, 190)
        Me.Command7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(161, 31)
        Me.Command7.TabIndex = 42
        Me.Command7.Text = "濡れたテント"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Location = New System.Drawing.Point(11, 150)
        Me.Command6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(161, 31)
        Me.Command6.TabIndex = 41
        Me.Command6.Text = "濡れたガラス"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.SystemColors.Control
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(11, 110)
        Me.Command5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(161, 31)
        Me.Command5.TabIndex = 40
        Me.Command5.Text = "濡れた薄い外壁"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'Command4
        '
        Me.Command4.BackColor = System.Drawing.SystemColors.Control
        Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command4.Location = New System.Drawing.Point(11, 70)
        Me.Command4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command4.Name = "Command4"
        Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command4.Size = New System.Drawing.Size(161, 31)
        Me.Command4.TabIndex = 39
        Me.Command4.Text = "濡れた外壁"
        Me.Command4.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(11, 30)
        Me.Command2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(161, 31)
        Me.Command2.TabIndex = 38
        Me.Command2.Text = "濡れた屋根"
        Me.Command2.UseVisualStyleBackColor = False
        '
        '_lblOK_31
        '
        Me._lblOK_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_31, CType(31, Short))
        Me._lblOK_31.Location = New System.Drawing.Point(397, 155)
        Me._lblOK_31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_31.Name = "_lblOK_31"
        Me._lblOK_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_31.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_31.TabIndex = 61
        Me._lblOK_31.Text = "☆"
        Me._lblOK_31.Visible = False
        '
        '_lblOK_30
        '
        Me._lblOK_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_30, CType(30, Short))
        Me._lblOK_30.Location = New System.Drawing.Point(397, 95)
        Me._lblOK_30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_30.Name = "_lblOK_30"
        Me._lblOK_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_30.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_30.TabIndex = 60
        Me._lblOK_30.Text = "☆"
        Me._lblOK_30.Visible = False
        '
        '_lblOK_29
        '
        Me._lblOK_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_29, CType(29, Short))
        Me._lblOK_29.Location = New System.Drawing.Point(397, 42)
        Me._lblOK_29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_29.Name = "_lblOK_29"
        Me._lblOK_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_29.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_29.TabIndex = 59
        Me._lblOK_29.Text = "☆"
        Me._lblOK_29.Visible = False
        '
        '_lblOK_28
        '
        Me._lblOK_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_28, CType(28, Short))
        Me._lblOK_28.Location = New System.Drawing.Point(171, 410)
        Me._lblOK_28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_28.Name = "_lblOK_28"
        Me._lblOK_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_28.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_28.TabIndex = 58
        Me._lblOK_28.Text = "☆"
        Me._lblOK_28.Visible = False
        '
        '_lblOK_27
        '
        Me._lblOK_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_27, CType(27, Short))
        Me._lblOK_27.Location = New System.Drawing.Point(171, 358)
        Me._lblOK_27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_27.Name = "_lblOK_27"
        Me._lblOK_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_27.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_27.TabIndex = 57
        Me._lblOK_27.Text = "☆"
        Me._lblOK_27.Visible = False
        '
        '_lblOK_26
        '
        Me._lblOK_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_26, CType(26, Short))
        Me._lblOK_26.Location = New System.Drawing.Point(171, 300)
        Me._lblOK_26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_26.Name = "_lblOK_26"
        Me._lblOK_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_26.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_26.TabIndex = 56
        Me._lblOK_26.Text = "☆"
        Me._lblOK_26.Visible = False
        '
        '_lblOK_25
        '
        Me._lblOK_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_25, CType(25, Short))
        Me._lblOK_25.Location = New System.Drawing.Point(171, 240)
        Me._lblOK_25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_25.Name = "_lblOK_25"
        Me._lblOK_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_25.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_25.TabIndex = 55
        Me._lblOK_25.Text = "☆"
        Me._lblOK_25.Visible = False
        '
        '_lblOK_24
        '
        Me._lblOK_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_24, CType(24, Short))
        Me._lblOK_24.Location = New System.Drawing.Point(171, 200)
        Me._lblOK_24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_24.Name = "_lblOK_24"
        Me._lblOK_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_24.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_24.TabIndex = 54
        Me._lblOK_24.Text = "☆"
        Me._lblOK_24.Visible = False
        '
        '_lblOK_23
        '
        Me._lblOK_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_23, CType(23, Short))
        Me._lblOK_23.Location = New System.Drawing.Point(171, 160)
        Me._lblOK_23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_23.Name = "_lblOK_23"
        Me._lblOK_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_23.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_23.TabIndex = 53
        Me._lblOK_23.Text = "☆"
        Me._lblOK_23.Visible = False
        '
        '_lblOK_22
        '
        Me._lblOK_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_22, CType(22, Short))
        Me._lblOK_22.Location = New System.Drawing.Point(171, 120)
        Me._lblOK_22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_22.Name = "_lblOK_22"
        Me._lblOK_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_22.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_22.TabIndex = 52
        Me._lblOK_22.Text = "☆"
        Me._lblOK_22.Visible = False
        '
        '_lblOK_21
        '
        Me._lblOK_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_21, CType(21, Short))
        Me._lblOK_21.Location = New System.Drawing.Point(171, 80)
        Me._lblOK_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_21.Name = "_lblOK_21"
        Me._lblOK_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_21.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_21.TabIndex = 51
        Me._lblOK_21.Text = "☆"
        Me._lblOK_21.Visible = False
        '
        '_lblOK_20
        '
        Me._lblOK_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._lblOK_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblOK_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblOK.SetIndex(Me._lblOK_20, CType(20, Short))
        Me._lblOK_20.Location = New System.Drawing.Point(171, 40)
        Me._lblOK_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me._lblOK_20.Name = "_lblOK_20"
        Me._lblOK_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblOK_20.Size = New System.Drawing.Size(23, 21)
        Me._lblOK_20.TabIndex = 47
        Me._lblOK_20.Text = "☆"
        Me._lblOK_20.Visible = False
        '
        'lblSpacename
        '
        Me.lblSpacename.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSpacename.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSpacename.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpacename.ForeColor = System.Drawing.Color.Red
        Me.lblSpacename.Location = New System.Drawing.Point(288, 190)
        Me.lblSpacename.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSpacename.Name = "lblSpacename"
        Me.lblSpacename.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpacename.Size = New System.Drawing.Size(364, 31)
        Me.lblSpacename.TabIndex = 34
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(433, 78)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 29)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(602, 731)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 82
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(630, 732)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 24)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "：確認済みマーク"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(605, 703)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(23, 21)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "☆"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(631, 700)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 24)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "：入力有りマーク"
        '
        'frmKakuData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1512, 862)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.lblSpacename)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(7, 13)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmKakuData"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "スペースデータ（続き）"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.PBoxSukima3Sumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSukima3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxGaikiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxKikiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxJintaiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxShomeiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSukima2Sumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSukima1Sumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxUsuimajikiriSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMajikiriSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxDomaSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxYukaSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxTenjyoSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxKaikobuSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxUsuigaihekiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxGaihekiSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxYaneSumi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxGaiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxKiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxJintai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxShomei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSukima2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxSukima1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxUsuimajikiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxMajikiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxDoma, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxYuka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxTenjyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxKaikobu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxUsuigaiheki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxGaiheki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBoxYane, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        CType(Me.lblOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
