Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.txtSitunai = New System.Windows.Forms.TextBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.txtSitugai = New System.Windows.Forms.TextBox
		Me._txtAtusa_0 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_0 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_0 = New System.Windows.Forms.TextBox
		Me._txtAtusa_1 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_1 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_1 = New System.Windows.Forms.TextBox
		Me._txtAtusa_2 = New System.Windows.Forms.TextBox
		Me.txtSosu = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_2 = New System.Windows.Forms.TextBox
		Me.cmdRew = New System.Windows.Forms.Button
		Me.cmdFF = New System.Windows.Forms.Button
		Me._txtNetudendo_2 = New System.Windows.Forms.TextBox
		Me._txtAtusa_3 = New System.Windows.Forms.TextBox
		Me.lblRec = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.cmdAdd = New System.Windows.Forms.Button
		Me._txtNetuyoryo_3 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_3 = New System.Windows.Forms.TextBox
		Me._txtAtusa_4 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_4 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_4 = New System.Windows.Forms.TextBox
		Me._txtAtusa_5 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_5 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_5 = New System.Windows.Forms.TextBox
		Me._txtAtusa_6 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_6 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_6 = New System.Windows.Forms.TextBox
		Me._txtAtusa_7 = New System.Windows.Forms.TextBox
		Me._txtNetuyoryo_7 = New System.Windows.Forms.TextBox
		Me._txtNetudendo_7 = New System.Windows.Forms.TextBox
		Me._txtSouname_0 = New System.Windows.Forms.TextBox
		Me._txtSouname_1 = New System.Windows.Forms.TextBox
		Me._txtSouname_2 = New System.Windows.Forms.TextBox
		Me._txtSouname_3 = New System.Windows.Forms.TextBox
		Me._txtSouname_4 = New System.Windows.Forms.TextBox
		Me._txtSouname_5 = New System.Windows.Forms.TextBox
		Me._txtSouname_6 = New System.Windows.Forms.TextBox
		Me._txtSouname_7 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_0 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_1 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_2 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_3 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_4 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_5 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_6 = New System.Windows.Forms.TextBox
		Me._txtSoNameEisu_7 = New System.Windows.Forms.TextBox
		Me._cmdSentaku_0 = New System.Windows.Forms.Button
		Me._cmdSakujyo_0 = New System.Windows.Forms.Button
		Me._cmdSentaku_1 = New System.Windows.Forms.Button
		Me._cmdSentaku_2 = New System.Windows.Forms.Button
		Me._cmdSentaku_3 = New System.Windows.Forms.Button
		Me._cmdSentaku_4 = New System.Windows.Forms.Button
		Me._cmdSentaku_5 = New System.Windows.Forms.Button
		Me._cmdSentaku_6 = New System.Windows.Forms.Button
		Me._cmdSentaku_7 = New System.Windows.Forms.Button
		Me._cmdSakujyo_1 = New System.Windows.Forms.Button
		Me._cmdSakujyo_2 = New System.Windows.Forms.Button
		Me._cmdSakujyo_3 = New System.Windows.Forms.Button
		Me._cmdSakujyo_4 = New System.Windows.Forms.Button
		Me._cmdSakujyo_5 = New System.Windows.Forms.Button
		Me._cmdSakujyo_6 = New System.Windows.Forms.Button
		Me._cmdSakujyo_7 = New System.Windows.Forms.Button
		Me._lblSouName_0 = New System.Windows.Forms.Label
		Me._lblAtusa_0 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_0 = New System.Windows.Forms.Label
		Me._lblNetudendo_0 = New System.Windows.Forms.Label
		Me._lblSouName_1 = New System.Windows.Forms.Label
		Me._lblAtusa_1 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_1 = New System.Windows.Forms.Label
		Me._lblNetudendo_1 = New System.Windows.Forms.Label
		Me._lblSouName_2 = New System.Windows.Forms.Label
		Me._lblAtusa_2 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_2 = New System.Windows.Forms.Label
		Me._lblNetudendo_2 = New System.Windows.Forms.Label
		Me._lblSouName_3 = New System.Windows.Forms.Label
		Me._lblAtusa_3 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_3 = New System.Windows.Forms.Label
		Me._lblNetudendo_3 = New System.Windows.Forms.Label
		Me._lblSouName_4 = New System.Windows.Forms.Label
		Me._lblAtusa_4 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_4 = New System.Windows.Forms.Label
		Me._lblNetudendo_4 = New System.Windows.Forms.Label
		Me._lblSouName_5 = New System.Windows.Forms.Label
		Me._lblAtusa_5 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_5 = New System.Windows.Forms.Label
		Me._lblNetudendo_5 = New System.Windows.Forms.Label
		Me._lblSouName_6 = New System.Windows.Forms.Label
		Me._lblAtusa_6 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_6 = New System.Windows.Forms.Label
		Me._lblNetudendo_6 = New System.Windows.Forms.Label
		Me._lblSouName_7 = New System.Windows.Forms.Label
		Me._lblAtusa_7 = New System.Windows.Forms.Label
		Me._lblNetuyoryo_7 = New System.Windows.Forms.Label
		Me._lblNetudendo_7 = New System.Windows.Forms.Label
		Me.cmdSansyo = New System.Windows.Forms.Button
		Me.txtNetudentatu = New System.Windows.Forms.TextBox
		Me.cmdSetumei = New System.Windows.Forms.Button
        Me.cboType = New System.Windows.Forms.ComboBox()
		Me.cmdModoru = New System.Windows.Forms.Button
		Me.txtHekitai = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.cmdSakujyo = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.cmdSentaku = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.lblAtusa = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblNetudendo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblNetuyoryo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lblSouName = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.txtAtusa = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtNetudendo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtNetuyoryo = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSoNameEisu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSouname = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		CType(Me.cmdSakujyo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSentaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblAtusa, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNetudendo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblNetuyoryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblSouName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAtusa, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNetudendo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNetuyoryo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSoNameEisu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSouname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Frame2.Controls.Add(Me.Label7)
		Me.Frame2.Controls.Add(Me.Label8)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(853, 58)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(431, 101)
        Me.Frame2.TabIndex = 105
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "注意"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(21, 50)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(317, 20)
        Me.Label7.TabIndex = 108
		Me.Label7.Text = "熱容量の単位（Ｋｃａｌ／m３・ｄｅｇ）"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(21, 70)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(383, 31)
        Me.Label8.TabIndex = 107
		Me.Label8.Text = "熱伝導率の単位（Ｋｃａｌ／ｈ・ｍ・ｄｅｇ）"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(21, 30)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(151, 21)
        Me.Label6.TabIndex = 106
		Me.Label6.Text = "厚さの単位（ｍｍ）"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.GroupBox2)
		Me.Frame1.Controls.Add(Me.GroupBox1)
		Me.Frame1.Controls.Add(Me._txtAtusa_0)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_0)
		Me.Frame1.Controls.Add(Me._txtNetudendo_0)
		Me.Frame1.Controls.Add(Me._txtAtusa_1)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_1)
		Me.Frame1.Controls.Add(Me._txtNetudendo_1)
		Me.Frame1.Controls.Add(Me._txtAtusa_2)
		Me.Frame1.Controls.Add(Me.txtSosu)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_2)
		Me.Frame1.Controls.Add(Me.cmdRew)
		Me.Frame1.Controls.Add(Me.cmdFF)
		Me.Frame1.Controls.Add(Me._txtNetudendo_2)
		Me.Frame1.Controls.Add(Me._txtAtusa_3)
		Me.Frame1.Controls.Add(Me.lblRec)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.cmdAdd)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_3)
		Me.Frame1.Controls.Add(Me._txtNetudendo_3)
		Me.Frame1.Controls.Add(Me._txtAtusa_4)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_4)
		Me.Frame1.Controls.Add(Me._txtNetudendo_4)
		Me.Frame1.Controls.Add(Me._txtAtusa_5)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_5)
		Me.Frame1.Controls.Add(Me._txtNetudendo_5)
		Me.Frame1.Controls.Add(Me._txtAtusa_6)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_6)
		Me.Frame1.Controls.Add(Me._txtNetudendo_6)
		Me.Frame1.Controls.Add(Me._txtAtusa_7)
		Me.Frame1.Controls.Add(Me._txtNetuyoryo_7)
		Me.Frame1.Controls.Add(Me._txtNetudendo_7)
		Me.Frame1.Controls.Add(Me._txtSouname_0)
		Me.Frame1.Controls.Add(Me._txtSouname_1)
		Me.Frame1.Controls.Add(Me._txtSouname_2)
		Me.Frame1.Controls.Add(Me._txtSouname_3)
		Me.Frame1.Controls.Add(Me._txtSouname_4)
		Me.Frame1.Controls.Add(Me._txtSouname_5)
		Me.Frame1.Controls.Add(Me._txtSouname_6)
		Me.Frame1.Controls.Add(Me._txtSouname_7)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_0)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_1)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_2)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_3)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_4)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_5)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_6)
		Me.Frame1.Controls.Add(Me._txtSoNameEisu_7)
		Me.Frame1.Controls.Add(Me._cmdSentaku_0)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_0)
		Me.Frame1.Controls.Add(Me._cmdSentaku_1)
		Me.Frame1.Controls.Add(Me._cmdSentaku_2)
		Me.Frame1.Controls.Add(Me._cmdSentaku_3)
		Me.Frame1.Controls.Add(Me._cmdSentaku_4)
		Me.Frame1.Controls.Add(Me._cmdSentaku_5)
		Me.Frame1.Controls.Add(Me._cmdSentaku_6)
		Me.Frame1.Controls.Add(Me._cmdSentaku_7)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_1)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_2)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_3)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_4)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_5)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_6)
		Me.Frame1.Controls.Add(Me._cmdSakujyo_7)
		Me.Frame1.Controls.Add(Me._lblSouName_0)
		Me.Frame1.Controls.Add(Me._lblAtusa_0)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_0)
		Me.Frame1.Controls.Add(Me._lblNetudendo_0)
		Me.Frame1.Controls.Add(Me._lblSouName_1)
		Me.Frame1.Controls.Add(Me._lblAtusa_1)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_1)
		Me.Frame1.Controls.Add(Me._lblNetudendo_1)
		Me.Frame1.Controls.Add(Me._lblSouName_2)
		Me.Frame1.Controls.Add(Me._lblAtusa_2)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_2)
		Me.Frame1.Controls.Add(Me._lblNetudendo_2)
		Me.Frame1.Controls.Add(Me._lblSouName_3)
		Me.Frame1.Controls.Add(Me._lblAtusa_3)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_3)
		Me.Frame1.Controls.Add(Me._lblNetudendo_3)
		Me.Frame1.Controls.Add(Me._lblSouName_4)
		Me.Frame1.Controls.Add(Me._lblAtusa_4)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_4)
		Me.Frame1.Controls.Add(Me._lblNetudendo_4)
		Me.Frame1.Controls.Add(Me._lblSouName_5)
		Me.Frame1.Controls.Add(Me._lblAtusa_5)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_5)
		Me.Frame1.Controls.Add(Me._lblNetudendo_5)
		Me.Frame1.Controls.Add(Me._lblSouName_6)
		Me.Frame1.Controls.Add(Me._lblAtusa_6)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_6)
		Me.Frame1.Controls.Add(Me._lblNetudendo_6)
		Me.Frame1.Controls.Add(Me._lblSouName_7)
		Me.Frame1.Controls.Add(Me._lblAtusa_7)
		Me.Frame1.Controls.Add(Me._lblNetuyoryo_7)
		Me.Frame1.Controls.Add(Me._lblNetudendo_7)
		Me.Frame1.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Red
        Me.Frame1.Location = New System.Drawing.Point(241, 191)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(955, 520)
        Me.Frame1.TabIndex = 16
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "層構造"
		'
		'Label11
		'
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(299, 488)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(336, 27)
        Me.Label11.TabIndex = 107
		Me.Label11.Text = "＊作成した壁体は削除しないでください"
		'
		'Label10
		'
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(540, 411)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(291, 34)
        Me.Label10.TabIndex = 108
		Me.Label10.Text = "＊層数を確認してください"
		'
		'Label1
		'
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(475, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(399, 34)
        Me.Label1.TabIndex = 107
		Me.Label1.Text = "＊1層目から順番に入力してください"
		'
		'GroupBox2
		'
		Me.GroupBox2.BackColor = System.Drawing.Color.Azure
		Me.GroupBox2.Controls.Add(Me.txtSitunai)
		Me.GroupBox2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(183, 394)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
		Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(267, 54)
        Me.GroupBox2.TabIndex = 106
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "室内側熱伝達抵抗値(㎡・K/W)"
		'
		'txtSitunai
		'
		Me.txtSitunai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSitunai.Location = New System.Drawing.Point(36, 22)
        Me.txtSitunai.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSitunai.Name = "txtSitunai"
        Me.txtSitunai.Size = New System.Drawing.Size(57, 22)
        Me.txtSitunai.TabIndex = 0
		Me.txtSitunai.Text = "0.111"
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.Azure
		Me.GroupBox1.Controls.Add(Me.txtSitugai)
		Me.GroupBox1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(183, 14)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
		Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(267, 54)
        Me.GroupBox1.TabIndex = 105
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "室外側熱伝達抵抗値(㎡・K/W)"
		'
		'txtSitugai
		'
		Me.txtSitugai.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSitugai.Location = New System.Drawing.Point(35, 22)
        Me.txtSitugai.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSitugai.Name = "txtSitugai"
        Me.txtSitugai.Size = New System.Drawing.Size(59, 22)
        Me.txtSitugai.TabIndex = 0
		Me.txtSitugai.Text = "0.043"
		'
		'_txtAtusa_0
		'
		Me._txtAtusa_0.AcceptsReturn = True
        Me._txtAtusa_0.BackColor = System.Drawing.Color.Cyan
		Me._txtAtusa_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAtusa_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtAtusa_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtAtusa_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtAtusa.SetIndex(Me._txtAtusa_0, CType(0, Short))
        Me._txtAtusa_0.Location = New System.Drawing.Point(457, 76)
        Me._txtAtusa_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtAtusa_0.MaxLength = 9
		Me._txtAtusa_0.Name = "_txtAtusa_0"
		Me._txtAtusa_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_0.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_0.TabIndex = 72
		'
		'_txtNetuyoryo_0
		'
		Me._txtNetuyoryo_0.AcceptsReturn = True
        Me._txtNetuyoryo_0.BackColor = System.Drawing.Color.Cyan
		Me._txtNetuyoryo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuyoryo_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetuyoryo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetuyoryo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_0, CType(0, Short))
        Me._txtNetuyoryo_0.Location = New System.Drawing.Point(593, 75)
        Me._txtNetuyoryo_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuyoryo_0.MaxLength = 9
		Me._txtNetuyoryo_0.Name = "_txtNetuyoryo_0"
		Me._txtNetuyoryo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_0.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_0.TabIndex = 71
		'
		'_txtNetudendo_0
		'
		Me._txtNetudendo_0.AcceptsReturn = True
        Me._txtNetudendo_0.BackColor = System.Drawing.Color.Cyan
		Me._txtNetudendo_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetudendo_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetudendo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetudendo_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetudendo.SetIndex(Me._txtNetudendo_0, CType(0, Short))
        Me._txtNetudendo_0.Location = New System.Drawing.Point(764, 78)
        Me._txtNetudendo_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetudendo_0.MaxLength = 9
		Me._txtNetudendo_0.Name = "_txtNetudendo_0"
		Me._txtNetudendo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_0.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_0.TabIndex = 70
		'
		'_txtAtusa_1
		'
		Me._txtAtusa_1.AcceptsReturn = True
        Me._txtAtusa_1.BackColor = System.Drawing.Color.Cyan
		Me._txtAtusa_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAtusa_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtAtusa_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtAtusa_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtAtusa.SetIndex(Me._txtAtusa_1, CType(1, Short))
        Me._txtAtusa_1.Location = New System.Drawing.Point(457, 116)
        Me._txtAtusa_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtAtusa_1.MaxLength = 9
		Me._txtAtusa_1.Name = "_txtAtusa_1"
		Me._txtAtusa_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_1.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_1.TabIndex = 69
		'
		'_txtNetuyoryo_1
		'
		Me._txtNetuyoryo_1.AcceptsReturn = True
        Me._txtNetuyoryo_1.BackColor = System.Drawing.Color.Cyan
		Me._txtNetuyoryo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuyoryo_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetuyoryo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetuyoryo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_1, CType(1, Short))
        Me._txtNetuyoryo_1.Location = New System.Drawing.Point(595, 115)
        Me._txtNetuyoryo_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuyoryo_1.MaxLength = 9
		Me._txtNetuyoryo_1.Name = "_txtNetuyoryo_1"
		Me._txtNetuyoryo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_1.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_1.TabIndex = 68
		'
		'_txtNetudendo_1
		'
		Me._txtNetudendo_1.AcceptsReturn = True
        Me._txtNetudendo_1.BackColor = System.Drawing.Color.Cyan
		Me._txtNetudendo_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetudendo_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetudendo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetudendo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetudendo.SetIndex(Me._txtNetudendo_1, CType(1, Short))
        Me._txtNetudendo_1.Location = New System.Drawing.Point(764, 116)
        Me._txtNetudendo_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetudendo_1.MaxLength = 9
		Me._txtNetudendo_1.Name = "_txtNetudendo_1"
		Me._txtNetudendo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_1.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_1.TabIndex = 67
		'
		'_txtAtusa_2
		'
		Me._txtAtusa_2.AcceptsReturn = True
        Me._txtAtusa_2.BackColor = System.Drawing.Color.Cyan
		Me._txtAtusa_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAtusa_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtAtusa_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtAtusa_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtAtusa.SetIndex(Me._txtAtusa_2, CType(2, Short))
        Me._txtAtusa_2.Location = New System.Drawing.Point(457, 154)
        Me._txtAtusa_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtAtusa_2.MaxLength = 9
		Me._txtAtusa_2.Name = "_txtAtusa_2"
		Me._txtAtusa_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_2.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_2.TabIndex = 66
		'
		'txtSosu
		'
		Me.txtSosu.AcceptsReturn = True
		Me.txtSosu.BackColor = System.Drawing.SystemColors.Window
		Me.txtSosu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSosu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSosu.Location = New System.Drawing.Point(99, 29)
        Me.txtSosu.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSosu.MaxLength = 2
		Me.txtSosu.Name = "txtSosu"
		Me.txtSosu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSosu.Size = New System.Drawing.Size(32, 34)
        Me.txtSosu.TabIndex = 1
		'
		'_txtNetuyoryo_2
		'
		Me._txtNetuyoryo_2.AcceptsReturn = True
        Me._txtNetuyoryo_2.BackColor = System.Drawing.Color.Cyan
		Me._txtNetuyoryo_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuyoryo_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetuyoryo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetuyoryo_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_2, CType(2, Short))
        Me._txtNetuyoryo_2.Location = New System.Drawing.Point(593, 156)
        Me._txtNetuyoryo_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuyoryo_2.MaxLength = 9
		Me._txtNetuyoryo_2.Name = "_txtNetuyoryo_2"
		Me._txtNetuyoryo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_2.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_2.TabIndex = 65
		'
		'cmdRew
		'
		Me.cmdRew.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRew.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRew.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdRew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRew.Location = New System.Drawing.Point(299, 452)
        Me.cmdRew.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdRew.Name = "cmdRew"
		Me.cmdRew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRew.Size = New System.Drawing.Size(117, 35)
        Me.cmdRew.TabIndex = 6
		Me.cmdRew.Text = "<<戻る"
		Me.cmdRew.UseVisualStyleBackColor = False
		'
		'cmdFF
		'
		Me.cmdFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFF.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFF.Location = New System.Drawing.Point(424, 452)
        Me.cmdFF.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdFF.Name = "cmdFF"
		Me.cmdFF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdFF.Size = New System.Drawing.Size(140, 34)
        Me.cmdFF.TabIndex = 7
		Me.cmdFF.Text = "次の壁へ>>"
		Me.cmdFF.UseVisualStyleBackColor = False
		'
		'_txtNetudendo_2
		'
		Me._txtNetudendo_2.AcceptsReturn = True
        Me._txtNetudendo_2.BackColor = System.Drawing.Color.Cyan
		Me._txtNetudendo_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetudendo_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtNetudendo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtNetudendo_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtNetudendo.SetIndex(Me._txtNetudendo_2, CType(2, Short))
        Me._txtNetudendo_2.Location = New System.Drawing.Point(764, 154)
        Me._txtNetudendo_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetudendo_2.MaxLength = 9
		Me._txtNetudendo_2.Name = "_txtNetudendo_2"
		Me._txtNetudendo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_2.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_2.TabIndex = 64
		'
		'_txtAtusa_3
		'
		Me._txtAtusa_3.AcceptsReturn = True
        Me._txtAtusa_3.BackColor = System.Drawing.Color.Cyan
		Me._txtAtusa_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtAtusa_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._txtAtusa_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._txtAtusa_3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtAtusa.SetIndex(Me._txtAtusa_3, CType(3, Short))
        Me._txtAtusa_3.Location = New System.Drawing.Point(457, 192)
        Me._txtAtusa_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtAtusa_3.MaxLength = 9
		Me._txtAtusa_3.Name = "_txtAtusa_3"
		Me._txtAtusa_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_3.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_3.TabIndex = 63
		'
		'lblRec
		'
		Me.lblRec.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lblRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblRec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRec.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblRec.ForeColor = System.Drawing.Color.Blue
        Me.lblRec.Location = New System.Drawing.Point(183, 456)
        Me.lblRec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblRec.Name = "lblRec"
		Me.lblRec.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRec.Size = New System.Drawing.Size(108, 31)
        Me.lblRec.TabIndex = 5
		Me.lblRec.Text = "00/50"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(33, 36)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(59, 21)
        Me.Label2.TabIndex = 2
		Me.Label2.Text = "層数"
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAdd.Location = New System.Drawing.Point(572, 452)
        Me.cmdAdd.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAdd.Size = New System.Drawing.Size(108, 35)
        Me.cmdAdd.TabIndex = 4
		Me.cmdAdd.Text = "登録"
		Me.cmdAdd.UseVisualStyleBackColor = False
        '
        '_txtNetuyoryo_3
        '
        Me._txtNetuyoryo_3.AcceptsReturn = True
        Me._txtNetuyoryo_3.BackColor = System.Drawing.Color.Cyan
        Me._txtNetuyoryo_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetuyoryo_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetuyoryo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetuyoryo_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_3, CType(3, Short))
        Me._txtNetuyoryo_3.Location = New System.Drawing.Point(593, 194)
        Me._txtNetuyoryo_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetuyoryo_3.MaxLength = 9
        Me._txtNetuyoryo_3.Name = "_txtNetuyoryo_3"
        Me._txtNetuyoryo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_3.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_3.TabIndex = 62
        '
        '_txtNetudendo_3
        '
        Me._txtNetudendo_3.AcceptsReturn = True
        Me._txtNetudendo_3.BackColor = System.Drawing.Color.Cyan
        Me._txtNetudendo_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetudendo_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetudendo_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetudendo_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetudendo.SetIndex(Me._txtNetudendo_3, CType(3, Short))
        Me._txtNetudendo_3.Location = New System.Drawing.Point(764, 191)
        Me._txtNetudendo_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetudendo_3.MaxLength = 9
        Me._txtNetudendo_3.Name = "_txtNetudendo_3"
        Me._txtNetudendo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_3.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_3.TabIndex = 61
        '
        '_txtAtusa_4
        '
        Me._txtAtusa_4.AcceptsReturn = True
        Me._txtAtusa_4.BackColor = System.Drawing.Color.Cyan
        Me._txtAtusa_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAtusa_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtAtusa_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtAtusa_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAtusa.SetIndex(Me._txtAtusa_4, CType(4, Short))
        Me._txtAtusa_4.Location = New System.Drawing.Point(457, 233)
        Me._txtAtusa_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txtAtusa_4.MaxLength = 9
        Me._txtAtusa_4.Name = "_txtAtusa_4"
        Me._txtAtusa_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_4.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_4.TabIndex = 60
        '
        '_txtNetuyoryo_4
        '
        Me._txtNetuyoryo_4.AcceptsReturn = True
        Me._txtNetuyoryo_4.BackColor = System.Drawing.Color.Cyan
        Me._txtNetuyoryo_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetuyoryo_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetuyoryo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetuyoryo_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_4, CType(4, Short))
        Me._txtNetuyoryo_4.Location = New System.Drawing.Point(596, 234)
        Me._txtNetuyoryo_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetuyoryo_4.MaxLength = 9
        Me._txtNetuyoryo_4.Name = "_txtNetuyoryo_4"
        Me._txtNetuyoryo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_4.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_4.TabIndex = 59
        '
        '_txtNetudendo_4
        '
        Me._txtNetudendo_4.AcceptsReturn = True
        Me._txtNetudendo_4.BackColor = System.Drawing.Color.Cyan
        Me._txtNetudendo_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetudendo_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetudendo_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetudendo_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetudendo.SetIndex(Me._txtNetudendo_4, CType(4, Short))
        Me._txtNetudendo_4.Location = New System.Drawing.Point(764, 234)
        Me._txtNetudendo_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetudendo_4.MaxLength = 9
        Me._txtNetudendo_4.Name = "_txtNetudendo_4"
        Me._txtNetudendo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_4.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_4.TabIndex = 58
        '
        '_txtAtusa_5
        '
        Me._txtAtusa_5.AcceptsReturn = True
        Me._txtAtusa_5.BackColor = System.Drawing.Color.Cyan
        Me._txtAtusa_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAtusa_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtAtusa_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtAtusa_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAtusa.SetIndex(Me._txtAtusa_5, CType(5, Short))
        Me._txtAtusa_5.Location = New System.Drawing.Point(457, 274)
        Me._txtAtusa_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txtAtusa_5.MaxLength = 9
        Me._txtAtusa_5.Name = "_txtAtusa_5"
        Me._txtAtusa_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_5.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_5.TabIndex = 57
        '
        '_txtNetuyoryo_5
        '
        Me._txtNetuyoryo_5.AcceptsReturn = True
        Me._txtNetuyoryo_5.BackColor = System.Drawing.Color.Cyan
        Me._txtNetuyoryo_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetuyoryo_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetuyoryo_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetuyoryo_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_5, CType(5, Short))
        Me._txtNetuyoryo_5.Location = New System.Drawing.Point(596, 276)
        Me._txtNetuyoryo_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetuyoryo_5.MaxLength = 9
        Me._txtNetuyoryo_5.Name = "_txtNetuyoryo_5"
        Me._txtNetuyoryo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_5.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_5.TabIndex = 56
        '
        '_txtNetudendo_5
        '
        Me._txtNetudendo_5.AcceptsReturn = True
        Me._txtNetudendo_5.BackColor = System.Drawing.Color.Cyan
        Me._txtNetudendo_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetudendo_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetudendo_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetudendo_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetudendo.SetIndex(Me._txtNetudendo_5, CType(5, Short))
        Me._txtNetudendo_5.Location = New System.Drawing.Point(764, 276)
        Me._txtNetudendo_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetudendo_5.MaxLength = 9
        Me._txtNetudendo_5.Name = "_txtNetudendo_5"
        Me._txtNetudendo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_5.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_5.TabIndex = 55
        '
        '_txtAtusa_6
        '
        Me._txtAtusa_6.AcceptsReturn = True
        Me._txtAtusa_6.BackColor = System.Drawing.Color.Cyan
        Me._txtAtusa_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAtusa_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtAtusa_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtAtusa_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAtusa.SetIndex(Me._txtAtusa_6, CType(6, Short))
        Me._txtAtusa_6.Location = New System.Drawing.Point(457, 310)
        Me._txtAtusa_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txtAtusa_6.MaxLength = 9
        Me._txtAtusa_6.Name = "_txtAtusa_6"
        Me._txtAtusa_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_6.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_6.TabIndex = 54
        '
        '_txtNetuyoryo_6
        '
        Me._txtNetuyoryo_6.AcceptsReturn = True
        Me._txtNetuyoryo_6.BackColor = System.Drawing.Color.Cyan
        Me._txtNetuyoryo_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetuyoryo_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetuyoryo_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetuyoryo_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_6, CType(6, Short))
        Me._txtNetuyoryo_6.Location = New System.Drawing.Point(596, 314)
        Me._txtNetuyoryo_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetuyoryo_6.MaxLength = 9
        Me._txtNetuyoryo_6.Name = "_txtNetuyoryo_6"
        Me._txtNetuyoryo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_6.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_6.TabIndex = 53
        '
        '_txtNetudendo_6
        '
        Me._txtNetudendo_6.AcceptsReturn = True
        Me._txtNetudendo_6.BackColor = System.Drawing.Color.Cyan
        Me._txtNetudendo_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetudendo_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetudendo_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetudendo_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetudendo.SetIndex(Me._txtNetudendo_6, CType(6, Short))
        Me._txtNetudendo_6.Location = New System.Drawing.Point(764, 312)
        Me._txtNetudendo_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetudendo_6.MaxLength = 9
        Me._txtNetudendo_6.Name = "_txtNetudendo_6"
        Me._txtNetudendo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_6.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_6.TabIndex = 52
        '
        '_txtAtusa_7
        '
        Me._txtAtusa_7.AcceptsReturn = True
        Me._txtAtusa_7.BackColor = System.Drawing.Color.Cyan
        Me._txtAtusa_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtAtusa_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtAtusa_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtAtusa_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAtusa.SetIndex(Me._txtAtusa_7, CType(7, Short))
        Me._txtAtusa_7.Location = New System.Drawing.Point(457, 351)
        Me._txtAtusa_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txtAtusa_7.MaxLength = 9
        Me._txtAtusa_7.Name = "_txtAtusa_7"
        Me._txtAtusa_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtAtusa_7.Size = New System.Drawing.Size(85, 24)
        Me._txtAtusa_7.TabIndex = 51
        '
        '_txtNetuyoryo_7
        '
        Me._txtNetuyoryo_7.AcceptsReturn = True
        Me._txtNetuyoryo_7.BackColor = System.Drawing.Color.Cyan
        Me._txtNetuyoryo_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetuyoryo_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetuyoryo_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetuyoryo_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetuyoryo.SetIndex(Me._txtNetuyoryo_7, CType(7, Short))
        Me._txtNetuyoryo_7.Location = New System.Drawing.Point(596, 352)
        Me._txtNetuyoryo_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetuyoryo_7.MaxLength = 9
        Me._txtNetuyoryo_7.Name = "_txtNetuyoryo_7"
        Me._txtNetuyoryo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetuyoryo_7.Size = New System.Drawing.Size(85, 24)
        Me._txtNetuyoryo_7.TabIndex = 50
        '
        '_txtNetudendo_7
        '
        Me._txtNetudendo_7.AcceptsReturn = True
        Me._txtNetudendo_7.BackColor = System.Drawing.Color.Cyan
        Me._txtNetudendo_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtNetudendo_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtNetudendo_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtNetudendo_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNetudendo.SetIndex(Me._txtNetudendo_7, CType(7, Short))
        Me._txtNetudendo_7.Location = New System.Drawing.Point(764, 351)
        Me._txtNetudendo_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txtNetudendo_7.MaxLength = 9
        Me._txtNetudendo_7.Name = "_txtNetudendo_7"
        Me._txtNetudendo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtNetudendo_7.Size = New System.Drawing.Size(85, 24)
        Me._txtNetudendo_7.TabIndex = 49
        '
        '_txtSouname_0
        '
        Me._txtSouname_0.AcceptsReturn = True
        Me._txtSouname_0.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_0, CType(0, Short))
        Me._txtSouname_0.Location = New System.Drawing.Point(171, 75)
        Me._txtSouname_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_0.MaxLength = 15
        Me._txtSouname_0.Name = "_txtSouname_0"
        Me._txtSouname_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_0.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_0.TabIndex = 48
        '
        '_txtSouname_1
        '
        Me._txtSouname_1.AcceptsReturn = True
        Me._txtSouname_1.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_1, CType(1, Short))
        Me._txtSouname_1.Location = New System.Drawing.Point(171, 116)
        Me._txtSouname_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_1.MaxLength = 15
        Me._txtSouname_1.Name = "_txtSouname_1"
        Me._txtSouname_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_1.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_1.TabIndex = 47
        '
        '_txtSouname_2
        '
        Me._txtSouname_2.AcceptsReturn = True
        Me._txtSouname_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._txtSouname_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_2, CType(2, Short))
        Me._txtSouname_2.Location = New System.Drawing.Point(171, 154)
        Me._txtSouname_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_2.MaxLength = 15
        Me._txtSouname_2.Name = "_txtSouname_2"
        Me._txtSouname_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_2.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_2.TabIndex = 46
        '
        '_txtSouname_3
        '
        Me._txtSouname_3.AcceptsReturn = True
        Me._txtSouname_3.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_3, CType(3, Short))
        Me._txtSouname_3.Location = New System.Drawing.Point(171, 194)
        Me._txtSouname_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_3.MaxLength = 15
        Me._txtSouname_3.Name = "_txtSouname_3"
        Me._txtSouname_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_3.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_3.TabIndex = 45
        '
        '_txtSouname_4
        '
        Me._txtSouname_4.AcceptsReturn = True
        Me._txtSouname_4.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_4, CType(4, Short))
        Me._txtSouname_4.Location = New System.Drawing.Point(171, 229)
        Me._txtSouname_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_4.MaxLength = 15
        Me._txtSouname_4.Name = "_txtSouname_4"
        Me._txtSouname_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_4.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_4.TabIndex = 44
        '
        '_txtSouname_5
        '
        Me._txtSouname_5.AcceptsReturn = True
        Me._txtSouname_5.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_5, CType(5, Short))
        Me._txtSouname_5.Location = New System.Drawing.Point(171, 272)
        Me._txtSouname_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_5.MaxLength = 15
        Me._txtSouname_5.Name = "_txtSouname_5"
        Me._txtSouname_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_5.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_5.TabIndex = 43
        '
        '_txtSouname_6
        '
        Me._txtSouname_6.AcceptsReturn = True
        Me._txtSouname_6.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_6, CType(6, Short))
        Me._txtSouname_6.Location = New System.Drawing.Point(171, 312)
        Me._txtSouname_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_6.MaxLength = 15
        Me._txtSouname_6.Name = "_txtSouname_6"
        Me._txtSouname_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_6.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_6.TabIndex = 42
        '
        '_txtSouname_7
        '
        Me._txtSouname_7.AcceptsReturn = True
        Me._txtSouname_7.BackColor = System.Drawing.Color.Cyan
        Me._txtSouname_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSouname_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSouname_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtSouname_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSouname.SetIndex(Me._txtSouname_7, CType(7, Short))
        Me._txtSouname_7.Location = New System.Drawing.Point(171, 351)
        Me._txtSouname_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSouname_7.MaxLength = 15
        Me._txtSouname_7.Name = "_txtSouname_7"
        Me._txtSouname_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSouname_7.Size = New System.Drawing.Size(235, 24)
        Me._txtSouname_7.TabIndex = 41
        '
        '_txtSoNameEisu_0
        '
        Me._txtSoNameEisu_0.AcceptsReturn = True
        Me._txtSoNameEisu_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_0, CType(0, Short))
        Me._txtSoNameEisu_0.Location = New System.Drawing.Point(171, 89)
        Me._txtSoNameEisu_0.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_0.MaxLength = 20
        Me._txtSoNameEisu_0.Name = "_txtSoNameEisu_0"
        Me._txtSoNameEisu_0.ReadOnly = True
        Me._txtSoNameEisu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_0.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_0.TabIndex = 40
        '
        '_txtSoNameEisu_1
        '
        Me._txtSoNameEisu_1.AcceptsReturn = True
        Me._txtSoNameEisu_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_1, CType(1, Short))
        Me._txtSoNameEisu_1.Location = New System.Drawing.Point(171, 122)
        Me._txtSoNameEisu_1.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_1.MaxLength = 20
        Me._txtSoNameEisu_1.Name = "_txtSoNameEisu_1"
        Me._txtSoNameEisu_1.ReadOnly = True
        Me._txtSoNameEisu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_1.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_1.TabIndex = 39
        '
        '_txtSoNameEisu_2
        '
        Me._txtSoNameEisu_2.AcceptsReturn = True
        Me._txtSoNameEisu_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_2, CType(2, Short))
        Me._txtSoNameEisu_2.Location = New System.Drawing.Point(171, 168)
        Me._txtSoNameEisu_2.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_2.MaxLength = 20
        Me._txtSoNameEisu_2.Name = "_txtSoNameEisu_2"
        Me._txtSoNameEisu_2.ReadOnly = True
        Me._txtSoNameEisu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_2.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_2.TabIndex = 38
        '
        '_txtSoNameEisu_3
        '
        Me._txtSoNameEisu_3.AcceptsReturn = True
        Me._txtSoNameEisu_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_3, CType(3, Short))
        Me._txtSoNameEisu_3.Location = New System.Drawing.Point(171, 211)
        Me._txtSoNameEisu_3.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_3.MaxLength = 20
        Me._txtSoNameEisu_3.Name = "_txtSoNameEisu_3"
        Me._txtSoNameEisu_3.ReadOnly = True
        Me._txtSoNameEisu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_3.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_3.TabIndex = 37
        '
        '_txtSoNameEisu_4
        '
        Me._txtSoNameEisu_4.AcceptsReturn = True
        Me._txtSoNameEisu_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_4, CType(4, Short))
        Me._txtSoNameEisu_4.Location = New System.Drawing.Point(171, 248)
        Me._txtSoNameEisu_4.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_4.MaxLength = 20
        Me._txtSoNameEisu_4.Name = "_txtSoNameEisu_4"
        Me._txtSoNameEisu_4.ReadOnly = True
        Me._txtSoNameEisu_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_4.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_4.TabIndex = 36
        '
        '_txtSoNameEisu_5
        '
        Me._txtSoNameEisu_5.AcceptsReturn = True
        Me._txtSoNameEisu_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_5, CType(5, Short))
        Me._txtSoNameEisu_5.Location = New System.Drawing.Point(171, 280)
        Me._txtSoNameEisu_5.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_5.MaxLength = 20
        Me._txtSoNameEisu_5.Name = "_txtSoNameEisu_5"
        Me._txtSoNameEisu_5.ReadOnly = True
        Me._txtSoNameEisu_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_5.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_5.TabIndex = 35
        '
        '_txtSoNameEisu_6
        '
        Me._txtSoNameEisu_6.AcceptsReturn = True
        Me._txtSoNameEisu_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_6, CType(6, Short))
        Me._txtSoNameEisu_6.Location = New System.Drawing.Point(171, 326)
        Me._txtSoNameEisu_6.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_6.MaxLength = 20
        Me._txtSoNameEisu_6.Name = "_txtSoNameEisu_6"
        Me._txtSoNameEisu_6.ReadOnly = True
        Me._txtSoNameEisu_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_6.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_6.TabIndex = 34
        '
        '_txtSoNameEisu_7
        '
        Me._txtSoNameEisu_7.AcceptsReturn = True
        Me._txtSoNameEisu_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._txtSoNameEisu_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._txtSoNameEisu_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtSoNameEisu_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._txtSoNameEisu_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSoNameEisu.SetIndex(Me._txtSoNameEisu_7, CType(7, Short))
        Me._txtSoNameEisu_7.Location = New System.Drawing.Point(171, 361)
        Me._txtSoNameEisu_7.Margin = New System.Windows.Forms.Padding(4)
        Me._txtSoNameEisu_7.MaxLength = 20
        Me._txtSoNameEisu_7.Name = "_txtSoNameEisu_7"
        Me._txtSoNameEisu_7.ReadOnly = True
        Me._txtSoNameEisu_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtSoNameEisu_7.Size = New System.Drawing.Size(235, 24)
        Me._txtSoNameEisu_7.TabIndex = 33
		'
		'_cmdSentaku_0
		'
		Me._cmdSentaku_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_0.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_0, CType(0, Short))
        Me._cmdSentaku_0.Location = New System.Drawing.Point(11, 72)
        Me._cmdSentaku_0.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_0.Name = "_cmdSentaku_0"
		Me._cmdSentaku_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_0.Size = New System.Drawing.Size(125, 32)
        Me._cmdSentaku_0.TabIndex = 32
		Me._cmdSentaku_0.Text = "１層部材選択"
		Me._cmdSentaku_0.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_0
		'
		Me._cmdSakujyo_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_0.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_0, CType(0, Short))
        Me._cmdSakujyo_0.Location = New System.Drawing.Point(859, 72)
        Me._cmdSakujyo_0.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_0.Name = "_cmdSakujyo_0"
		Me._cmdSakujyo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_0.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_0.TabIndex = 31
		Me._cmdSakujyo_0.Text = "1行削除"
		Me._cmdSakujyo_0.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_1
		'
		Me._cmdSentaku_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_1, CType(1, Short))
        Me._cmdSentaku_1.Location = New System.Drawing.Point(11, 108)
        Me._cmdSentaku_1.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_1.Name = "_cmdSentaku_1"
		Me._cmdSentaku_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_1.Size = New System.Drawing.Size(121, 32)
        Me._cmdSentaku_1.TabIndex = 30
		Me._cmdSentaku_1.Text = "2層部材選択"
		Me._cmdSentaku_1.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_2
		'
		Me._cmdSentaku_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_2, CType(2, Short))
        Me._cmdSentaku_2.Location = New System.Drawing.Point(11, 149)
        Me._cmdSentaku_2.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_2.Name = "_cmdSentaku_2"
		Me._cmdSentaku_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_2.Size = New System.Drawing.Size(121, 32)
        Me._cmdSentaku_2.TabIndex = 29
		Me._cmdSentaku_2.Text = "3層部材選択"
		Me._cmdSentaku_2.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_3
		'
		Me._cmdSentaku_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_3, CType(3, Short))
        Me._cmdSentaku_3.Location = New System.Drawing.Point(13, 190)
        Me._cmdSentaku_3.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_3.Name = "_cmdSentaku_3"
		Me._cmdSentaku_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_3.Size = New System.Drawing.Size(115, 32)
        Me._cmdSentaku_3.TabIndex = 28
		Me._cmdSentaku_3.Text = "4層部材選択"
		Me._cmdSentaku_3.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_4
		'
		Me._cmdSentaku_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_4, CType(4, Short))
        Me._cmdSentaku_4.Location = New System.Drawing.Point(13, 229)
        Me._cmdSentaku_4.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_4.Name = "_cmdSentaku_4"
		Me._cmdSentaku_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_4.Size = New System.Drawing.Size(115, 32)
        Me._cmdSentaku_4.TabIndex = 27
		Me._cmdSentaku_4.Text = "5層部材選択"
		Me._cmdSentaku_4.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_5
		'
		Me._cmdSentaku_5.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_5, CType(5, Short))
        Me._cmdSentaku_5.Location = New System.Drawing.Point(11, 268)
        Me._cmdSentaku_5.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_5.Name = "_cmdSentaku_5"
		Me._cmdSentaku_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_5.Size = New System.Drawing.Size(115, 30)
        Me._cmdSentaku_5.TabIndex = 26
		Me._cmdSentaku_5.Text = "6層部材選択"
		Me._cmdSentaku_5.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_6
		'
		Me._cmdSentaku_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_6, CType(6, Short))
        Me._cmdSentaku_6.Location = New System.Drawing.Point(13, 307)
        Me._cmdSentaku_6.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_6.Name = "_cmdSentaku_6"
		Me._cmdSentaku_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_6.Size = New System.Drawing.Size(111, 32)
        Me._cmdSentaku_6.TabIndex = 25
		Me._cmdSentaku_6.Text = "7層部材選択"
		Me._cmdSentaku_6.UseVisualStyleBackColor = False
		'
		'_cmdSentaku_7
		'
		Me._cmdSentaku_7.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSentaku_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_7, CType(7, Short))
        Me._cmdSentaku_7.Location = New System.Drawing.Point(11, 346)
        Me._cmdSentaku_7.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_7.Name = "_cmdSentaku_7"
		Me._cmdSentaku_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSentaku_7.Size = New System.Drawing.Size(115, 32)
        Me._cmdSentaku_7.TabIndex = 24
		Me._cmdSentaku_7.Text = "8層部材選択"
		Me._cmdSentaku_7.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_1
		'
		Me._cmdSakujyo_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_1, CType(1, Short))
        Me._cmdSakujyo_1.Location = New System.Drawing.Point(859, 108)
        Me._cmdSakujyo_1.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_1.Name = "_cmdSakujyo_1"
		Me._cmdSakujyo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_1.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_1.TabIndex = 23
		Me._cmdSakujyo_1.Text = "1行削除"
		Me._cmdSakujyo_1.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_2
		'
		Me._cmdSakujyo_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_2.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_2, CType(2, Short))
        Me._cmdSakujyo_2.Location = New System.Drawing.Point(859, 148)
        Me._cmdSakujyo_2.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_2.Name = "_cmdSakujyo_2"
		Me._cmdSakujyo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_2.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_2.TabIndex = 22
		Me._cmdSakujyo_2.Text = "1行削除"
		Me._cmdSakujyo_2.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_3
		'
		Me._cmdSakujyo_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_3, CType(3, Short))
        Me._cmdSakujyo_3.Location = New System.Drawing.Point(859, 191)
        Me._cmdSakujyo_3.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_3.Name = "_cmdSakujyo_3"
		Me._cmdSakujyo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_3.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_3.TabIndex = 21
		Me._cmdSakujyo_3.Text = "1行削除"
		Me._cmdSakujyo_3.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_4
		'
		Me._cmdSakujyo_4.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_4.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_4, CType(4, Short))
        Me._cmdSakujyo_4.Location = New System.Drawing.Point(859, 235)
        Me._cmdSakujyo_4.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_4.Name = "_cmdSakujyo_4"
		Me._cmdSakujyo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_4.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_4.TabIndex = 20
		Me._cmdSakujyo_4.Text = "1行削除"
		Me._cmdSakujyo_4.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_5
		'
		Me._cmdSakujyo_5.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_5, CType(5, Short))
        Me._cmdSakujyo_5.Location = New System.Drawing.Point(859, 275)
        Me._cmdSakujyo_5.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_5.Name = "_cmdSakujyo_5"
		Me._cmdSakujyo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_5.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_5.TabIndex = 19
		Me._cmdSakujyo_5.Text = "1行削除"
		Me._cmdSakujyo_5.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_6
		'
		Me._cmdSakujyo_6.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_6.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_6, CType(6, Short))
        Me._cmdSakujyo_6.Location = New System.Drawing.Point(859, 311)
        Me._cmdSakujyo_6.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_6.Name = "_cmdSakujyo_6"
		Me._cmdSakujyo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_6.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_6.TabIndex = 18
		Me._cmdSakujyo_6.Text = "1行削除"
		Me._cmdSakujyo_6.UseVisualStyleBackColor = False
		'
		'_cmdSakujyo_7
		'
		Me._cmdSakujyo_7.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSakujyo_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSakujyo_7.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._cmdSakujyo_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSakujyo.SetIndex(Me._cmdSakujyo_7, CType(7, Short))
        Me._cmdSakujyo_7.Location = New System.Drawing.Point(859, 349)
        Me._cmdSakujyo_7.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSakujyo_7.Name = "_cmdSakujyo_7"
		Me._cmdSakujyo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSakujyo_7.Size = New System.Drawing.Size(92, 30)
        Me._cmdSakujyo_7.TabIndex = 17
		Me._cmdSakujyo_7.Text = "1行削除"
		Me._cmdSakujyo_7.UseVisualStyleBackColor = False
		'
		'_lblSouName_0
		'
        Me._lblSouName_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_0.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_0, CType(0, Short))
        Me._lblSouName_0.Location = New System.Drawing.Point(133, 79)
        Me._lblSouName_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_0.Name = "_lblSouName_0"
		Me._lblSouName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_0.Size = New System.Drawing.Size(44, 26)
        Me._lblSouName_0.TabIndex = 104
		Me._lblSouName_0.Text = "名称"
		'
		'_lblAtusa_0
		'
		Me._lblAtusa_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_0.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_0, CType(0, Short))
        Me._lblAtusa_0.Location = New System.Drawing.Point(415, 79)
        Me._lblAtusa_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_0.Name = "_lblAtusa_0"
		Me._lblAtusa_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_0.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_0.TabIndex = 103
		Me._lblAtusa_0.Text = "厚さ"
		'
		'_lblNetuyoryo_0
		'
		Me._lblNetuyoryo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_0.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_0, CType(0, Short))
        Me._lblNetuyoryo_0.Location = New System.Drawing.Point(540, 79)
        Me._lblNetuyoryo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_0.Name = "_lblNetuyoryo_0"
		Me._lblNetuyoryo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_0.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_0.TabIndex = 102
		Me._lblNetuyoryo_0.Text = "熱容量"
		'
		'_lblNetudendo_0
		'
		Me._lblNetudendo_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_0.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_0, CType(0, Short))
        Me._lblNetudendo_0.Location = New System.Drawing.Point(688, 78)
        Me._lblNetudendo_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_0.Name = "_lblNetudendo_0"
		Me._lblNetudendo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_0.Size = New System.Drawing.Size(80, 26)
        Me._lblNetudendo_0.TabIndex = 101
		Me._lblNetudendo_0.Text = "熱伝導率"
		'
		'_lblSouName_1
		'
		Me._lblSouName_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_1.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_1, CType(1, Short))
        Me._lblSouName_1.Location = New System.Drawing.Point(131, 120)
        Me._lblSouName_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_1.Name = "_lblSouName_1"
		Me._lblSouName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_1.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_1.TabIndex = 100
		Me._lblSouName_1.Text = "名称"
		'
		'_lblAtusa_1
		'
		Me._lblAtusa_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_1.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_1, CType(1, Short))
        Me._lblAtusa_1.Location = New System.Drawing.Point(415, 122)
        Me._lblAtusa_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_1.Name = "_lblAtusa_1"
		Me._lblAtusa_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_1.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_1.TabIndex = 99
		Me._lblAtusa_1.Text = "厚さ"
		'
		'_lblNetuyoryo_1
		'
		Me._lblNetuyoryo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_1.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_1, CType(1, Short))
        Me._lblNetuyoryo_1.Location = New System.Drawing.Point(540, 120)
        Me._lblNetuyoryo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_1.Name = "_lblNetuyoryo_1"
		Me._lblNetuyoryo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_1.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_1.TabIndex = 98
		Me._lblNetuyoryo_1.Text = "熱容量"
		'
		'_lblNetudendo_1
		'
		Me._lblNetudendo_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_1.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_1, CType(1, Short))
        Me._lblNetudendo_1.Location = New System.Drawing.Point(688, 120)
        Me._lblNetudendo_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_1.Name = "_lblNetudendo_1"
		Me._lblNetudendo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_1.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_1.TabIndex = 97
		Me._lblNetudendo_1.Text = "熱伝導率"
		'
		'_lblSouName_2
		'
		Me._lblSouName_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_2, CType(2, Short))
        Me._lblSouName_2.Location = New System.Drawing.Point(131, 160)
        Me._lblSouName_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_2.Name = "_lblSouName_2"
		Me._lblSouName_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_2.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_2.TabIndex = 96
		Me._lblSouName_2.Text = "名称"
		'
		'_lblAtusa_2
		'
		Me._lblAtusa_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_2, CType(2, Short))
        Me._lblAtusa_2.Location = New System.Drawing.Point(415, 160)
        Me._lblAtusa_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_2.Name = "_lblAtusa_2"
		Me._lblAtusa_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_2.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_2.TabIndex = 95
		Me._lblAtusa_2.Text = "厚さ"
		'
		'_lblNetuyoryo_2
		'
		Me._lblNetuyoryo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_2, CType(2, Short))
        Me._lblNetuyoryo_2.Location = New System.Drawing.Point(540, 161)
        Me._lblNetuyoryo_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_2.Name = "_lblNetuyoryo_2"
		Me._lblNetuyoryo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_2.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_2.TabIndex = 94
		Me._lblNetuyoryo_2.Text = "熱容量"
		'
		'_lblNetudendo_2
		'
		Me._lblNetudendo_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_2, CType(2, Short))
        Me._lblNetudendo_2.Location = New System.Drawing.Point(688, 160)
        Me._lblNetudendo_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_2.Name = "_lblNetudendo_2"
		Me._lblNetudendo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_2.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_2.TabIndex = 93
		Me._lblNetudendo_2.Text = "熱伝導率"
		'
		'_lblSouName_3
		'
		Me._lblSouName_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_3.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_3, CType(3, Short))
        Me._lblSouName_3.Location = New System.Drawing.Point(133, 204)
        Me._lblSouName_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_3.Name = "_lblSouName_3"
		Me._lblSouName_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_3.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_3.TabIndex = 92
		Me._lblSouName_3.Text = "名称"
		'
		'_lblAtusa_3
		'
		Me._lblAtusa_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_3.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_3, CType(3, Short))
        Me._lblAtusa_3.Location = New System.Drawing.Point(415, 196)
        Me._lblAtusa_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_3.Name = "_lblAtusa_3"
		Me._lblAtusa_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_3.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_3.TabIndex = 91
		Me._lblAtusa_3.Text = "厚さ"
		'
		'_lblNetuyoryo_3
		'
		Me._lblNetuyoryo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_3.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_3, CType(3, Short))
        Me._lblNetuyoryo_3.Location = New System.Drawing.Point(540, 198)
        Me._lblNetuyoryo_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_3.Name = "_lblNetuyoryo_3"
		Me._lblNetuyoryo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_3.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_3.TabIndex = 90
		Me._lblNetuyoryo_3.Text = "熱容量"
		'
		'_lblNetudendo_3
		'
		Me._lblNetudendo_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_3.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_3, CType(3, Short))
        Me._lblNetudendo_3.Location = New System.Drawing.Point(688, 198)
        Me._lblNetudendo_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_3.Name = "_lblNetudendo_3"
		Me._lblNetudendo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_3.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_3.TabIndex = 89
		Me._lblNetudendo_3.Text = "熱伝導率"
		'
		'_lblSouName_4
		'
		Me._lblSouName_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_4, CType(4, Short))
        Me._lblSouName_4.Location = New System.Drawing.Point(133, 239)
        Me._lblSouName_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_4.Name = "_lblSouName_4"
		Me._lblSouName_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_4.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_4.TabIndex = 88
		Me._lblSouName_4.Text = "名称"
		'
		'_lblAtusa_4
		'
		Me._lblAtusa_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_4, CType(4, Short))
        Me._lblAtusa_4.Location = New System.Drawing.Point(415, 234)
        Me._lblAtusa_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_4.Name = "_lblAtusa_4"
		Me._lblAtusa_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_4.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_4.TabIndex = 87
		Me._lblAtusa_4.Text = "厚さ"
		'
		'_lblNetuyoryo_4
		'
		Me._lblNetuyoryo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_4, CType(4, Short))
        Me._lblNetuyoryo_4.Location = New System.Drawing.Point(540, 234)
        Me._lblNetuyoryo_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_4.Name = "_lblNetuyoryo_4"
		Me._lblNetuyoryo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_4.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_4.TabIndex = 86
		Me._lblNetuyoryo_4.Text = "熱容量"
		'
		'_lblNetudendo_4
		'
		Me._lblNetudendo_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_4.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_4, CType(4, Short))
        Me._lblNetudendo_4.Location = New System.Drawing.Point(689, 235)
        Me._lblNetudendo_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_4.Name = "_lblNetudendo_4"
		Me._lblNetudendo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_4.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_4.TabIndex = 85
		Me._lblNetudendo_4.Text = "熱伝導率"
		'
		'_lblSouName_5
		'
		Me._lblSouName_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_5, CType(5, Short))
        Me._lblSouName_5.Location = New System.Drawing.Point(131, 275)
        Me._lblSouName_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_5.Name = "_lblSouName_5"
		Me._lblSouName_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_5.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_5.TabIndex = 84
		Me._lblSouName_5.Text = "名称"
		'
		'_lblAtusa_5
		'
		Me._lblAtusa_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_5, CType(5, Short))
        Me._lblAtusa_5.Location = New System.Drawing.Point(415, 275)
        Me._lblAtusa_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_5.Name = "_lblAtusa_5"
		Me._lblAtusa_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_5.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_5.TabIndex = 83
		Me._lblAtusa_5.Text = "厚さ"
		'
		'_lblNetuyoryo_5
		'
		Me._lblNetuyoryo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_5, CType(5, Short))
        Me._lblNetuyoryo_5.Location = New System.Drawing.Point(541, 280)
        Me._lblNetuyoryo_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_5.Name = "_lblNetuyoryo_5"
		Me._lblNetuyoryo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_5.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_5.TabIndex = 82
		Me._lblNetuyoryo_5.Text = "熱容量"
		'
		'_lblNetudendo_5
		'
		Me._lblNetudendo_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_5.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_5, CType(5, Short))
        Me._lblNetudendo_5.Location = New System.Drawing.Point(688, 279)
        Me._lblNetudendo_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_5.Name = "_lblNetudendo_5"
		Me._lblNetudendo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_5.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_5.TabIndex = 81
		Me._lblNetudendo_5.Text = "熱伝導率"
		'
		'_lblSouName_6
		'
		Me._lblSouName_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_6, CType(6, Short))
        Me._lblSouName_6.Location = New System.Drawing.Point(131, 316)
        Me._lblSouName_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_6.Name = "_lblSouName_6"
		Me._lblSouName_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_6.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_6.TabIndex = 80
		Me._lblSouName_6.Text = "名称"
		'
		'_lblAtusa_6
		'
		Me._lblAtusa_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_6, CType(6, Short))
        Me._lblAtusa_6.Location = New System.Drawing.Point(415, 311)
        Me._lblAtusa_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_6.Name = "_lblAtusa_6"
		Me._lblAtusa_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_6.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_6.TabIndex = 79
		Me._lblAtusa_6.Text = "厚さ"
		'
		'_lblNetuyoryo_6
		'
		Me._lblNetuyoryo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_6, CType(6, Short))
        Me._lblNetuyoryo_6.Location = New System.Drawing.Point(540, 316)
        Me._lblNetuyoryo_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_6.Name = "_lblNetuyoryo_6"
		Me._lblNetuyoryo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_6.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_6.TabIndex = 78
		Me._lblNetuyoryo_6.Text = "熱容量"
		'
		'_lblNetudendo_6
		'
		Me._lblNetudendo_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_6.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_6, CType(6, Short))
        Me._lblNetudendo_6.Location = New System.Drawing.Point(688, 318)
        Me._lblNetudendo_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_6.Name = "_lblNetudendo_6"
		Me._lblNetudendo_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_6.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_6.TabIndex = 77
		Me._lblNetudendo_6.Text = "熱伝導率"
		'
		'_lblSouName_7
		'
		Me._lblSouName_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblSouName_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblSouName_7.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblSouName_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSouName.SetIndex(Me._lblSouName_7, CType(7, Short))
        Me._lblSouName_7.Location = New System.Drawing.Point(131, 351)
        Me._lblSouName_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblSouName_7.Name = "_lblSouName_7"
		Me._lblSouName_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSouName_7.Size = New System.Drawing.Size(44, 21)
        Me._lblSouName_7.TabIndex = 76
		Me._lblSouName_7.Text = "名称"
		'
		'_lblAtusa_7
		'
		Me._lblAtusa_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblAtusa_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblAtusa_7.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblAtusa_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAtusa.SetIndex(Me._lblAtusa_7, CType(7, Short))
        Me._lblAtusa_7.Location = New System.Drawing.Point(415, 351)
        Me._lblAtusa_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblAtusa_7.Name = "_lblAtusa_7"
		Me._lblAtusa_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblAtusa_7.Size = New System.Drawing.Size(48, 21)
        Me._lblAtusa_7.TabIndex = 75
		Me._lblAtusa_7.Text = "厚さ"
		'
		'_lblNetuyoryo_7
		'
		Me._lblNetuyoryo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetuyoryo_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetuyoryo_7.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetuyoryo_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetuyoryo.SetIndex(Me._lblNetuyoryo_7, CType(7, Short))
        Me._lblNetuyoryo_7.Location = New System.Drawing.Point(540, 355)
        Me._lblNetuyoryo_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetuyoryo_7.Name = "_lblNetuyoryo_7"
		Me._lblNetuyoryo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetuyoryo_7.Size = New System.Drawing.Size(55, 21)
        Me._lblNetuyoryo_7.TabIndex = 74
		Me._lblNetuyoryo_7.Text = "熱容量"
		'
		'_lblNetudendo_7
		'
		Me._lblNetudendo_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._lblNetudendo_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblNetudendo_7.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._lblNetudendo_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblNetudendo.SetIndex(Me._lblNetudendo_7, CType(7, Short))
        Me._lblNetudendo_7.Location = New System.Drawing.Point(689, 355)
        Me._lblNetudendo_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._lblNetudendo_7.Name = "_lblNetudendo_7"
		Me._lblNetudendo_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblNetudendo_7.Size = New System.Drawing.Size(80, 21)
        Me._lblNetudendo_7.TabIndex = 73
		Me._lblNetudendo_7.Text = "熱伝導率"
		'
		'cmdSansyo
		'
		Me.cmdSansyo.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSansyo.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSansyo.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdSansyo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSansyo.Location = New System.Drawing.Point(748, 71)
        Me.cmdSansyo.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdSansyo.Name = "cmdSansyo"
		Me.cmdSansyo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSansyo.Size = New System.Drawing.Size(88, 61)
        Me.cmdSansyo.TabIndex = 15
		Me.cmdSansyo.Text = "  Fタイプ参照"
		Me.cmdSansyo.UseVisualStyleBackColor = False
		Me.cmdSansyo.Visible = False
		'
		'txtNetudentatu
		'
		Me.txtNetudentatu.AcceptsReturn = True
		Me.txtNetudentatu.BackColor = System.Drawing.SystemColors.Window
		Me.txtNetudentatu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtNetudentatu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNetudentatu.Location = New System.Drawing.Point(387, 121)
        Me.txtNetudentatu.Margin = New System.Windows.Forms.Padding(4)
		Me.txtNetudentatu.MaxLength = 0
		Me.txtNetudentatu.Name = "txtNetudentatu"
		Me.txtNetudentatu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNetudentatu.Size = New System.Drawing.Size(85, 22)
        Me.txtNetudentatu.TabIndex = 14
		Me.txtNetudentatu.Text = "8.0"
		Me.txtNetudentatu.Visible = False
		'
		'cmdSetumei
		'
		Me.cmdSetumei.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetumei.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetumei.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdSetumei.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetumei.Location = New System.Drawing.Point(597, 111)
        Me.cmdSetumei.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdSetumei.Name = "cmdSetumei"
		Me.cmdSetumei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetumei.Size = New System.Drawing.Size(65, 31)
        Me.cmdSetumei.TabIndex = 12
		Me.cmdSetumei.Text = "説明"
		Me.cmdSetumei.UseVisualStyleBackColor = False
		'
		'cboType
		'
		Me.cboType.BackColor = System.Drawing.SystemColors.Window
		Me.cboType.Cursor = System.Windows.Forms.Cursors.Default
		Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cboType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboType.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F"})
        Me.cboType.Location = New System.Drawing.Point(685, 81)
        Me.cboType.Margin = New System.Windows.Forms.Padding(4)
		Me.cboType.Name = "cboType"
		Me.cboType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboType.Size = New System.Drawing.Size(53, 23)
        Me.cboType.TabIndex = 11
		'
		'cmdModoru
		'
		Me.cmdModoru.BackColor = System.Drawing.SystemColors.Control
		Me.cmdModoru.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdModoru.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdModoru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdModoru.Location = New System.Drawing.Point(1011, 710)
        Me.cmdModoru.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdModoru.Name = "cmdModoru"
		Me.cmdModoru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdModoru.Size = New System.Drawing.Size(185, 50)
        Me.cmdModoru.TabIndex = 8
		Me.cmdModoru.Text = "壁データ入力終了"
		Me.cmdModoru.UseVisualStyleBackColor = False
		'
		'txtHekitai
		'
		Me.txtHekitai.AcceptsReturn = True
		Me.txtHekitai.BackColor = System.Drawing.SystemColors.Window
		Me.txtHekitai.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHekitai.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHekitai.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHekitai.Location = New System.Drawing.Point(355, 81)
        Me.txtHekitai.Margin = New System.Windows.Forms.Padding(4)
		Me.txtHekitai.MaxLength = 20
		Me.txtHekitai.Name = "txtHekitai"
		Me.txtHekitai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHekitai.Size = New System.Drawing.Size(192, 22)
        Me.txtHekitai.TabIndex = 0
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(267, 121)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(119, 21)
        Me.Label5.TabIndex = 13
		Me.Label5.Text = "内側熱伝達率"
		Me.Label5.Visible = False
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(557, 81)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(133, 31)
        Me.Label9.TabIndex = 10
		Me.Label9.Text = "熱伝達のタイプ"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(512, 162)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(345, 35)
        Me.Label4.TabIndex = 9
		Me.Label4.Text = "注：室内側から第１層とすること"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("メイリオ", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(280, 81)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(76, 21)
        Me.Label3.TabIndex = 3
		Me.Label3.Text = "壁体名称"
		'
		'TextBox3
		'
		Me.TextBox3.BackColor = System.Drawing.Color.Black
		Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(624, 99)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
		Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(13, 15)
        Me.TextBox3.TabIndex = 106
		'
		'Form4
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1355, 845)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdSansyo)
        Me.Controls.Add(Me.txtNetudentatu)
        Me.Controls.Add(Me.cmdSetumei)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.cmdModoru)
        Me.Controls.Add(Me.txtHekitai)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(-3, 20)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "部材データ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cmdSakujyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSentaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAtusa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNetudendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNetuyoryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSouName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAtusa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetudendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetuyoryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSoNameEisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSouname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
