Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command3 = New System.Windows.Forms.Button
		Me._txtSikibetu_0 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRituA_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1A_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1A_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1A_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6A_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5A_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4A_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3A_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2A_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1A_0 = New System.Windows.Forms.TextBox
		Me.txtUG = New System.Windows.Forms.TextBox
		Me.txtUF = New System.Windows.Forms.TextBox
		Me.txtUE = New System.Windows.Forms.TextBox
		Me.txtUD = New System.Windows.Forms.TextBox
		Me.txtUC = New System.Windows.Forms.TextBox
		Me.txtUB = New System.Windows.Forms.TextBox
		Me.txtUA = New System.Windows.Forms.TextBox
		Me.txtGG = New System.Windows.Forms.TextBox
		Me.txtGF = New System.Windows.Forms.TextBox
		Me.txtGE = New System.Windows.Forms.TextBox
		Me.txtGD = New System.Windows.Forms.TextBox
		Me.txtGC = New System.Windows.Forms.TextBox
		Me.txtGB = New System.Windows.Forms.TextBox
		Me.txtGA = New System.Windows.Forms.TextBox
		Me.txtG = New System.Windows.Forms.TextBox
		Me.txtF = New System.Windows.Forms.TextBox
		Me.txtE = New System.Windows.Forms.TextBox
		Me.txtD = New System.Windows.Forms.TextBox
		Me.txtC = New System.Windows.Forms.TextBox
		Me.txtB = New System.Windows.Forms.TextBox
		Me.txtA = New System.Windows.Forms.TextBox
		Me._txtTyuku_0 = New System.Windows.Forms.TextBox
		Me._Frame4_0 = New System.Windows.Forms.GroupBox
		Me._Option3_0 = New System.Windows.Forms.RadioButton
		Me._Option2_0 = New System.Windows.Forms.RadioButton
		Me._Option1_0 = New System.Windows.Forms.RadioButton
		Me._txt90TokaRitu_1 = New System.Windows.Forms.TextBox
		Me._Frame4_2 = New System.Windows.Forms.GroupBox
		Me._txtTyuku_2 = New System.Windows.Forms.TextBox
		Me._Option3_2 = New System.Windows.Forms.RadioButton
		Me._Option2_2 = New System.Windows.Forms.RadioButton
		Me._Option1_2 = New System.Windows.Forms.RadioButton
		Me._txtTyuku_1 = New System.Windows.Forms.TextBox
		Me._Frame4_1 = New System.Windows.Forms.GroupBox
		Me._Option1_1 = New System.Windows.Forms.RadioButton
		Me._Option2_1 = New System.Windows.Forms.RadioButton
		Me._Option3_1 = New System.Windows.Forms.RadioButton
		Me.txtSitunai = New System.Windows.Forms.TextBox
		Me.txtGaiki = New System.Windows.Forms.TextBox
		Me.Command1 = New System.Windows.Forms.Button
		Me._txtHansyakeisu6_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu6_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu5_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu4_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu3_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu2_3 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu1_3 = New System.Windows.Forms.TextBox
		Me._txtNetuteikouti_3 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu6_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu5_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu4_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu3_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu2_2 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu1_2 = New System.Windows.Forms.TextBox
		Me._txtNetuteikouti_2 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu6_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu5_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu4_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu3_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu2_1 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu1_1 = New System.Windows.Forms.TextBox
		Me._txtNetuteikouti_1 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu6_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu5_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu4_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu3_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu2_0 = New System.Windows.Forms.TextBox
		Me._txtHansyakeisu1_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu6_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu5_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu4_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu3_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu2_0 = New System.Windows.Forms.TextBox
		Me._txtToukakeisu1_0 = New System.Windows.Forms.TextBox
		Me._txtNetuteikouti_0 = New System.Windows.Forms.TextBox
		Me.txtSosu = New System.Windows.Forms.TextBox
		Me.cmdRew = New System.Windows.Forms.Button
		Me.cmdFF = New System.Windows.Forms.Button
		Me.cmdAdd = New System.Windows.Forms.Button
		Me.txtKaikoubu = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Button3 = New System.Windows.Forms.Button
		Me._txtSikibetu_3 = New System.Windows.Forms.TextBox
		Me.Button6 = New System.Windows.Forms.Button
		Me.Button5 = New System.Windows.Forms.Button
		Me._txtSikibetu_2 = New System.Windows.Forms.TextBox
		Me.Button1 = New System.Windows.Forms.Button
		Me._txt90HansyaRituA_3 = New System.Windows.Forms.TextBox
		Me._txtSikibetu_1 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRituA_2 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRituA_0 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRitu_3 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRitu_2 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRitu_1 = New System.Windows.Forms.TextBox
		Me._txt90TokaRitu_3 = New System.Windows.Forms.TextBox
		Me._txt90TokaRitu_2 = New System.Windows.Forms.TextBox
		Me._txt90HansyaRitu_0 = New System.Windows.Forms.TextBox
		Me._txt90TokaRitu_0 = New System.Windows.Forms.TextBox
		Me._txtSouname_3 = New System.Windows.Forms.TextBox
		Me._cmdSentaku_3 = New System.Windows.Forms.Button
		Me._txtSouname_2 = New System.Windows.Forms.TextBox
		Me._cmdSentaku_2 = New System.Windows.Forms.Button
		Me._txtSouname_1 = New System.Windows.Forms.TextBox
		Me._cmdSentaku_1 = New System.Windows.Forms.Button
		Me._txtSouname_0 = New System.Windows.Forms.TextBox
		Me._cmdSentaku_0 = New System.Windows.Forms.Button
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblRec = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame4 = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
		Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.Option3 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.cmdSentaku = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
		Me.txt90HansyaRitu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt90HansyaRituA = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txt90TokaRitu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu1A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu2A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu3A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu4A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu5A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtHansyakeisu6A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtNetuteikouti = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSikibetu = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtSouname = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu4 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu5 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtToukakeisu6 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.txtTyuku = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Command2 = New System.Windows.Forms.Button
		Me.txtSassiName = New System.Windows.Forms.TextBox
		Me.txtSassiSozai = New System.Windows.Forms.TextBox
		Me.txtFrameNisyaSyutoku = New System.Windows.Forms.TextBox
		Me.txtW = New System.Windows.Forms.TextBox
		Me.txtH = New System.Windows.Forms.TextBox
		Me.txtGlassMenseki = New System.Windows.Forms.TextBox
		Me.txtSassiMenseki = New System.Windows.Forms.TextBox
		Me.txtSassiKanryuritu = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label29 = New System.Windows.Forms.Label
		Me._Frame4_0.SuspendLayout()
		Me._Frame4_2.SuspendLayout()
		Me._Frame4_1.SuspendLayout()
		Me.Frame1.SuspendLayout()
		CType(Me.Frame4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Option3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmdSentaku, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt90HansyaRitu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt90HansyaRituA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txt90TokaRitu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu1A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu2A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu3A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu4A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu5A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtHansyakeisu6A, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtNetuteikouti, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSikibetu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSouname, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtToukakeisu6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTyuku, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(929, 771)
		Me.Command3.Margin = New System.Windows.Forms.Padding(4)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(189, 32)
		Me.Command3.TabIndex = 168
		Me.Command3.Text = "開口部データ削除"
		Me.Command3.UseVisualStyleBackColor = False
		Me.Command3.Visible = False
		'
		'_txtSikibetu_0
		'
		Me._txtSikibetu_0.AcceptsReturn = True
		Me._txtSikibetu_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtSikibetu_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSikibetu_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSikibetu.SetIndex(Me._txtSikibetu_0, CType(0, Short))
		Me._txtSikibetu_0.Location = New System.Drawing.Point(-24, 30)
		Me._txtSikibetu_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSikibetu_0.MaxLength = 0
		Me._txtSikibetu_0.Name = "_txtSikibetu_0"
		Me._txtSikibetu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSikibetu_0.Size = New System.Drawing.Size(43, 33)
		Me._txtSikibetu_0.TabIndex = 163
		Me._txtSikibetu_0.Visible = False
		'
		'_txt90HansyaRituA_1
		'
		Me._txt90HansyaRituA_1.AcceptsReturn = True
		Me._txt90HansyaRituA_1.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._txt90HansyaRituA_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRituA_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRituA.SetIndex(Me._txt90HansyaRituA_1, CType(1, Short))
		Me._txt90HansyaRituA_1.Location = New System.Drawing.Point(544, 78)
		Me._txt90HansyaRituA_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRituA_1.MaxLength = 0
		Me._txt90HansyaRituA_1.Name = "_txt90HansyaRituA_1"
		Me._txt90HansyaRituA_1.ReadOnly = True
		Me._txt90HansyaRituA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRituA_1.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRituA_1.TabIndex = 153
		Me._txt90HansyaRituA_1.Visible = False
		'
		'_txtHansyakeisu6A_3
		'
		Me._txtHansyakeisu6A_3.AcceptsReturn = True
		Me._txtHansyakeisu6A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6A.SetIndex(Me._txtHansyakeisu6A_3, CType(3, Short))
		Me._txtHansyakeisu6A_3.Location = New System.Drawing.Point(373, 546)
		Me._txtHansyakeisu6A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6A_3.MaxLength = 0
		Me._txtHansyakeisu6A_3.Name = "_txtHansyakeisu6A_3"
		Me._txtHansyakeisu6A_3.ReadOnly = True
		Me._txtHansyakeisu6A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6A_3.Size = New System.Drawing.Size(12, 22)
		Me._txtHansyakeisu6A_3.TabIndex = 151
		Me._txtHansyakeisu6A_3.Text = "Text1"
		Me._txtHansyakeisu6A_3.Visible = False
		'
		'_txtHansyakeisu5A_3
		'
		Me._txtHansyakeisu5A_3.AcceptsReturn = True
		Me._txtHansyakeisu5A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5A.SetIndex(Me._txtHansyakeisu5A_3, CType(3, Short))
		Me._txtHansyakeisu5A_3.Location = New System.Drawing.Point(343, 546)
		Me._txtHansyakeisu5A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5A_3.MaxLength = 0
		Me._txtHansyakeisu5A_3.Name = "_txtHansyakeisu5A_3"
		Me._txtHansyakeisu5A_3.ReadOnly = True
		Me._txtHansyakeisu5A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5A_3.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu5A_3.TabIndex = 150
		Me._txtHansyakeisu5A_3.Text = "Text1"
		Me._txtHansyakeisu5A_3.Visible = False
		'
		'_txtHansyakeisu4A_3
		'
		Me._txtHansyakeisu4A_3.AcceptsReturn = True
		Me._txtHansyakeisu4A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4A.SetIndex(Me._txtHansyakeisu4A_3, CType(3, Short))
		Me._txtHansyakeisu4A_3.Location = New System.Drawing.Point(321, 546)
		Me._txtHansyakeisu4A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4A_3.MaxLength = 0
		Me._txtHansyakeisu4A_3.Name = "_txtHansyakeisu4A_3"
		Me._txtHansyakeisu4A_3.ReadOnly = True
		Me._txtHansyakeisu4A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4A_3.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu4A_3.TabIndex = 149
		Me._txtHansyakeisu4A_3.Text = "Text1"
		Me._txtHansyakeisu4A_3.Visible = False
		'
		'_txtHansyakeisu3A_3
		'
		Me._txtHansyakeisu3A_3.AcceptsReturn = True
		Me._txtHansyakeisu3A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3A.SetIndex(Me._txtHansyakeisu3A_3, CType(3, Short))
		Me._txtHansyakeisu3A_3.Location = New System.Drawing.Point(300, 546)
		Me._txtHansyakeisu3A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3A_3.MaxLength = 0
		Me._txtHansyakeisu3A_3.Name = "_txtHansyakeisu3A_3"
		Me._txtHansyakeisu3A_3.ReadOnly = True
		Me._txtHansyakeisu3A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3A_3.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu3A_3.TabIndex = 148
		Me._txtHansyakeisu3A_3.Text = "Text1"
		Me._txtHansyakeisu3A_3.Visible = False
		'
		'_txtHansyakeisu2A_3
		'
		Me._txtHansyakeisu2A_3.AcceptsReturn = True
		Me._txtHansyakeisu2A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2A.SetIndex(Me._txtHansyakeisu2A_3, CType(3, Short))
		Me._txtHansyakeisu2A_3.Location = New System.Drawing.Point(279, 546)
		Me._txtHansyakeisu2A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2A_3.MaxLength = 0
		Me._txtHansyakeisu2A_3.Name = "_txtHansyakeisu2A_3"
		Me._txtHansyakeisu2A_3.ReadOnly = True
		Me._txtHansyakeisu2A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2A_3.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu2A_3.TabIndex = 147
		Me._txtHansyakeisu2A_3.Text = "Text1"
		Me._txtHansyakeisu2A_3.Visible = False
		'
		'_txtHansyakeisu1A_3
		'
		Me._txtHansyakeisu1A_3.AcceptsReturn = True
		Me._txtHansyakeisu1A_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1A.SetIndex(Me._txtHansyakeisu1A_3, CType(3, Short))
		Me._txtHansyakeisu1A_3.Location = New System.Drawing.Point(53, 388)
		Me._txtHansyakeisu1A_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1A_3.MaxLength = 0
		Me._txtHansyakeisu1A_3.Name = "_txtHansyakeisu1A_3"
		Me._txtHansyakeisu1A_3.ReadOnly = True
		Me._txtHansyakeisu1A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1A_3.Size = New System.Drawing.Size(85, 22)
		Me._txtHansyakeisu1A_3.TabIndex = 146
		Me._txtHansyakeisu1A_3.Text = "Text1"
		Me._txtHansyakeisu1A_3.Visible = False
		'
		'_txtHansyakeisu6A_2
		'
		Me._txtHansyakeisu6A_2.AcceptsReturn = True
		Me._txtHansyakeisu6A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6A.SetIndex(Me._txtHansyakeisu6A_2, CType(2, Short))
		Me._txtHansyakeisu6A_2.Location = New System.Drawing.Point(373, 526)
		Me._txtHansyakeisu6A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6A_2.MaxLength = 0
		Me._txtHansyakeisu6A_2.Name = "_txtHansyakeisu6A_2"
		Me._txtHansyakeisu6A_2.ReadOnly = True
		Me._txtHansyakeisu6A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6A_2.Size = New System.Drawing.Size(12, 22)
		Me._txtHansyakeisu6A_2.TabIndex = 145
		Me._txtHansyakeisu6A_2.Text = "Text1"
		Me._txtHansyakeisu6A_2.Visible = False
		'
		'_txtHansyakeisu5A_2
		'
		Me._txtHansyakeisu5A_2.AcceptsReturn = True
		Me._txtHansyakeisu5A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5A.SetIndex(Me._txtHansyakeisu5A_2, CType(2, Short))
		Me._txtHansyakeisu5A_2.Location = New System.Drawing.Point(343, 526)
		Me._txtHansyakeisu5A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5A_2.MaxLength = 0
		Me._txtHansyakeisu5A_2.Name = "_txtHansyakeisu5A_2"
		Me._txtHansyakeisu5A_2.ReadOnly = True
		Me._txtHansyakeisu5A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5A_2.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu5A_2.TabIndex = 144
		Me._txtHansyakeisu5A_2.Text = "Text1"
		Me._txtHansyakeisu5A_2.Visible = False
		'
		'_txtHansyakeisu4A_2
		'
		Me._txtHansyakeisu4A_2.AcceptsReturn = True
		Me._txtHansyakeisu4A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4A.SetIndex(Me._txtHansyakeisu4A_2, CType(2, Short))
		Me._txtHansyakeisu4A_2.Location = New System.Drawing.Point(321, 526)
		Me._txtHansyakeisu4A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4A_2.MaxLength = 0
		Me._txtHansyakeisu4A_2.Name = "_txtHansyakeisu4A_2"
		Me._txtHansyakeisu4A_2.ReadOnly = True
		Me._txtHansyakeisu4A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4A_2.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu4A_2.TabIndex = 143
		Me._txtHansyakeisu4A_2.Text = "Text1"
		Me._txtHansyakeisu4A_2.Visible = False
		'
		'_txtHansyakeisu3A_2
		'
		Me._txtHansyakeisu3A_2.AcceptsReturn = True
		Me._txtHansyakeisu3A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3A.SetIndex(Me._txtHansyakeisu3A_2, CType(2, Short))
		Me._txtHansyakeisu3A_2.Location = New System.Drawing.Point(300, 526)
		Me._txtHansyakeisu3A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3A_2.MaxLength = 0
		Me._txtHansyakeisu3A_2.Name = "_txtHansyakeisu3A_2"
		Me._txtHansyakeisu3A_2.ReadOnly = True
		Me._txtHansyakeisu3A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3A_2.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu3A_2.TabIndex = 142
		Me._txtHansyakeisu3A_2.Text = "Text1"
		Me._txtHansyakeisu3A_2.Visible = False
		'
		'_txtHansyakeisu2A_2
		'
		Me._txtHansyakeisu2A_2.AcceptsReturn = True
		Me._txtHansyakeisu2A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2A.SetIndex(Me._txtHansyakeisu2A_2, CType(2, Short))
		Me._txtHansyakeisu2A_2.Location = New System.Drawing.Point(279, 526)
		Me._txtHansyakeisu2A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2A_2.MaxLength = 0
		Me._txtHansyakeisu2A_2.Name = "_txtHansyakeisu2A_2"
		Me._txtHansyakeisu2A_2.ReadOnly = True
		Me._txtHansyakeisu2A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2A_2.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu2A_2.TabIndex = 141
		Me._txtHansyakeisu2A_2.Text = "Text1"
		Me._txtHansyakeisu2A_2.Visible = False
		'
		'_txtHansyakeisu1A_2
		'
		Me._txtHansyakeisu1A_2.AcceptsReturn = True
		Me._txtHansyakeisu1A_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1A.SetIndex(Me._txtHansyakeisu1A_2, CType(2, Short))
		Me._txtHansyakeisu1A_2.Location = New System.Drawing.Point(56, 356)
		Me._txtHansyakeisu1A_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1A_2.MaxLength = 0
		Me._txtHansyakeisu1A_2.Name = "_txtHansyakeisu1A_2"
		Me._txtHansyakeisu1A_2.ReadOnly = True
		Me._txtHansyakeisu1A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1A_2.Size = New System.Drawing.Size(83, 22)
		Me._txtHansyakeisu1A_2.TabIndex = 140
		Me._txtHansyakeisu1A_2.Text = "Text1"
		Me._txtHansyakeisu1A_2.Visible = False
		'
		'_txtHansyakeisu6A_1
		'
		Me._txtHansyakeisu6A_1.AcceptsReturn = True
		Me._txtHansyakeisu6A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6A.SetIndex(Me._txtHansyakeisu6A_1, CType(1, Short))
		Me._txtHansyakeisu6A_1.Location = New System.Drawing.Point(373, 506)
		Me._txtHansyakeisu6A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6A_1.MaxLength = 0
		Me._txtHansyakeisu6A_1.Name = "_txtHansyakeisu6A_1"
		Me._txtHansyakeisu6A_1.ReadOnly = True
		Me._txtHansyakeisu6A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6A_1.Size = New System.Drawing.Size(12, 22)
		Me._txtHansyakeisu6A_1.TabIndex = 139
		Me._txtHansyakeisu6A_1.Text = "Text1"
		Me._txtHansyakeisu6A_1.Visible = False
		'
		'_txtHansyakeisu5A_1
		'
		Me._txtHansyakeisu5A_1.AcceptsReturn = True
		Me._txtHansyakeisu5A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5A.SetIndex(Me._txtHansyakeisu5A_1, CType(1, Short))
		Me._txtHansyakeisu5A_1.Location = New System.Drawing.Point(343, 506)
		Me._txtHansyakeisu5A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5A_1.MaxLength = 0
		Me._txtHansyakeisu5A_1.Name = "_txtHansyakeisu5A_1"
		Me._txtHansyakeisu5A_1.ReadOnly = True
		Me._txtHansyakeisu5A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5A_1.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu5A_1.TabIndex = 138
		Me._txtHansyakeisu5A_1.Text = "Text1"
		Me._txtHansyakeisu5A_1.Visible = False
		'
		'_txtHansyakeisu4A_1
		'
		Me._txtHansyakeisu4A_1.AcceptsReturn = True
		Me._txtHansyakeisu4A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4A.SetIndex(Me._txtHansyakeisu4A_1, CType(1, Short))
		Me._txtHansyakeisu4A_1.Location = New System.Drawing.Point(321, 506)
		Me._txtHansyakeisu4A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4A_1.MaxLength = 0
		Me._txtHansyakeisu4A_1.Name = "_txtHansyakeisu4A_1"
		Me._txtHansyakeisu4A_1.ReadOnly = True
		Me._txtHansyakeisu4A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4A_1.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu4A_1.TabIndex = 137
		Me._txtHansyakeisu4A_1.Text = "Text1"
		Me._txtHansyakeisu4A_1.Visible = False
		'
		'_txtHansyakeisu3A_1
		'
		Me._txtHansyakeisu3A_1.AcceptsReturn = True
		Me._txtHansyakeisu3A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3A.SetIndex(Me._txtHansyakeisu3A_1, CType(1, Short))
		Me._txtHansyakeisu3A_1.Location = New System.Drawing.Point(300, 506)
		Me._txtHansyakeisu3A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3A_1.MaxLength = 0
		Me._txtHansyakeisu3A_1.Name = "_txtHansyakeisu3A_1"
		Me._txtHansyakeisu3A_1.ReadOnly = True
		Me._txtHansyakeisu3A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3A_1.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu3A_1.TabIndex = 136
		Me._txtHansyakeisu3A_1.Text = "Text1"
		Me._txtHansyakeisu3A_1.Visible = False
		'
		'_txtHansyakeisu2A_1
		'
		Me._txtHansyakeisu2A_1.AcceptsReturn = True
		Me._txtHansyakeisu2A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2A.SetIndex(Me._txtHansyakeisu2A_1, CType(1, Short))
		Me._txtHansyakeisu2A_1.Location = New System.Drawing.Point(279, 506)
		Me._txtHansyakeisu2A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2A_1.MaxLength = 0
		Me._txtHansyakeisu2A_1.Name = "_txtHansyakeisu2A_1"
		Me._txtHansyakeisu2A_1.ReadOnly = True
		Me._txtHansyakeisu2A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2A_1.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu2A_1.TabIndex = 135
		Me._txtHansyakeisu2A_1.Text = "Text1"
		Me._txtHansyakeisu2A_1.Visible = False
		'
		'_txtHansyakeisu1A_1
		'
		Me._txtHansyakeisu1A_1.AcceptsReturn = True
		Me._txtHansyakeisu1A_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1A.SetIndex(Me._txtHansyakeisu1A_1, CType(1, Short))
		Me._txtHansyakeisu1A_1.Location = New System.Drawing.Point(56, 325)
		Me._txtHansyakeisu1A_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1A_1.MaxLength = 0
		Me._txtHansyakeisu1A_1.Name = "_txtHansyakeisu1A_1"
		Me._txtHansyakeisu1A_1.ReadOnly = True
		Me._txtHansyakeisu1A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1A_1.Size = New System.Drawing.Size(83, 22)
		Me._txtHansyakeisu1A_1.TabIndex = 134
		Me._txtHansyakeisu1A_1.Text = "Text1"
		Me._txtHansyakeisu1A_1.Visible = False
		'
		'_txtHansyakeisu6A_0
		'
		Me._txtHansyakeisu6A_0.AcceptsReturn = True
		Me._txtHansyakeisu6A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6A.SetIndex(Me._txtHansyakeisu6A_0, CType(0, Short))
		Me._txtHansyakeisu6A_0.Location = New System.Drawing.Point(373, 486)
		Me._txtHansyakeisu6A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6A_0.MaxLength = 0
		Me._txtHansyakeisu6A_0.Name = "_txtHansyakeisu6A_0"
		Me._txtHansyakeisu6A_0.ReadOnly = True
		Me._txtHansyakeisu6A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6A_0.Size = New System.Drawing.Size(12, 22)
		Me._txtHansyakeisu6A_0.TabIndex = 133
		Me._txtHansyakeisu6A_0.Text = "Text1"
		Me._txtHansyakeisu6A_0.Visible = False
		'
		'_txtHansyakeisu5A_0
		'
		Me._txtHansyakeisu5A_0.AcceptsReturn = True
		Me._txtHansyakeisu5A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5A.SetIndex(Me._txtHansyakeisu5A_0, CType(0, Short))
		Me._txtHansyakeisu5A_0.Location = New System.Drawing.Point(343, 486)
		Me._txtHansyakeisu5A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5A_0.MaxLength = 0
		Me._txtHansyakeisu5A_0.Name = "_txtHansyakeisu5A_0"
		Me._txtHansyakeisu5A_0.ReadOnly = True
		Me._txtHansyakeisu5A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5A_0.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu5A_0.TabIndex = 132
		Me._txtHansyakeisu5A_0.Text = "Text1"
		Me._txtHansyakeisu5A_0.Visible = False
		'
		'_txtHansyakeisu4A_0
		'
		Me._txtHansyakeisu4A_0.AcceptsReturn = True
		Me._txtHansyakeisu4A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4A.SetIndex(Me._txtHansyakeisu4A_0, CType(0, Short))
		Me._txtHansyakeisu4A_0.Location = New System.Drawing.Point(321, 486)
		Me._txtHansyakeisu4A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4A_0.MaxLength = 0
		Me._txtHansyakeisu4A_0.Name = "_txtHansyakeisu4A_0"
		Me._txtHansyakeisu4A_0.ReadOnly = True
		Me._txtHansyakeisu4A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4A_0.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu4A_0.TabIndex = 131
		Me._txtHansyakeisu4A_0.Text = "Text1"
		Me._txtHansyakeisu4A_0.Visible = False
		'
		'_txtHansyakeisu3A_0
		'
		Me._txtHansyakeisu3A_0.AcceptsReturn = True
		Me._txtHansyakeisu3A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3A.SetIndex(Me._txtHansyakeisu3A_0, CType(0, Short))
		Me._txtHansyakeisu3A_0.Location = New System.Drawing.Point(300, 486)
		Me._txtHansyakeisu3A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3A_0.MaxLength = 0
		Me._txtHansyakeisu3A_0.Name = "_txtHansyakeisu3A_0"
		Me._txtHansyakeisu3A_0.ReadOnly = True
		Me._txtHansyakeisu3A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3A_0.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu3A_0.TabIndex = 130
		Me._txtHansyakeisu3A_0.Text = "Text1"
		Me._txtHansyakeisu3A_0.Visible = False
		'
		'_txtHansyakeisu2A_0
		'
		Me._txtHansyakeisu2A_0.AcceptsReturn = True
		Me._txtHansyakeisu2A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2A.SetIndex(Me._txtHansyakeisu2A_0, CType(0, Short))
		Me._txtHansyakeisu2A_0.Location = New System.Drawing.Point(279, 486)
		Me._txtHansyakeisu2A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2A_0.MaxLength = 0
		Me._txtHansyakeisu2A_0.Name = "_txtHansyakeisu2A_0"
		Me._txtHansyakeisu2A_0.ReadOnly = True
		Me._txtHansyakeisu2A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2A_0.Size = New System.Drawing.Size(21, 22)
		Me._txtHansyakeisu2A_0.TabIndex = 129
		Me._txtHansyakeisu2A_0.Text = "Text1"
		Me._txtHansyakeisu2A_0.Visible = False
		'
		'_txtHansyakeisu1A_0
		'
		Me._txtHansyakeisu1A_0.AcceptsReturn = True
		Me._txtHansyakeisu1A_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1A_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1A_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1A.SetIndex(Me._txtHansyakeisu1A_0, CType(0, Short))
		Me._txtHansyakeisu1A_0.Location = New System.Drawing.Point(36, 294)
		Me._txtHansyakeisu1A_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1A_0.MaxLength = 0
		Me._txtHansyakeisu1A_0.Name = "_txtHansyakeisu1A_0"
		Me._txtHansyakeisu1A_0.ReadOnly = True
		Me._txtHansyakeisu1A_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1A_0.Size = New System.Drawing.Size(83, 22)
		Me._txtHansyakeisu1A_0.TabIndex = 128
		Me._txtHansyakeisu1A_0.Text = "Text1"
		Me._txtHansyakeisu1A_0.Visible = False
		'
		'txtUG
		'
		Me.txtUG.AcceptsReturn = True
		Me.txtUG.BackColor = System.Drawing.SystemColors.Window
		Me.txtUG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUG.Location = New System.Drawing.Point(181, 606)
		Me.txtUG.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUG.MaxLength = 0
		Me.txtUG.Name = "txtUG"
		Me.txtUG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUG.Size = New System.Drawing.Size(21, 22)
		Me.txtUG.TabIndex = 127
		Me.txtUG.Text = "Text1"
		Me.txtUG.Visible = False
		'
		'txtUF
		'
		Me.txtUF.AcceptsReturn = True
		Me.txtUF.BackColor = System.Drawing.SystemColors.Window
		Me.txtUF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUF.Location = New System.Drawing.Point(161, 606)
		Me.txtUF.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUF.MaxLength = 0
		Me.txtUF.Name = "txtUF"
		Me.txtUF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUF.Size = New System.Drawing.Size(21, 22)
		Me.txtUF.TabIndex = 126
		Me.txtUF.Text = "Text1"
		Me.txtUF.Visible = False
		'
		'txtUE
		'
		Me.txtUE.AcceptsReturn = True
		Me.txtUE.BackColor = System.Drawing.SystemColors.Window
		Me.txtUE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUE.Location = New System.Drawing.Point(139, 606)
		Me.txtUE.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUE.MaxLength = 0
		Me.txtUE.Name = "txtUE"
		Me.txtUE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUE.Size = New System.Drawing.Size(21, 22)
		Me.txtUE.TabIndex = 125
		Me.txtUE.Text = "Text1"
		Me.txtUE.Visible = False
		'
		'txtUD
		'
		Me.txtUD.AcceptsReturn = True
		Me.txtUD.BackColor = System.Drawing.SystemColors.Window
		Me.txtUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUD.Location = New System.Drawing.Point(117, 606)
		Me.txtUD.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUD.MaxLength = 0
		Me.txtUD.Name = "txtUD"
		Me.txtUD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUD.Size = New System.Drawing.Size(21, 22)
		Me.txtUD.TabIndex = 124
		Me.txtUD.Text = "Text1"
		Me.txtUD.Visible = False
		'
		'txtUC
		'
		Me.txtUC.AcceptsReturn = True
		Me.txtUC.BackColor = System.Drawing.SystemColors.Window
		Me.txtUC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUC.Location = New System.Drawing.Point(97, 606)
		Me.txtUC.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUC.MaxLength = 0
		Me.txtUC.Name = "txtUC"
		Me.txtUC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUC.Size = New System.Drawing.Size(21, 22)
		Me.txtUC.TabIndex = 123
		Me.txtUC.Text = "Text1"
		Me.txtUC.Visible = False
		'
		'txtUB
		'
		Me.txtUB.AcceptsReturn = True
		Me.txtUB.BackColor = System.Drawing.SystemColors.Window
		Me.txtUB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUB.Location = New System.Drawing.Point(75, 606)
		Me.txtUB.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUB.MaxLength = 0
		Me.txtUB.Name = "txtUB"
		Me.txtUB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUB.Size = New System.Drawing.Size(21, 22)
		Me.txtUB.TabIndex = 122
		Me.txtUB.Text = "Text1"
		Me.txtUB.Visible = False
		'
		'txtUA
		'
		Me.txtUA.AcceptsReturn = True
		Me.txtUA.BackColor = System.Drawing.SystemColors.Window
		Me.txtUA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtUA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtUA.Location = New System.Drawing.Point(53, 606)
		Me.txtUA.Margin = New System.Windows.Forms.Padding(4)
		Me.txtUA.MaxLength = 0
		Me.txtUA.Name = "txtUA"
		Me.txtUA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtUA.Size = New System.Drawing.Size(21, 22)
		Me.txtUA.TabIndex = 121
		Me.txtUA.Text = "Text1"
		Me.txtUA.Visible = False
		'
		'txtGG
		'
		Me.txtGG.AcceptsReturn = True
		Me.txtGG.BackColor = System.Drawing.SystemColors.Window
		Me.txtGG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGG.Location = New System.Drawing.Point(181, 576)
		Me.txtGG.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGG.MaxLength = 0
		Me.txtGG.Name = "txtGG"
		Me.txtGG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGG.Size = New System.Drawing.Size(21, 22)
		Me.txtGG.TabIndex = 120
		Me.txtGG.Text = "Text1"
		Me.txtGG.Visible = False
		'
		'txtGF
		'
		Me.txtGF.AcceptsReturn = True
		Me.txtGF.BackColor = System.Drawing.SystemColors.Window
		Me.txtGF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGF.Location = New System.Drawing.Point(161, 576)
		Me.txtGF.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGF.MaxLength = 0
		Me.txtGF.Name = "txtGF"
		Me.txtGF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGF.Size = New System.Drawing.Size(21, 22)
		Me.txtGF.TabIndex = 119
		Me.txtGF.Text = "Text1"
		Me.txtGF.Visible = False
		'
		'txtGE
		'
		Me.txtGE.AcceptsReturn = True
		Me.txtGE.BackColor = System.Drawing.SystemColors.Window
		Me.txtGE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGE.Location = New System.Drawing.Point(139, 576)
		Me.txtGE.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGE.MaxLength = 0
		Me.txtGE.Name = "txtGE"
		Me.txtGE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGE.Size = New System.Drawing.Size(21, 22)
		Me.txtGE.TabIndex = 118
		Me.txtGE.Text = "Text1"
		Me.txtGE.Visible = False
		'
		'txtGD
		'
		Me.txtGD.AcceptsReturn = True
		Me.txtGD.BackColor = System.Drawing.SystemColors.Window
		Me.txtGD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGD.Location = New System.Drawing.Point(117, 576)
		Me.txtGD.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGD.MaxLength = 0
		Me.txtGD.Name = "txtGD"
		Me.txtGD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGD.Size = New System.Drawing.Size(21, 22)
		Me.txtGD.TabIndex = 117
		Me.txtGD.Text = "Text1"
		Me.txtGD.Visible = False
		'
		'txtGC
		'
		Me.txtGC.AcceptsReturn = True
		Me.txtGC.BackColor = System.Drawing.SystemColors.Window
		Me.txtGC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGC.Location = New System.Drawing.Point(97, 576)
		Me.txtGC.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGC.MaxLength = 0
		Me.txtGC.Name = "txtGC"
		Me.txtGC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGC.Size = New System.Drawing.Size(21, 22)
		Me.txtGC.TabIndex = 116
		Me.txtGC.Text = "Text1"
		Me.txtGC.Visible = False
		'
		'txtGB
		'
		Me.txtGB.AcceptsReturn = True
		Me.txtGB.BackColor = System.Drawing.SystemColors.Window
		Me.txtGB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGB.Location = New System.Drawing.Point(75, 576)
		Me.txtGB.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGB.MaxLength = 0
		Me.txtGB.Name = "txtGB"
		Me.txtGB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGB.Size = New System.Drawing.Size(21, 22)
		Me.txtGB.TabIndex = 115
		Me.txtGB.Text = "Text1"
		Me.txtGB.Visible = False
		'
		'txtGA
		'
		Me.txtGA.AcceptsReturn = True
		Me.txtGA.BackColor = System.Drawing.SystemColors.Window
		Me.txtGA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGA.Location = New System.Drawing.Point(53, 576)
		Me.txtGA.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGA.MaxLength = 0
		Me.txtGA.Name = "txtGA"
		Me.txtGA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGA.Size = New System.Drawing.Size(21, 22)
		Me.txtGA.TabIndex = 114
		Me.txtGA.Text = "Text1"
		Me.txtGA.Visible = False
		'
		'txtG
		'
		Me.txtG.AcceptsReturn = True
		Me.txtG.BackColor = System.Drawing.SystemColors.Window
		Me.txtG.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtG.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtG.Location = New System.Drawing.Point(181, 546)
		Me.txtG.Margin = New System.Windows.Forms.Padding(4)
		Me.txtG.MaxLength = 0
		Me.txtG.Name = "txtG"
		Me.txtG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtG.Size = New System.Drawing.Size(21, 22)
		Me.txtG.TabIndex = 113
		Me.txtG.Text = "Text1"
		Me.txtG.Visible = False
		'
		'txtF
		'
		Me.txtF.AcceptsReturn = True
		Me.txtF.BackColor = System.Drawing.SystemColors.Window
		Me.txtF.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtF.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtF.Location = New System.Drawing.Point(161, 546)
		Me.txtF.Margin = New System.Windows.Forms.Padding(4)
		Me.txtF.MaxLength = 0
		Me.txtF.Name = "txtF"
		Me.txtF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtF.Size = New System.Drawing.Size(21, 22)
		Me.txtF.TabIndex = 112
		Me.txtF.Text = "Text1"
		Me.txtF.Visible = False
		'
		'txtE
		'
		Me.txtE.AcceptsReturn = True
		Me.txtE.BackColor = System.Drawing.SystemColors.Window
		Me.txtE.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtE.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtE.Location = New System.Drawing.Point(139, 546)
		Me.txtE.Margin = New System.Windows.Forms.Padding(4)
		Me.txtE.MaxLength = 0
		Me.txtE.Name = "txtE"
		Me.txtE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtE.Size = New System.Drawing.Size(21, 22)
		Me.txtE.TabIndex = 111
		Me.txtE.Text = "Text1"
		Me.txtE.Visible = False
		'
		'txtD
		'
		Me.txtD.AcceptsReturn = True
		Me.txtD.BackColor = System.Drawing.SystemColors.Window
		Me.txtD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtD.Location = New System.Drawing.Point(117, 546)
		Me.txtD.Margin = New System.Windows.Forms.Padding(4)
		Me.txtD.MaxLength = 0
		Me.txtD.Name = "txtD"
		Me.txtD.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtD.Size = New System.Drawing.Size(21, 22)
		Me.txtD.TabIndex = 110
		Me.txtD.Text = "Text1"
		Me.txtD.Visible = False
		'
		'txtC
		'
		Me.txtC.AcceptsReturn = True
		Me.txtC.BackColor = System.Drawing.SystemColors.Window
		Me.txtC.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtC.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtC.Location = New System.Drawing.Point(97, 546)
		Me.txtC.Margin = New System.Windows.Forms.Padding(4)
		Me.txtC.MaxLength = 0
		Me.txtC.Name = "txtC"
		Me.txtC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtC.Size = New System.Drawing.Size(21, 22)
		Me.txtC.TabIndex = 109
		Me.txtC.Text = "Text3"
		Me.txtC.Visible = False
		'
		'txtB
		'
		Me.txtB.AcceptsReturn = True
		Me.txtB.BackColor = System.Drawing.SystemColors.Window
		Me.txtB.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtB.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtB.Location = New System.Drawing.Point(75, 546)
		Me.txtB.Margin = New System.Windows.Forms.Padding(4)
		Me.txtB.MaxLength = 0
		Me.txtB.Name = "txtB"
		Me.txtB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtB.Size = New System.Drawing.Size(21, 22)
		Me.txtB.TabIndex = 108
		Me.txtB.Text = "Text2"
		Me.txtB.Visible = False
		'
		'txtA
		'
		Me.txtA.AcceptsReturn = True
		Me.txtA.BackColor = System.Drawing.SystemColors.Window
		Me.txtA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtA.Location = New System.Drawing.Point(53, 546)
		Me.txtA.Margin = New System.Windows.Forms.Padding(4)
		Me.txtA.MaxLength = 0
		Me.txtA.Name = "txtA"
		Me.txtA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtA.Size = New System.Drawing.Size(21, 22)
		Me.txtA.TabIndex = 107
		Me.txtA.Text = "Text1"
		Me.txtA.Visible = False
		'
		'_txtTyuku_0
		'
		Me._txtTyuku_0.AcceptsReturn = True
		Me._txtTyuku_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._txtTyuku_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTyuku_0.ForeColor = System.Drawing.Color.Black
		Me._txtTyuku_0.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtTyuku.SetIndex(Me._txtTyuku_0, CType(0, Short))
		Me._txtTyuku_0.Location = New System.Drawing.Point(993, 290)
		Me._txtTyuku_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtTyuku_0.MaxLength = 10
		Me._txtTyuku_0.Name = "_txtTyuku_0"
		Me._txtTyuku_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTyuku_0.Size = New System.Drawing.Size(85, 22)
		Me._txtTyuku_0.TabIndex = 79
		'
		'_Frame4_0
		'
		Me._Frame4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame4_0.Controls.Add(Me._Option3_0)
		Me._Frame4_0.Controls.Add(Me._Option2_0)
		Me._Frame4_0.Controls.Add(Me._Option1_0)
		Me._Frame4_0.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame4_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.SetIndex(Me._Frame4_0, CType(0, Short))
		Me._Frame4_0.Location = New System.Drawing.Point(772, 276)
		Me._Frame4_0.Margin = New System.Windows.Forms.Padding(4)
		Me._Frame4_0.Name = "_Frame4_0"
		Me._Frame4_0.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame4_0.Size = New System.Drawing.Size(321, 41)
		Me._Frame4_0.TabIndex = 81
		Me._Frame4_0.TabStop = False
		Me._Frame4_0.Text = "中空層熱抵抗値（㎡・Ｋ/W)"
		'
		'_Option3_0
		'
		Me._Option3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.SetIndex(Me._Option3_0, CType(0, Short))
		Me._Option3_0.Location = New System.Drawing.Point(160, 20)
		Me._Option3_0.Margin = New System.Windows.Forms.Padding(4)
		Me._Option3_0.Name = "_Option3_0"
		Me._Option3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option3_0.Size = New System.Drawing.Size(65, 21)
		Me._Option3_0.TabIndex = 85
		Me._Option3_0.TabStop = True
		Me._Option3_0.Text = "開放"
		Me._Option3_0.UseVisualStyleBackColor = False
		'
		'_Option2_0
		'
		Me._Option2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_0, CType(0, Short))
		Me._Option2_0.Location = New System.Drawing.Point(75, 20)
		Me._Option2_0.Margin = New System.Windows.Forms.Padding(4)
		Me._Option2_0.Name = "_Option2_0"
		Me._Option2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_0.Size = New System.Drawing.Size(91, 22)
		Me._Option2_0.TabIndex = 84
		Me._Option2_0.TabStop = True
		Me._Option2_0.Text = "半密閉"
		Me._Option2_0.UseVisualStyleBackColor = False
		'
		'_Option1_0
		'
		Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_0, CType(0, Short))
		Me._Option1_0.Location = New System.Drawing.Point(11, 20)
		Me._Option1_0.Margin = New System.Windows.Forms.Padding(4)
		Me._Option1_0.Name = "_Option1_0"
		Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_0.Size = New System.Drawing.Size(76, 21)
		Me._Option1_0.TabIndex = 83
		Me._Option1_0.TabStop = True
		Me._Option1_0.Text = "密閉"
		Me._Option1_0.UseVisualStyleBackColor = False
		'
		'_txt90TokaRitu_1
		'
		Me._txt90TokaRitu_1.AcceptsReturn = True
		Me._txt90TokaRitu_1.BackColor = System.Drawing.SystemColors.ScrollBar
		Me._txt90TokaRitu_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90TokaRitu_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90TokaRitu.SetIndex(Me._txt90TokaRitu_1, CType(1, Short))
		Me._txt90TokaRitu_1.Location = New System.Drawing.Point(503, 336)
		Me._txt90TokaRitu_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90TokaRitu_1.MaxLength = 0
		Me._txt90TokaRitu_1.Name = "_txt90TokaRitu_1"
		Me._txt90TokaRitu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90TokaRitu_1.Size = New System.Drawing.Size(64, 22)
		Me._txt90TokaRitu_1.TabIndex = 99
		Me._txt90TokaRitu_1.Visible = False
		'
		'_Frame4_2
		'
		Me._Frame4_2.BackColor = System.Drawing.SystemColors.Control
		Me._Frame4_2.Controls.Add(Me._txtTyuku_2)
		Me._Frame4_2.Controls.Add(Me._Option3_2)
		Me._Frame4_2.Controls.Add(Me._Option2_2)
		Me._Frame4_2.Controls.Add(Me._Option1_2)
		Me._Frame4_2.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame4_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.SetIndex(Me._Frame4_2, CType(2, Short))
		Me._Frame4_2.Location = New System.Drawing.Point(774, 376)
		Me._Frame4_2.Margin = New System.Windows.Forms.Padding(4)
		Me._Frame4_2.Name = "_Frame4_2"
		Me._Frame4_2.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame4_2.Size = New System.Drawing.Size(321, 41)
		Me._Frame4_2.TabIndex = 91
		Me._Frame4_2.TabStop = False
		Me._Frame4_2.Text = "中空層熱抵抗値（㎡・Ｋ/W)"
		'
		'_txtTyuku_2
		'
		Me._txtTyuku_2.AcceptsReturn = True
		Me._txtTyuku_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._txtTyuku_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTyuku_2.ForeColor = System.Drawing.Color.Black
		Me._txtTyuku_2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtTyuku.SetIndex(Me._txtTyuku_2, CType(2, Short))
		Me._txtTyuku_2.Location = New System.Drawing.Point(224, 10)
		Me._txtTyuku_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtTyuku_2.MaxLength = 10
		Me._txtTyuku_2.Name = "_txtTyuku_2"
		Me._txtTyuku_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTyuku_2.Size = New System.Drawing.Size(85, 27)
		Me._txtTyuku_2.TabIndex = 95
		'
		'_Option3_2
		'
		Me._Option3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.SetIndex(Me._Option3_2, CType(2, Short))
		Me._Option3_2.Location = New System.Drawing.Point(160, 20)
		Me._Option3_2.Margin = New System.Windows.Forms.Padding(4)
		Me._Option3_2.Name = "_Option3_2"
		Me._Option3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option3_2.Size = New System.Drawing.Size(65, 21)
		Me._Option3_2.TabIndex = 94
		Me._Option3_2.TabStop = True
		Me._Option3_2.Text = "開放"
		Me._Option3_2.UseVisualStyleBackColor = False
		'
		'_Option2_2
		'
		Me._Option2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_2, CType(2, Short))
		Me._Option2_2.Location = New System.Drawing.Point(75, 20)
		Me._Option2_2.Margin = New System.Windows.Forms.Padding(4)
		Me._Option2_2.Name = "_Option2_2"
		Me._Option2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_2.Size = New System.Drawing.Size(91, 26)
		Me._Option2_2.TabIndex = 93
		Me._Option2_2.TabStop = True
		Me._Option2_2.Text = "半密閉"
		Me._Option2_2.UseVisualStyleBackColor = False
		'
		'_Option1_2
		'
		Me._Option1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_2, CType(2, Short))
		Me._Option1_2.Location = New System.Drawing.Point(11, 20)
		Me._Option1_2.Margin = New System.Windows.Forms.Padding(4)
		Me._Option1_2.Name = "_Option1_2"
		Me._Option1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_2.Size = New System.Drawing.Size(65, 21)
		Me._Option1_2.TabIndex = 92
		Me._Option1_2.TabStop = True
		Me._Option1_2.Text = "密閉"
		Me._Option1_2.UseVisualStyleBackColor = False
		'
		'_txtTyuku_1
		'
		Me._txtTyuku_1.AcceptsReturn = True
		Me._txtTyuku_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me._txtTyuku_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtTyuku_1.ForeColor = System.Drawing.Color.Black
		Me._txtTyuku_1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtTyuku.SetIndex(Me._txtTyuku_1, CType(1, Short))
		Me._txtTyuku_1.Location = New System.Drawing.Point(993, 339)
		Me._txtTyuku_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtTyuku_1.MaxLength = 10
		Me._txtTyuku_1.Name = "_txtTyuku_1"
		Me._txtTyuku_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtTyuku_1.Size = New System.Drawing.Size(85, 22)
		Me._txtTyuku_1.TabIndex = 90
		'
		'_Frame4_1
		'
		Me._Frame4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Frame4_1.Controls.Add(Me._Option1_1)
		Me._Frame4_1.Controls.Add(Me._Option2_1)
		Me._Frame4_1.Controls.Add(Me._Option3_1)
		Me._Frame4_1.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Frame4_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame4.SetIndex(Me._Frame4_1, CType(1, Short))
		Me._Frame4_1.Location = New System.Drawing.Point(774, 326)
		Me._Frame4_1.Margin = New System.Windows.Forms.Padding(4)
		Me._Frame4_1.Name = "_Frame4_1"
		Me._Frame4_1.Padding = New System.Windows.Forms.Padding(0)
		Me._Frame4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame4_1.Size = New System.Drawing.Size(321, 41)
		Me._Frame4_1.TabIndex = 86
		Me._Frame4_1.TabStop = False
		Me._Frame4_1.Text = "中空層熱抵抗値（㎡・Ｋ/W)"
		'
		'_Option1_1
		'
		Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.SetIndex(Me._Option1_1, CType(1, Short))
		Me._Option1_1.Location = New System.Drawing.Point(11, 20)
		Me._Option1_1.Margin = New System.Windows.Forms.Padding(4)
		Me._Option1_1.Name = "_Option1_1"
		Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option1_1.Size = New System.Drawing.Size(65, 22)
		Me._Option1_1.TabIndex = 89
		Me._Option1_1.TabStop = True
		Me._Option1_1.Text = "密閉"
		Me._Option1_1.UseVisualStyleBackColor = False
		'
		'_Option2_1
		'
		Me._Option2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.SetIndex(Me._Option2_1, CType(1, Short))
		Me._Option2_1.Location = New System.Drawing.Point(76, 20)
		Me._Option2_1.Margin = New System.Windows.Forms.Padding(4)
		Me._Option2_1.Name = "_Option2_1"
		Me._Option2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option2_1.Size = New System.Drawing.Size(77, 22)
		Me._Option2_1.TabIndex = 88
		Me._Option2_1.TabStop = True
		Me._Option2_1.Text = "半密閉"
		Me._Option2_1.UseVisualStyleBackColor = False
		'
		'_Option3_1
		'
		Me._Option3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Option3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Option3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.SetIndex(Me._Option3_1, CType(1, Short))
		Me._Option3_1.Location = New System.Drawing.Point(160, 20)
		Me._Option3_1.Margin = New System.Windows.Forms.Padding(4)
		Me._Option3_1.Name = "_Option3_1"
		Me._Option3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Option3_1.Size = New System.Drawing.Size(76, 21)
		Me._Option3_1.TabIndex = 87
		Me._Option3_1.TabStop = True
		Me._Option3_1.Text = "開放"
		Me._Option3_1.UseVisualStyleBackColor = False
		'
		'txtSitunai
		'
		Me.txtSitunai.AcceptsReturn = True
		Me.txtSitunai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtSitunai.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSitunai.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSitunai.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSitunai.Location = New System.Drawing.Point(887, 456)
		Me.txtSitunai.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSitunai.MaxLength = 9
		Me.txtSitunai.Name = "txtSitunai"
		Me.txtSitunai.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSitunai.Size = New System.Drawing.Size(85, 22)
		Me.txtSitunai.TabIndex = 78
		Me.txtSitunai.Text = "0.111"
		'
		'txtGaiki
		'
		Me.txtGaiki.AcceptsReturn = True
		Me.txtGaiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtGaiki.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGaiki.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGaiki.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtGaiki.Location = New System.Drawing.Point(876, 226)
		Me.txtGaiki.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGaiki.MaxLength = 9
		Me.txtGaiki.Name = "txtGaiki"
		Me.txtGaiki.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGaiki.Size = New System.Drawing.Size(85, 22)
		Me.txtGaiki.TabIndex = 77
		Me.txtGaiki.Text = "0.043"
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(1115, 712)
		Me.Command1.Margin = New System.Windows.Forms.Padding(4)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(196, 31)
		Me.Command1.TabIndex = 70
		Me.Command1.Text = "開口部データ入力終了"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'_txtHansyakeisu6_3
		'
		Me._txtHansyakeisu6_3.AcceptsReturn = True
		Me._txtHansyakeisu6_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6.SetIndex(Me._txtHansyakeisu6_3, CType(3, Short))
		Me._txtHansyakeisu6_3.Location = New System.Drawing.Point(1036, 566)
		Me._txtHansyakeisu6_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6_3.MaxLength = 0
		Me._txtHansyakeisu6_3.Name = "_txtHansyakeisu6_3"
		Me._txtHansyakeisu6_3.ReadOnly = True
		Me._txtHansyakeisu6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6_3.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu6_3.TabIndex = 69
		Me._txtHansyakeisu6_3.Visible = False
		'
		'_txtHansyakeisu5_3
		'
		Me._txtHansyakeisu5_3.AcceptsReturn = True
		Me._txtHansyakeisu5_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5.SetIndex(Me._txtHansyakeisu5_3, CType(3, Short))
		Me._txtHansyakeisu5_3.Location = New System.Drawing.Point(983, 566)
		Me._txtHansyakeisu5_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5_3.MaxLength = 0
		Me._txtHansyakeisu5_3.Name = "_txtHansyakeisu5_3"
		Me._txtHansyakeisu5_3.ReadOnly = True
		Me._txtHansyakeisu5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5_3.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu5_3.TabIndex = 68
		Me._txtHansyakeisu5_3.Visible = False
		'
		'_txtHansyakeisu4_3
		'
		Me._txtHansyakeisu4_3.AcceptsReturn = True
		Me._txtHansyakeisu4_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4.SetIndex(Me._txtHansyakeisu4_3, CType(3, Short))
		Me._txtHansyakeisu4_3.Location = New System.Drawing.Point(929, 566)
		Me._txtHansyakeisu4_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4_3.MaxLength = 0
		Me._txtHansyakeisu4_3.Name = "_txtHansyakeisu4_3"
		Me._txtHansyakeisu4_3.ReadOnly = True
		Me._txtHansyakeisu4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4_3.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu4_3.TabIndex = 67
		Me._txtHansyakeisu4_3.Visible = False
		'
		'_txtHansyakeisu3_3
		'
		Me._txtHansyakeisu3_3.AcceptsReturn = True
		Me._txtHansyakeisu3_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3.SetIndex(Me._txtHansyakeisu3_3, CType(3, Short))
		Me._txtHansyakeisu3_3.Location = New System.Drawing.Point(865, 566)
		Me._txtHansyakeisu3_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3_3.MaxLength = 0
		Me._txtHansyakeisu3_3.Name = "_txtHansyakeisu3_3"
		Me._txtHansyakeisu3_3.ReadOnly = True
		Me._txtHansyakeisu3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3_3.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu3_3.TabIndex = 66
		Me._txtHansyakeisu3_3.Visible = False
		'
		'_txtHansyakeisu2_3
		'
		Me._txtHansyakeisu2_3.AcceptsReturn = True
		Me._txtHansyakeisu2_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2.SetIndex(Me._txtHansyakeisu2_3, CType(3, Short))
		Me._txtHansyakeisu2_3.Location = New System.Drawing.Point(801, 566)
		Me._txtHansyakeisu2_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2_3.MaxLength = 0
		Me._txtHansyakeisu2_3.Name = "_txtHansyakeisu2_3"
		Me._txtHansyakeisu2_3.ReadOnly = True
		Me._txtHansyakeisu2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2_3.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu2_3.TabIndex = 65
		Me._txtHansyakeisu2_3.Visible = False
		'
		'_txtHansyakeisu1_3
		'
		Me._txtHansyakeisu1_3.AcceptsReturn = True
		Me._txtHansyakeisu1_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1.SetIndex(Me._txtHansyakeisu1_3, CType(3, Short))
		Me._txtHansyakeisu1_3.Location = New System.Drawing.Point(737, 566)
		Me._txtHansyakeisu1_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1_3.MaxLength = 0
		Me._txtHansyakeisu1_3.Name = "_txtHansyakeisu1_3"
		Me._txtHansyakeisu1_3.ReadOnly = True
		Me._txtHansyakeisu1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1_3.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu1_3.TabIndex = 64
		Me._txtHansyakeisu1_3.Visible = False
		'
		'_txtToukakeisu6_3
		'
		Me._txtToukakeisu6_3.AcceptsReturn = True
		Me._txtToukakeisu6_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu6_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu6_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu6.SetIndex(Me._txtToukakeisu6_3, CType(3, Short))
		Me._txtToukakeisu6_3.Location = New System.Drawing.Point(1283, 526)
		Me._txtToukakeisu6_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu6_3.MaxLength = 0
		Me._txtToukakeisu6_3.Name = "_txtToukakeisu6_3"
		Me._txtToukakeisu6_3.ReadOnly = True
		Me._txtToukakeisu6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu6_3.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu6_3.TabIndex = 63
		Me._txtToukakeisu6_3.Visible = False
		'
		'_txtToukakeisu5_3
		'
		Me._txtToukakeisu5_3.AcceptsReturn = True
		Me._txtToukakeisu5_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu5_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu5.SetIndex(Me._txtToukakeisu5_3, CType(3, Short))
		Me._txtToukakeisu5_3.Location = New System.Drawing.Point(1219, 526)
		Me._txtToukakeisu5_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu5_3.MaxLength = 0
		Me._txtToukakeisu5_3.Name = "_txtToukakeisu5_3"
		Me._txtToukakeisu5_3.ReadOnly = True
		Me._txtToukakeisu5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu5_3.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu5_3.TabIndex = 62
		Me._txtToukakeisu5_3.Visible = False
		'
		'_txtToukakeisu4_3
		'
		Me._txtToukakeisu4_3.AcceptsReturn = True
		Me._txtToukakeisu4_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu4_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu4_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu4.SetIndex(Me._txtToukakeisu4_3, CType(3, Short))
		Me._txtToukakeisu4_3.Location = New System.Drawing.Point(1165, 526)
		Me._txtToukakeisu4_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu4_3.MaxLength = 0
		Me._txtToukakeisu4_3.Name = "_txtToukakeisu4_3"
		Me._txtToukakeisu4_3.ReadOnly = True
		Me._txtToukakeisu4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu4_3.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu4_3.TabIndex = 61
		Me._txtToukakeisu4_3.Visible = False
		'
		'_txtToukakeisu3_3
		'
		Me._txtToukakeisu3_3.AcceptsReturn = True
		Me._txtToukakeisu3_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu3_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu3_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu3.SetIndex(Me._txtToukakeisu3_3, CType(3, Short))
		Me._txtToukakeisu3_3.Location = New System.Drawing.Point(1112, 526)
		Me._txtToukakeisu3_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu3_3.MaxLength = 0
		Me._txtToukakeisu3_3.Name = "_txtToukakeisu3_3"
		Me._txtToukakeisu3_3.ReadOnly = True
		Me._txtToukakeisu3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu3_3.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu3_3.TabIndex = 60
		Me._txtToukakeisu3_3.Visible = False
		'
		'_txtToukakeisu2_3
		'
		Me._txtToukakeisu2_3.AcceptsReturn = True
		Me._txtToukakeisu2_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu2_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu2_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu2.SetIndex(Me._txtToukakeisu2_3, CType(3, Short))
		Me._txtToukakeisu2_3.Location = New System.Drawing.Point(1048, 526)
		Me._txtToukakeisu2_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu2_3.MaxLength = 0
		Me._txtToukakeisu2_3.Name = "_txtToukakeisu2_3"
		Me._txtToukakeisu2_3.ReadOnly = True
		Me._txtToukakeisu2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu2_3.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu2_3.TabIndex = 59
		Me._txtToukakeisu2_3.Visible = False
		'
		'_txtToukakeisu1_3
		'
		Me._txtToukakeisu1_3.AcceptsReturn = True
		Me._txtToukakeisu1_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu1.SetIndex(Me._txtToukakeisu1_3, CType(3, Short))
		Me._txtToukakeisu1_3.Location = New System.Drawing.Point(984, 526)
		Me._txtToukakeisu1_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu1_3.MaxLength = 0
		Me._txtToukakeisu1_3.Name = "_txtToukakeisu1_3"
		Me._txtToukakeisu1_3.ReadOnly = True
		Me._txtToukakeisu1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu1_3.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu1_3.TabIndex = 58
		Me._txtToukakeisu1_3.Visible = False
		'
		'_txtNetuteikouti_3
		'
		Me._txtNetuteikouti_3.AcceptsReturn = True
		Me._txtNetuteikouti_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtNetuteikouti_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuteikouti_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNetuteikouti.SetIndex(Me._txtNetuteikouti_3, CType(3, Short))
		Me._txtNetuteikouti_3.Location = New System.Drawing.Point(920, 526)
		Me._txtNetuteikouti_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuteikouti_3.MaxLength = 0
		Me._txtNetuteikouti_3.Name = "_txtNetuteikouti_3"
		Me._txtNetuteikouti_3.ReadOnly = True
		Me._txtNetuteikouti_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNetuteikouti_3.Size = New System.Drawing.Size(53, 22)
		Me._txtNetuteikouti_3.TabIndex = 57
		Me._txtNetuteikouti_3.Visible = False
		'
		'_txtHansyakeisu6_2
		'
		Me._txtHansyakeisu6_2.AcceptsReturn = True
		Me._txtHansyakeisu6_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6.SetIndex(Me._txtHansyakeisu6_2, CType(2, Short))
		Me._txtHansyakeisu6_2.Location = New System.Drawing.Point(1047, 366)
		Me._txtHansyakeisu6_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6_2.MaxLength = 0
		Me._txtHansyakeisu6_2.Name = "_txtHansyakeisu6_2"
		Me._txtHansyakeisu6_2.ReadOnly = True
		Me._txtHansyakeisu6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6_2.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu6_2.TabIndex = 56
		Me._txtHansyakeisu6_2.Visible = False
		'
		'_txtHansyakeisu5_2
		'
		Me._txtHansyakeisu5_2.AcceptsReturn = True
		Me._txtHansyakeisu5_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5.SetIndex(Me._txtHansyakeisu5_2, CType(2, Short))
		Me._txtHansyakeisu5_2.Location = New System.Drawing.Point(993, 366)
		Me._txtHansyakeisu5_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5_2.MaxLength = 0
		Me._txtHansyakeisu5_2.Name = "_txtHansyakeisu5_2"
		Me._txtHansyakeisu5_2.ReadOnly = True
		Me._txtHansyakeisu5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5_2.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu5_2.TabIndex = 55
		Me._txtHansyakeisu5_2.Visible = False
		'
		'_txtHansyakeisu4_2
		'
		Me._txtHansyakeisu4_2.AcceptsReturn = True
		Me._txtHansyakeisu4_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4.SetIndex(Me._txtHansyakeisu4_2, CType(2, Short))
		Me._txtHansyakeisu4_2.Location = New System.Drawing.Point(929, 366)
		Me._txtHansyakeisu4_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4_2.MaxLength = 0
		Me._txtHansyakeisu4_2.Name = "_txtHansyakeisu4_2"
		Me._txtHansyakeisu4_2.ReadOnly = True
		Me._txtHansyakeisu4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4_2.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu4_2.TabIndex = 54
		Me._txtHansyakeisu4_2.Visible = False
		'
		'_txtHansyakeisu3_2
		'
		Me._txtHansyakeisu3_2.AcceptsReturn = True
		Me._txtHansyakeisu3_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3.SetIndex(Me._txtHansyakeisu3_2, CType(2, Short))
		Me._txtHansyakeisu3_2.Location = New System.Drawing.Point(865, 366)
		Me._txtHansyakeisu3_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3_2.MaxLength = 0
		Me._txtHansyakeisu3_2.Name = "_txtHansyakeisu3_2"
		Me._txtHansyakeisu3_2.ReadOnly = True
		Me._txtHansyakeisu3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3_2.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu3_2.TabIndex = 53
		Me._txtHansyakeisu3_2.Visible = False
		'
		'_txtHansyakeisu2_2
		'
		Me._txtHansyakeisu2_2.AcceptsReturn = True
		Me._txtHansyakeisu2_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2.SetIndex(Me._txtHansyakeisu2_2, CType(2, Short))
		Me._txtHansyakeisu2_2.Location = New System.Drawing.Point(801, 366)
		Me._txtHansyakeisu2_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2_2.MaxLength = 0
		Me._txtHansyakeisu2_2.Name = "_txtHansyakeisu2_2"
		Me._txtHansyakeisu2_2.ReadOnly = True
		Me._txtHansyakeisu2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2_2.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu2_2.TabIndex = 52
		Me._txtHansyakeisu2_2.Visible = False
		'
		'_txtHansyakeisu1_2
		'
		Me._txtHansyakeisu1_2.AcceptsReturn = True
		Me._txtHansyakeisu1_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1.SetIndex(Me._txtHansyakeisu1_2, CType(2, Short))
		Me._txtHansyakeisu1_2.Location = New System.Drawing.Point(1256, 395)
		Me._txtHansyakeisu1_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1_2.MaxLength = 0
		Me._txtHansyakeisu1_2.Name = "_txtHansyakeisu1_2"
		Me._txtHansyakeisu1_2.ReadOnly = True
		Me._txtHansyakeisu1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1_2.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu1_2.TabIndex = 51
		Me._txtHansyakeisu1_2.Visible = False
		'
		'_txtToukakeisu6_2
		'
		Me._txtToukakeisu6_2.AcceptsReturn = True
		Me._txtToukakeisu6_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu6_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu6_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu6.SetIndex(Me._txtToukakeisu6_2, CType(2, Short))
		Me._txtToukakeisu6_2.Location = New System.Drawing.Point(1057, 336)
		Me._txtToukakeisu6_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu6_2.MaxLength = 0
		Me._txtToukakeisu6_2.Name = "_txtToukakeisu6_2"
		Me._txtToukakeisu6_2.ReadOnly = True
		Me._txtToukakeisu6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu6_2.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu6_2.TabIndex = 50
		Me._txtToukakeisu6_2.Visible = False
		'
		'_txtToukakeisu5_2
		'
		Me._txtToukakeisu5_2.AcceptsReturn = True
		Me._txtToukakeisu5_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu5.SetIndex(Me._txtToukakeisu5_2, CType(2, Short))
		Me._txtToukakeisu5_2.Location = New System.Drawing.Point(993, 336)
		Me._txtToukakeisu5_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu5_2.MaxLength = 0
		Me._txtToukakeisu5_2.Name = "_txtToukakeisu5_2"
		Me._txtToukakeisu5_2.ReadOnly = True
		Me._txtToukakeisu5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu5_2.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu5_2.TabIndex = 49
		Me._txtToukakeisu5_2.Visible = False
		'
		'_txtToukakeisu4_2
		'
		Me._txtToukakeisu4_2.AcceptsReturn = True
		Me._txtToukakeisu4_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu4_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu4.SetIndex(Me._txtToukakeisu4_2, CType(2, Short))
		Me._txtToukakeisu4_2.Location = New System.Drawing.Point(929, 336)
		Me._txtToukakeisu4_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu4_2.MaxLength = 0
		Me._txtToukakeisu4_2.Name = "_txtToukakeisu4_2"
		Me._txtToukakeisu4_2.ReadOnly = True
		Me._txtToukakeisu4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu4_2.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu4_2.TabIndex = 48
		Me._txtToukakeisu4_2.Visible = False
		'
		'_txtToukakeisu3_2
		'
		Me._txtToukakeisu3_2.AcceptsReturn = True
		Me._txtToukakeisu3_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu3_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu3_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu3.SetIndex(Me._txtToukakeisu3_2, CType(2, Short))
		Me._txtToukakeisu3_2.Location = New System.Drawing.Point(876, 336)
		Me._txtToukakeisu3_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu3_2.MaxLength = 0
		Me._txtToukakeisu3_2.Name = "_txtToukakeisu3_2"
		Me._txtToukakeisu3_2.ReadOnly = True
		Me._txtToukakeisu3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu3_2.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu3_2.TabIndex = 47
		Me._txtToukakeisu3_2.Visible = False
		'
		'_txtToukakeisu2_2
		'
		Me._txtToukakeisu2_2.AcceptsReturn = True
		Me._txtToukakeisu2_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu2_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu2_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu2.SetIndex(Me._txtToukakeisu2_2, CType(2, Short))
		Me._txtToukakeisu2_2.Location = New System.Drawing.Point(812, 336)
		Me._txtToukakeisu2_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu2_2.MaxLength = 0
		Me._txtToukakeisu2_2.Name = "_txtToukakeisu2_2"
		Me._txtToukakeisu2_2.ReadOnly = True
		Me._txtToukakeisu2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu2_2.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu2_2.TabIndex = 46
		Me._txtToukakeisu2_2.Visible = False
		'
		'_txtToukakeisu1_2
		'
		Me._txtToukakeisu1_2.AcceptsReturn = True
		Me._txtToukakeisu1_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu1.SetIndex(Me._txtToukakeisu1_2, CType(2, Short))
		Me._txtToukakeisu1_2.Location = New System.Drawing.Point(1256, 354)
		Me._txtToukakeisu1_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu1_2.MaxLength = 0
		Me._txtToukakeisu1_2.Name = "_txtToukakeisu1_2"
		Me._txtToukakeisu1_2.ReadOnly = True
		Me._txtToukakeisu1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu1_2.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu1_2.TabIndex = 45
		Me._txtToukakeisu1_2.Visible = False
		'
		'_txtNetuteikouti_2
		'
		Me._txtNetuteikouti_2.AcceptsReturn = True
		Me._txtNetuteikouti_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtNetuteikouti_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuteikouti_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNetuteikouti.SetIndex(Me._txtNetuteikouti_2, CType(2, Short))
		Me._txtNetuteikouti_2.Location = New System.Drawing.Point(445, 20)
		Me._txtNetuteikouti_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuteikouti_2.MaxLength = 0
		Me._txtNetuteikouti_2.Name = "_txtNetuteikouti_2"
		Me._txtNetuteikouti_2.ReadOnly = True
		Me._txtNetuteikouti_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNetuteikouti_2.Size = New System.Drawing.Size(53, 33)
		Me._txtNetuteikouti_2.TabIndex = 44
		Me._txtNetuteikouti_2.Visible = False
		'
		'_txtHansyakeisu6_1
		'
		Me._txtHansyakeisu6_1.AcceptsReturn = True
		Me._txtHansyakeisu6_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6.SetIndex(Me._txtHansyakeisu6_1, CType(1, Short))
		Me._txtHansyakeisu6_1.Location = New System.Drawing.Point(1047, 296)
		Me._txtHansyakeisu6_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6_1.MaxLength = 0
		Me._txtHansyakeisu6_1.Name = "_txtHansyakeisu6_1"
		Me._txtHansyakeisu6_1.ReadOnly = True
		Me._txtHansyakeisu6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6_1.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu6_1.TabIndex = 43
		Me._txtHansyakeisu6_1.Visible = False
		'
		'_txtHansyakeisu5_1
		'
		Me._txtHansyakeisu5_1.AcceptsReturn = True
		Me._txtHansyakeisu5_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5.SetIndex(Me._txtHansyakeisu5_1, CType(1, Short))
		Me._txtHansyakeisu5_1.Location = New System.Drawing.Point(993, 296)
		Me._txtHansyakeisu5_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5_1.MaxLength = 0
		Me._txtHansyakeisu5_1.Name = "_txtHansyakeisu5_1"
		Me._txtHansyakeisu5_1.ReadOnly = True
		Me._txtHansyakeisu5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5_1.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu5_1.TabIndex = 42
		Me._txtHansyakeisu5_1.Visible = False
		'
		'_txtHansyakeisu4_1
		'
		Me._txtHansyakeisu4_1.AcceptsReturn = True
		Me._txtHansyakeisu4_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4.SetIndex(Me._txtHansyakeisu4_1, CType(1, Short))
		Me._txtHansyakeisu4_1.Location = New System.Drawing.Point(929, 296)
		Me._txtHansyakeisu4_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4_1.MaxLength = 0
		Me._txtHansyakeisu4_1.Name = "_txtHansyakeisu4_1"
		Me._txtHansyakeisu4_1.ReadOnly = True
		Me._txtHansyakeisu4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4_1.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu4_1.TabIndex = 41
		Me._txtHansyakeisu4_1.Visible = False
		'
		'_txtHansyakeisu3_1
		'
		Me._txtHansyakeisu3_1.AcceptsReturn = True
		Me._txtHansyakeisu3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3.SetIndex(Me._txtHansyakeisu3_1, CType(1, Short))
		Me._txtHansyakeisu3_1.Location = New System.Drawing.Point(865, 296)
		Me._txtHansyakeisu3_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3_1.MaxLength = 0
		Me._txtHansyakeisu3_1.Name = "_txtHansyakeisu3_1"
		Me._txtHansyakeisu3_1.ReadOnly = True
		Me._txtHansyakeisu3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3_1.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu3_1.TabIndex = 40
		Me._txtHansyakeisu3_1.Visible = False
		'
		'_txtHansyakeisu2_1
		'
		Me._txtHansyakeisu2_1.AcceptsReturn = True
		Me._txtHansyakeisu2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2.SetIndex(Me._txtHansyakeisu2_1, CType(1, Short))
		Me._txtHansyakeisu2_1.Location = New System.Drawing.Point(801, 296)
		Me._txtHansyakeisu2_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2_1.MaxLength = 0
		Me._txtHansyakeisu2_1.Name = "_txtHansyakeisu2_1"
		Me._txtHansyakeisu2_1.ReadOnly = True
		Me._txtHansyakeisu2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2_1.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu2_1.TabIndex = 39
		Me._txtHansyakeisu2_1.Visible = False
		'
		'_txtHansyakeisu1_1
		'
		Me._txtHansyakeisu1_1.AcceptsReturn = True
		Me._txtHansyakeisu1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1.SetIndex(Me._txtHansyakeisu1_1, CType(1, Short))
		Me._txtHansyakeisu1_1.Location = New System.Drawing.Point(1256, 311)
		Me._txtHansyakeisu1_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1_1.MaxLength = 0
		Me._txtHansyakeisu1_1.Name = "_txtHansyakeisu1_1"
		Me._txtHansyakeisu1_1.ReadOnly = True
		Me._txtHansyakeisu1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1_1.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu1_1.TabIndex = 38
		Me._txtHansyakeisu1_1.Visible = False
		'
		'_txtToukakeisu6_1
		'
		Me._txtToukakeisu6_1.AcceptsReturn = True
		Me._txtToukakeisu6_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu6_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu6.SetIndex(Me._txtToukakeisu6_1, CType(1, Short))
		Me._txtToukakeisu6_1.Location = New System.Drawing.Point(1057, 266)
		Me._txtToukakeisu6_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu6_1.MaxLength = 0
		Me._txtToukakeisu6_1.Name = "_txtToukakeisu6_1"
		Me._txtToukakeisu6_1.ReadOnly = True
		Me._txtToukakeisu6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu6_1.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu6_1.TabIndex = 37
		Me._txtToukakeisu6_1.Visible = False
		'
		'_txtToukakeisu5_1
		'
		Me._txtToukakeisu5_1.AcceptsReturn = True
		Me._txtToukakeisu5_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu5.SetIndex(Me._txtToukakeisu5_1, CType(1, Short))
		Me._txtToukakeisu5_1.Location = New System.Drawing.Point(993, 266)
		Me._txtToukakeisu5_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu5_1.MaxLength = 0
		Me._txtToukakeisu5_1.Name = "_txtToukakeisu5_1"
		Me._txtToukakeisu5_1.ReadOnly = True
		Me._txtToukakeisu5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu5_1.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu5_1.TabIndex = 36
		Me._txtToukakeisu5_1.Visible = False
		'
		'_txtToukakeisu4_1
		'
		Me._txtToukakeisu4_1.AcceptsReturn = True
		Me._txtToukakeisu4_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu4_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu4.SetIndex(Me._txtToukakeisu4_1, CType(1, Short))
		Me._txtToukakeisu4_1.Location = New System.Drawing.Point(929, 266)
		Me._txtToukakeisu4_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu4_1.MaxLength = 0
		Me._txtToukakeisu4_1.Name = "_txtToukakeisu4_1"
		Me._txtToukakeisu4_1.ReadOnly = True
		Me._txtToukakeisu4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu4_1.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu4_1.TabIndex = 35
		Me._txtToukakeisu4_1.Visible = False
		'
		'_txtToukakeisu3_1
		'
		Me._txtToukakeisu3_1.AcceptsReturn = True
		Me._txtToukakeisu3_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu3_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu3_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu3.SetIndex(Me._txtToukakeisu3_1, CType(1, Short))
		Me._txtToukakeisu3_1.Location = New System.Drawing.Point(876, 266)
		Me._txtToukakeisu3_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu3_1.MaxLength = 0
		Me._txtToukakeisu3_1.Name = "_txtToukakeisu3_1"
		Me._txtToukakeisu3_1.ReadOnly = True
		Me._txtToukakeisu3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu3_1.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu3_1.TabIndex = 34
		Me._txtToukakeisu3_1.Visible = False
		'
		'_txtToukakeisu2_1
		'
		Me._txtToukakeisu2_1.AcceptsReturn = True
		Me._txtToukakeisu2_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu2_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu2_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu2.SetIndex(Me._txtToukakeisu2_1, CType(1, Short))
		Me._txtToukakeisu2_1.Location = New System.Drawing.Point(812, 266)
		Me._txtToukakeisu2_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu2_1.MaxLength = 0
		Me._txtToukakeisu2_1.Name = "_txtToukakeisu2_1"
		Me._txtToukakeisu2_1.ReadOnly = True
		Me._txtToukakeisu2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu2_1.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu2_1.TabIndex = 33
		Me._txtToukakeisu2_1.Visible = False
		'
		'_txtToukakeisu1_1
		'
		Me._txtToukakeisu1_1.AcceptsReturn = True
		Me._txtToukakeisu1_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu1.SetIndex(Me._txtToukakeisu1_1, CType(1, Short))
		Me._txtToukakeisu1_1.Location = New System.Drawing.Point(1256, 276)
		Me._txtToukakeisu1_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu1_1.MaxLength = 0
		Me._txtToukakeisu1_1.Name = "_txtToukakeisu1_1"
		Me._txtToukakeisu1_1.ReadOnly = True
		Me._txtToukakeisu1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu1_1.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu1_1.TabIndex = 32
		Me._txtToukakeisu1_1.Visible = False
		'
		'_txtNetuteikouti_1
		'
		Me._txtNetuteikouti_1.AcceptsReturn = True
		Me._txtNetuteikouti_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtNetuteikouti_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuteikouti_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNetuteikouti.SetIndex(Me._txtNetuteikouti_1, CType(1, Short))
		Me._txtNetuteikouti_1.Location = New System.Drawing.Point(684, 266)
		Me._txtNetuteikouti_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuteikouti_1.MaxLength = 0
		Me._txtNetuteikouti_1.Name = "_txtNetuteikouti_1"
		Me._txtNetuteikouti_1.ReadOnly = True
		Me._txtNetuteikouti_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNetuteikouti_1.Size = New System.Drawing.Size(53, 22)
		Me._txtNetuteikouti_1.TabIndex = 31
		Me._txtNetuteikouti_1.Visible = False
		'
		'_txtHansyakeisu6_0
		'
		Me._txtHansyakeisu6_0.AcceptsReturn = True
		Me._txtHansyakeisu6_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu6_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu6.SetIndex(Me._txtHansyakeisu6_0, CType(0, Short))
		Me._txtHansyakeisu6_0.Location = New System.Drawing.Point(1036, 206)
		Me._txtHansyakeisu6_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu6_0.MaxLength = 0
		Me._txtHansyakeisu6_0.Name = "_txtHansyakeisu6_0"
		Me._txtHansyakeisu6_0.ReadOnly = True
		Me._txtHansyakeisu6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu6_0.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu6_0.TabIndex = 30
		Me._txtHansyakeisu6_0.Visible = False
		'
		'_txtHansyakeisu5_0
		'
		Me._txtHansyakeisu5_0.AcceptsReturn = True
		Me._txtHansyakeisu5_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu5.SetIndex(Me._txtHansyakeisu5_0, CType(0, Short))
		Me._txtHansyakeisu5_0.Location = New System.Drawing.Point(983, 206)
		Me._txtHansyakeisu5_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu5_0.MaxLength = 0
		Me._txtHansyakeisu5_0.Name = "_txtHansyakeisu5_0"
		Me._txtHansyakeisu5_0.ReadOnly = True
		Me._txtHansyakeisu5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu5_0.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu5_0.TabIndex = 29
		Me._txtHansyakeisu5_0.Visible = False
		'
		'_txtHansyakeisu4_0
		'
		Me._txtHansyakeisu4_0.AcceptsReturn = True
		Me._txtHansyakeisu4_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu4_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu4.SetIndex(Me._txtHansyakeisu4_0, CType(0, Short))
		Me._txtHansyakeisu4_0.Location = New System.Drawing.Point(929, 206)
		Me._txtHansyakeisu4_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu4_0.MaxLength = 0
		Me._txtHansyakeisu4_0.Name = "_txtHansyakeisu4_0"
		Me._txtHansyakeisu4_0.ReadOnly = True
		Me._txtHansyakeisu4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu4_0.Size = New System.Drawing.Size(43, 22)
		Me._txtHansyakeisu4_0.TabIndex = 28
		Me._txtHansyakeisu4_0.Visible = False
		'
		'_txtHansyakeisu3_0
		'
		Me._txtHansyakeisu3_0.AcceptsReturn = True
		Me._txtHansyakeisu3_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu3_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu3.SetIndex(Me._txtHansyakeisu3_0, CType(0, Short))
		Me._txtHansyakeisu3_0.Location = New System.Drawing.Point(865, 206)
		Me._txtHansyakeisu3_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu3_0.MaxLength = 0
		Me._txtHansyakeisu3_0.Name = "_txtHansyakeisu3_0"
		Me._txtHansyakeisu3_0.ReadOnly = True
		Me._txtHansyakeisu3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu3_0.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu3_0.TabIndex = 27
		Me._txtHansyakeisu3_0.Visible = False
		'
		'_txtHansyakeisu2_0
		'
		Me._txtHansyakeisu2_0.AcceptsReturn = True
		Me._txtHansyakeisu2_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu2.SetIndex(Me._txtHansyakeisu2_0, CType(0, Short))
		Me._txtHansyakeisu2_0.Location = New System.Drawing.Point(801, 206)
		Me._txtHansyakeisu2_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu2_0.MaxLength = 0
		Me._txtHansyakeisu2_0.Name = "_txtHansyakeisu2_0"
		Me._txtHansyakeisu2_0.ReadOnly = True
		Me._txtHansyakeisu2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu2_0.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu2_0.TabIndex = 26
		Me._txtHansyakeisu2_0.Visible = False
		'
		'_txtHansyakeisu1_0
		'
		Me._txtHansyakeisu1_0.AcceptsReturn = True
		Me._txtHansyakeisu1_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtHansyakeisu1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtHansyakeisu1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHansyakeisu1.SetIndex(Me._txtHansyakeisu1_0, CType(0, Short))
		Me._txtHansyakeisu1_0.Location = New System.Drawing.Point(737, 206)
		Me._txtHansyakeisu1_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtHansyakeisu1_0.MaxLength = 0
		Me._txtHansyakeisu1_0.Name = "_txtHansyakeisu1_0"
		Me._txtHansyakeisu1_0.ReadOnly = True
		Me._txtHansyakeisu1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtHansyakeisu1_0.Size = New System.Drawing.Size(53, 22)
		Me._txtHansyakeisu1_0.TabIndex = 25
		Me._txtHansyakeisu1_0.Visible = False
		'
		'_txtToukakeisu6_0
		'
		Me._txtToukakeisu6_0.AcceptsReturn = True
		Me._txtToukakeisu6_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu6_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu6.SetIndex(Me._txtToukakeisu6_0, CType(0, Short))
		Me._txtToukakeisu6_0.Location = New System.Drawing.Point(1047, 176)
		Me._txtToukakeisu6_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu6_0.MaxLength = 0
		Me._txtToukakeisu6_0.Name = "_txtToukakeisu6_0"
		Me._txtToukakeisu6_0.ReadOnly = True
		Me._txtToukakeisu6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu6_0.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu6_0.TabIndex = 24
		Me._txtToukakeisu6_0.Visible = False
		'
		'_txtToukakeisu5_0
		'
		Me._txtToukakeisu5_0.AcceptsReturn = True
		Me._txtToukakeisu5_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu5_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu5.SetIndex(Me._txtToukakeisu5_0, CType(0, Short))
		Me._txtToukakeisu5_0.Location = New System.Drawing.Point(983, 176)
		Me._txtToukakeisu5_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu5_0.MaxLength = 0
		Me._txtToukakeisu5_0.Name = "_txtToukakeisu5_0"
		Me._txtToukakeisu5_0.ReadOnly = True
		Me._txtToukakeisu5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu5_0.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu5_0.TabIndex = 23
		Me._txtToukakeisu5_0.Visible = False
		'
		'_txtToukakeisu4_0
		'
		Me._txtToukakeisu4_0.AcceptsReturn = True
		Me._txtToukakeisu4_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu4_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu4_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu4.SetIndex(Me._txtToukakeisu4_0, CType(0, Short))
		Me._txtToukakeisu4_0.Location = New System.Drawing.Point(929, 176)
		Me._txtToukakeisu4_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu4_0.MaxLength = 0
		Me._txtToukakeisu4_0.Name = "_txtToukakeisu4_0"
		Me._txtToukakeisu4_0.ReadOnly = True
		Me._txtToukakeisu4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu4_0.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu4_0.TabIndex = 22
		Me._txtToukakeisu4_0.Visible = False
		'
		'_txtToukakeisu3_0
		'
		Me._txtToukakeisu3_0.AcceptsReturn = True
		Me._txtToukakeisu3_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu3_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu3_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu3.SetIndex(Me._txtToukakeisu3_0, CType(0, Short))
		Me._txtToukakeisu3_0.Location = New System.Drawing.Point(876, 176)
		Me._txtToukakeisu3_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu3_0.MaxLength = 0
		Me._txtToukakeisu3_0.Name = "_txtToukakeisu3_0"
		Me._txtToukakeisu3_0.ReadOnly = True
		Me._txtToukakeisu3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu3_0.Size = New System.Drawing.Size(43, 22)
		Me._txtToukakeisu3_0.TabIndex = 21
		Me._txtToukakeisu3_0.Visible = False
		'
		'_txtToukakeisu2_0
		'
		Me._txtToukakeisu2_0.AcceptsReturn = True
		Me._txtToukakeisu2_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu2_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu2_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu2.SetIndex(Me._txtToukakeisu2_0, CType(0, Short))
		Me._txtToukakeisu2_0.Location = New System.Drawing.Point(812, 176)
		Me._txtToukakeisu2_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu2_0.MaxLength = 0
		Me._txtToukakeisu2_0.Name = "_txtToukakeisu2_0"
		Me._txtToukakeisu2_0.ReadOnly = True
		Me._txtToukakeisu2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu2_0.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu2_0.TabIndex = 20
		Me._txtToukakeisu2_0.Visible = False
		'
		'_txtToukakeisu1_0
		'
		Me._txtToukakeisu1_0.AcceptsReturn = True
		Me._txtToukakeisu1_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtToukakeisu1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtToukakeisu1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtToukakeisu1.SetIndex(Me._txtToukakeisu1_0, CType(0, Short))
		Me._txtToukakeisu1_0.Location = New System.Drawing.Point(748, 176)
		Me._txtToukakeisu1_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtToukakeisu1_0.MaxLength = 0
		Me._txtToukakeisu1_0.Name = "_txtToukakeisu1_0"
		Me._txtToukakeisu1_0.ReadOnly = True
		Me._txtToukakeisu1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtToukakeisu1_0.Size = New System.Drawing.Size(53, 22)
		Me._txtToukakeisu1_0.TabIndex = 19
		Me._txtToukakeisu1_0.Visible = False
		'
		'_txtNetuteikouti_0
		'
		Me._txtNetuteikouti_0.AcceptsReturn = True
		Me._txtNetuteikouti_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtNetuteikouti_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtNetuteikouti_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtNetuteikouti.SetIndex(Me._txtNetuteikouti_0, CType(0, Short))
		Me._txtNetuteikouti_0.Location = New System.Drawing.Point(684, 176)
		Me._txtNetuteikouti_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtNetuteikouti_0.MaxLength = 0
		Me._txtNetuteikouti_0.Name = "_txtNetuteikouti_0"
		Me._txtNetuteikouti_0.ReadOnly = True
		Me._txtNetuteikouti_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtNetuteikouti_0.Size = New System.Drawing.Size(53, 22)
		Me._txtNetuteikouti_0.TabIndex = 18
		Me._txtNetuteikouti_0.Visible = False
		'
		'txtSosu
		'
		Me.txtSosu.AcceptsReturn = True
		Me.txtSosu.BackColor = System.Drawing.SystemColors.Window
		Me.txtSosu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSosu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSosu.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtSosu.Location = New System.Drawing.Point(95, 20)
		Me.txtSosu.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSosu.MaxLength = 1
		Me.txtSosu.Name = "txtSosu"
		Me.txtSosu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSosu.Size = New System.Drawing.Size(32, 33)
		Me.txtSosu.TabIndex = 17
		'
		'cmdRew
		'
		Me.cmdRew.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRew.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRew.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdRew.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRew.Location = New System.Drawing.Point(447, 749)
		Me.cmdRew.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdRew.Name = "cmdRew"
		Me.cmdRew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRew.Size = New System.Drawing.Size(89, 43)
		Me.cmdRew.TabIndex = 15
		Me.cmdRew.Text = "<<戻る"
		Me.cmdRew.UseVisualStyleBackColor = False
		'
		'cmdFF
		'
		Me.cmdFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFF.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmdFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFF.Location = New System.Drawing.Point(540, 749)
		Me.cmdFF.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdFF.Name = "cmdFF"
		Me.cmdFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFF.Size = New System.Drawing.Size(197, 42)
		Me.cmdFF.TabIndex = 14
		Me.cmdFF.Text = "次の開口部データへ>>"
		Me.cmdFF.UseVisualStyleBackColor = False
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(801, 772)
		Me.cmdAdd.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(87, 31)
		Me.cmdAdd.TabIndex = 13
		Me.cmdAdd.Text = "登録"
		Me.cmdAdd.UseVisualStyleBackColor = False
		Me.cmdAdd.Visible = False
		'
		'txtKaikoubu
		'
		Me.txtKaikoubu.AcceptsReturn = True
		Me.txtKaikoubu.BackColor = System.Drawing.SystemColors.Window
		Me.txtKaikoubu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKaikoubu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKaikoubu.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtKaikoubu.Location = New System.Drawing.Point(436, 176)
		Me.txtKaikoubu.Margin = New System.Windows.Forms.Padding(4)
		Me.txtKaikoubu.MaxLength = 15
		Me.txtKaikoubu.Name = "txtKaikoubu"
		Me.txtKaikoubu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtKaikoubu.Size = New System.Drawing.Size(213, 22)
		Me.txtKaikoubu.TabIndex = 0
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame3.Location = New System.Drawing.Point(775, 206)
		Me.Frame3.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(311, 51)
		Me.Frame3.TabIndex = 80
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "外気側熱抵抗値(㎡・K/W)"
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.SystemColors.Control
		Me.Frame5.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame5.Location = New System.Drawing.Point(774, 436)
		Me.Frame5.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(321, 51)
		Me.Frame5.TabIndex = 82
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "室内側熱抵抗値（㎡・Ｋ/K)"
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Button3)
		Me.Frame1.Controls.Add(Me._txtSikibetu_3)
		Me.Frame1.Controls.Add(Me.Button6)
		Me.Frame1.Controls.Add(Me.Button5)
		Me.Frame1.Controls.Add(Me._txtSikibetu_2)
		Me.Frame1.Controls.Add(Me.Button1)
		Me.Frame1.Controls.Add(Me._txt90HansyaRituA_3)
		Me.Frame1.Controls.Add(Me._txtSikibetu_1)
		Me.Frame1.Controls.Add(Me._txt90HansyaRituA_2)
		Me.Frame1.Controls.Add(Me._txt90HansyaRituA_0)
		Me.Frame1.Controls.Add(Me._txt90HansyaRitu_3)
		Me.Frame1.Controls.Add(Me._txt90HansyaRitu_2)
		Me.Frame1.Controls.Add(Me._txt90HansyaRitu_1)
		Me.Frame1.Controls.Add(Me._txt90TokaRitu_3)
		Me.Frame1.Controls.Add(Me._txt90TokaRitu_2)
		Me.Frame1.Controls.Add(Me._txt90HansyaRitu_0)
		Me.Frame1.Controls.Add(Me._txtSikibetu_0)
		Me.Frame1.Controls.Add(Me._txt90TokaRitu_0)
		Me.Frame1.Controls.Add(Me._txtSouname_3)
		Me.Frame1.Controls.Add(Me._cmdSentaku_3)
		Me.Frame1.Controls.Add(Me._txtSouname_2)
		Me.Frame1.Controls.Add(Me._txt90HansyaRituA_1)
		Me.Frame1.Controls.Add(Me._cmdSentaku_2)
		Me.Frame1.Controls.Add(Me._txtSouname_1)
		Me.Frame1.Controls.Add(Me._cmdSentaku_1)
		Me.Frame1.Controls.Add(Me._txtSouname_0)
		Me.Frame1.Controls.Add(Me._cmdSentaku_0)
		Me.Frame1.Controls.Add(Me.Label10)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.txtSosu)
		Me.Frame1.Controls.Add(Me._txtNetuteikouti_2)
		Me.Frame1.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Red
		Me.Frame1.Location = New System.Drawing.Point(151, 248)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(621, 231)
		Me.Frame1.TabIndex = 2
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "開口部断面"
		'
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Button3.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button3.ForeColor = System.Drawing.Color.Black
		Me.Button3.Location = New System.Drawing.Point(524, 93)
		Me.Button3.Margin = New System.Windows.Forms.Padding(4)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(88, 32)
		Me.Button3.TabIndex = 177
		Me.Button3.Text = "1行削除"
		Me.Button3.UseVisualStyleBackColor = False
		'
		'_txtSikibetu_3
		'
		Me._txtSikibetu_3.AcceptsReturn = True
		Me._txtSikibetu_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSikibetu_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSikibetu_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSikibetu.SetIndex(Me._txtSikibetu_3, CType(3, Short))
		Me._txtSikibetu_3.Location = New System.Drawing.Point(-13, 147)
		Me._txtSikibetu_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSikibetu_3.MaxLength = 0
		Me._txtSikibetu_3.Name = "_txtSikibetu_3"
		Me._txtSikibetu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSikibetu_3.Size = New System.Drawing.Size(32, 33)
		Me._txtSikibetu_3.TabIndex = 166
		Me._txtSikibetu_3.Visible = False
		'
		'Button6
		'
		Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Button6.ForeColor = System.Drawing.Color.Black
		Me.Button6.Location = New System.Drawing.Point(523, 177)
		Me.Button6.Margin = New System.Windows.Forms.Padding(4)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(89, 33)
		Me.Button6.TabIndex = 170
		Me.Button6.Text = "1行削除"
		Me.Button6.UseVisualStyleBackColor = False
		'
		'Button5
		'
		Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Button5.ForeColor = System.Drawing.Color.Black
		Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button5.Location = New System.Drawing.Point(523, 134)
		Me.Button5.Margin = New System.Windows.Forms.Padding(4)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(88, 31)
		Me.Button5.TabIndex = 169
		Me.Button5.Text = "1行削除"
		Me.Button5.UseVisualStyleBackColor = False
		'
		'_txtSikibetu_2
		'
		Me._txtSikibetu_2.AcceptsReturn = True
		Me._txtSikibetu_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSikibetu_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSikibetu_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSikibetu.SetIndex(Me._txtSikibetu_2, CType(2, Short))
		Me._txtSikibetu_2.Location = New System.Drawing.Point(-19, 110)
		Me._txtSikibetu_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSikibetu_2.MaxLength = 0
		Me._txtSikibetu_2.Name = "_txtSikibetu_2"
		Me._txtSikibetu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSikibetu_2.Size = New System.Drawing.Size(32, 33)
		Me._txtSikibetu_2.TabIndex = 165
		Me._txtSikibetu_2.Visible = False
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Button1.ForeColor = System.Drawing.Color.Black
		Me.Button1.Location = New System.Drawing.Point(523, 58)
		Me.Button1.Margin = New System.Windows.Forms.Padding(4)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(88, 33)
		Me.Button1.TabIndex = 168
		Me.Button1.Text = "1行削除"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'_txt90HansyaRituA_3
		'
		Me._txt90HansyaRituA_3.AcceptsReturn = True
		Me._txt90HansyaRituA_3.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._txt90HansyaRituA_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRituA_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRituA.SetIndex(Me._txt90HansyaRituA_3, CType(3, Short))
		Me._txt90HansyaRituA_3.Location = New System.Drawing.Point(363, 170)
		Me._txt90HansyaRituA_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRituA_3.MaxLength = 0
		Me._txt90HansyaRituA_3.Name = "_txt90HansyaRituA_3"
		Me._txt90HansyaRituA_3.ReadOnly = True
		Me._txt90HansyaRituA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRituA_3.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRituA_3.TabIndex = 155
		Me._txt90HansyaRituA_3.Visible = False
		'
		'_txtSikibetu_1
		'
		Me._txtSikibetu_1.AcceptsReturn = True
		Me._txtSikibetu_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSikibetu_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSikibetu_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSikibetu.SetIndex(Me._txtSikibetu_1, CType(1, Short))
		Me._txtSikibetu_1.Location = New System.Drawing.Point(-24, 71)
		Me._txtSikibetu_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSikibetu_1.MaxLength = 0
		Me._txtSikibetu_1.Name = "_txtSikibetu_1"
		Me._txtSikibetu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSikibetu_1.Size = New System.Drawing.Size(43, 33)
		Me._txtSikibetu_1.TabIndex = 164
		Me._txtSikibetu_1.Visible = False
		'
		'_txt90HansyaRituA_2
		'
		Me._txt90HansyaRituA_2.AcceptsReturn = True
		Me._txt90HansyaRituA_2.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._txt90HansyaRituA_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRituA_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRituA.SetIndex(Me._txt90HansyaRituA_2, CType(2, Short))
		Me._txt90HansyaRituA_2.Location = New System.Drawing.Point(363, 130)
		Me._txt90HansyaRituA_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRituA_2.MaxLength = 0
		Me._txt90HansyaRituA_2.Name = "_txt90HansyaRituA_2"
		Me._txt90HansyaRituA_2.ReadOnly = True
		Me._txt90HansyaRituA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRituA_2.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRituA_2.TabIndex = 154
		Me._txt90HansyaRituA_2.Visible = False
		'
		'_txt90HansyaRituA_0
		'
		Me._txt90HansyaRituA_0.AcceptsReturn = True
		Me._txt90HansyaRituA_0.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me._txt90HansyaRituA_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRituA_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRituA.SetIndex(Me._txt90HansyaRituA_0, CType(0, Short))
		Me._txt90HansyaRituA_0.Location = New System.Drawing.Point(363, 50)
		Me._txt90HansyaRituA_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRituA_0.MaxLength = 0
		Me._txt90HansyaRituA_0.Name = "_txt90HansyaRituA_0"
		Me._txt90HansyaRituA_0.ReadOnly = True
		Me._txt90HansyaRituA_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRituA_0.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRituA_0.TabIndex = 152
		Me._txt90HansyaRituA_0.Visible = False
		'
		'_txt90HansyaRitu_3
		'
		Me._txt90HansyaRitu_3.AcceptsReturn = True
		Me._txt90HansyaRitu_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._txt90HansyaRitu_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRitu_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRitu.SetIndex(Me._txt90HansyaRitu_3, CType(3, Short))
		Me._txt90HansyaRitu_3.Location = New System.Drawing.Point(299, 170)
		Me._txt90HansyaRitu_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRitu_3.MaxLength = 0
		Me._txt90HansyaRitu_3.Name = "_txt90HansyaRitu_3"
		Me._txt90HansyaRitu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRitu_3.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRitu_3.TabIndex = 104
		Me._txt90HansyaRitu_3.Visible = False
		'
		'_txt90HansyaRitu_2
		'
		Me._txt90HansyaRitu_2.AcceptsReturn = True
		Me._txt90HansyaRitu_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._txt90HansyaRitu_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRitu_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRitu.SetIndex(Me._txt90HansyaRitu_2, CType(2, Short))
		Me._txt90HansyaRitu_2.Location = New System.Drawing.Point(299, 130)
		Me._txt90HansyaRitu_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRitu_2.MaxLength = 0
		Me._txt90HansyaRitu_2.Name = "_txt90HansyaRitu_2"
		Me._txt90HansyaRitu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRitu_2.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRitu_2.TabIndex = 103
		Me._txt90HansyaRitu_2.Visible = False
		'
		'_txt90HansyaRitu_1
		'
		Me._txt90HansyaRitu_1.AcceptsReturn = True
		Me._txt90HansyaRitu_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._txt90HansyaRitu_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRitu_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRitu.SetIndex(Me._txt90HansyaRitu_1, CType(1, Short))
		Me._txt90HansyaRitu_1.Location = New System.Drawing.Point(299, 90)
		Me._txt90HansyaRitu_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRitu_1.MaxLength = 0
		Me._txt90HansyaRitu_1.Name = "_txt90HansyaRitu_1"
		Me._txt90HansyaRitu_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRitu_1.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRitu_1.TabIndex = 102
		Me._txt90HansyaRitu_1.Visible = False
		'
		'_txt90TokaRitu_3
		'
		Me._txt90TokaRitu_3.AcceptsReturn = True
		Me._txt90TokaRitu_3.BackColor = System.Drawing.SystemColors.ScrollBar
		Me._txt90TokaRitu_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90TokaRitu_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90TokaRitu.SetIndex(Me._txt90TokaRitu_3, CType(3, Short))
		Me._txt90TokaRitu_3.Location = New System.Drawing.Point(213, 170)
		Me._txt90TokaRitu_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90TokaRitu_3.MaxLength = 0
		Me._txt90TokaRitu_3.Name = "_txt90TokaRitu_3"
		Me._txt90TokaRitu_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90TokaRitu_3.Size = New System.Drawing.Size(64, 33)
		Me._txt90TokaRitu_3.TabIndex = 101
		Me._txt90TokaRitu_3.Visible = False
		'
		'_txt90TokaRitu_2
		'
		Me._txt90TokaRitu_2.AcceptsReturn = True
		Me._txt90TokaRitu_2.BackColor = System.Drawing.SystemColors.ScrollBar
		Me._txt90TokaRitu_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90TokaRitu_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90TokaRitu.SetIndex(Me._txt90TokaRitu_2, CType(2, Short))
		Me._txt90TokaRitu_2.Location = New System.Drawing.Point(213, 130)
		Me._txt90TokaRitu_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90TokaRitu_2.MaxLength = 0
		Me._txt90TokaRitu_2.Name = "_txt90TokaRitu_2"
		Me._txt90TokaRitu_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90TokaRitu_2.Size = New System.Drawing.Size(64, 33)
		Me._txt90TokaRitu_2.TabIndex = 100
		Me._txt90TokaRitu_2.Visible = False
		'
		'_txt90HansyaRitu_0
		'
		Me._txt90HansyaRitu_0.AcceptsReturn = True
		Me._txt90HansyaRitu_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._txt90HansyaRitu_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90HansyaRitu_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90HansyaRitu.SetIndex(Me._txt90HansyaRitu_0, CType(0, Short))
		Me._txt90HansyaRitu_0.Location = New System.Drawing.Point(299, 50)
		Me._txt90HansyaRitu_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90HansyaRitu_0.MaxLength = 0
		Me._txt90HansyaRitu_0.Name = "_txt90HansyaRitu_0"
		Me._txt90HansyaRitu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90HansyaRitu_0.Size = New System.Drawing.Size(53, 33)
		Me._txt90HansyaRitu_0.TabIndex = 98
		Me._txt90HansyaRitu_0.Visible = False
		'
		'_txt90TokaRitu_0
		'
		Me._txt90TokaRitu_0.AcceptsReturn = True
		Me._txt90TokaRitu_0.BackColor = System.Drawing.SystemColors.ScrollBar
		Me._txt90TokaRitu_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txt90TokaRitu_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt90TokaRitu.SetIndex(Me._txt90TokaRitu_0, CType(0, Short))
		Me._txt90TokaRitu_0.Location = New System.Drawing.Point(213, 50)
		Me._txt90TokaRitu_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txt90TokaRitu_0.MaxLength = 0
		Me._txt90TokaRitu_0.Name = "_txt90TokaRitu_0"
		Me._txt90TokaRitu_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txt90TokaRitu_0.Size = New System.Drawing.Size(64, 33)
		Me._txt90TokaRitu_0.TabIndex = 97
		Me._txt90TokaRitu_0.Visible = False
		'
		'_txtSouname_3
		'
		Me._txtSouname_3.AcceptsReturn = True
		Me._txtSouname_3.BackColor = System.Drawing.SystemColors.Window
		Me._txtSouname_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSouname_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSouname.SetIndex(Me._txtSouname_3, CType(3, Short))
		Me._txtSouname_3.Location = New System.Drawing.Point(89, 180)
		Me._txtSouname_3.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSouname_3.MaxLength = 20
		Me._txtSouname_3.Name = "_txtSouname_3"
		Me._txtSouname_3.ReadOnly = True
		Me._txtSouname_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSouname_3.Size = New System.Drawing.Size(429, 33)
		Me._txtSouname_3.TabIndex = 12
		'
		'_cmdSentaku_3
		'
		Me._cmdSentaku_3.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_3, CType(3, Short))
		Me._cmdSentaku_3.Location = New System.Drawing.Point(22, 175)
		Me._cmdSentaku_3.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_3.Name = "_cmdSentaku_3"
		Me._cmdSentaku_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSentaku_3.Size = New System.Drawing.Size(55, 34)
		Me._cmdSentaku_3.TabIndex = 11
		Me._cmdSentaku_3.Text = "４層"
		Me._cmdSentaku_3.UseVisualStyleBackColor = False
		'
		'_txtSouname_2
		'
		Me._txtSouname_2.AcceptsReturn = True
		Me._txtSouname_2.BackColor = System.Drawing.SystemColors.Window
		Me._txtSouname_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSouname_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSouname.SetIndex(Me._txtSouname_2, CType(2, Short))
		Me._txtSouname_2.Location = New System.Drawing.Point(90, 134)
		Me._txtSouname_2.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSouname_2.MaxLength = 20
		Me._txtSouname_2.Name = "_txtSouname_2"
		Me._txtSouname_2.ReadOnly = True
		Me._txtSouname_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSouname_2.Size = New System.Drawing.Size(428, 33)
		Me._txtSouname_2.TabIndex = 10
		'
		'_cmdSentaku_2
		'
		Me._cmdSentaku_2.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_2, CType(2, Short))
		Me._cmdSentaku_2.Location = New System.Drawing.Point(21, 132)
		Me._cmdSentaku_2.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_2.Name = "_cmdSentaku_2"
		Me._cmdSentaku_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSentaku_2.Size = New System.Drawing.Size(55, 33)
		Me._cmdSentaku_2.TabIndex = 9
		Me._cmdSentaku_2.Text = "３層"
		Me._cmdSentaku_2.UseVisualStyleBackColor = False
		'
		'_txtSouname_1
		'
		Me._txtSouname_1.AcceptsReturn = True
		Me._txtSouname_1.BackColor = System.Drawing.SystemColors.Window
		Me._txtSouname_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSouname_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSouname.SetIndex(Me._txtSouname_1, CType(1, Short))
		Me._txtSouname_1.Location = New System.Drawing.Point(92, 95)
		Me._txtSouname_1.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSouname_1.MaxLength = 20
		Me._txtSouname_1.Name = "_txtSouname_1"
		Me._txtSouname_1.ReadOnly = True
		Me._txtSouname_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSouname_1.Size = New System.Drawing.Size(426, 33)
		Me._txtSouname_1.TabIndex = 8
		'
		'_cmdSentaku_1
		'
		Me._cmdSentaku_1.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_1, CType(1, Short))
		Me._cmdSentaku_1.Location = New System.Drawing.Point(22, 93)
		Me._cmdSentaku_1.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_1.Name = "_cmdSentaku_1"
		Me._cmdSentaku_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSentaku_1.Size = New System.Drawing.Size(55, 33)
		Me._cmdSentaku_1.TabIndex = 7
		Me._cmdSentaku_1.Text = "２層"
		Me._cmdSentaku_1.UseVisualStyleBackColor = False
		'
		'_txtSouname_0
		'
		Me._txtSouname_0.AcceptsReturn = True
		Me._txtSouname_0.BackColor = System.Drawing.SystemColors.Window
		Me._txtSouname_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._txtSouname_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSouname.SetIndex(Me._txtSouname_0, CType(0, Short))
		Me._txtSouname_0.Location = New System.Drawing.Point(92, 58)
		Me._txtSouname_0.Margin = New System.Windows.Forms.Padding(4)
		Me._txtSouname_0.MaxLength = 20
		Me._txtSouname_0.Name = "_txtSouname_0"
		Me._txtSouname_0.ReadOnly = True
		Me._txtSouname_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._txtSouname_0.Size = New System.Drawing.Size(426, 33)
		Me._txtSouname_0.TabIndex = 4
		'
		'_cmdSentaku_0
		'
		Me._cmdSentaku_0.BackColor = System.Drawing.SystemColors.Control
		Me._cmdSentaku_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._cmdSentaku_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSentaku.SetIndex(Me._cmdSentaku_0, CType(0, Short))
		Me._cmdSentaku_0.Location = New System.Drawing.Point(23, 56)
		Me._cmdSentaku_0.Margin = New System.Windows.Forms.Padding(4)
		Me._cmdSentaku_0.Name = "_cmdSentaku_0"
		Me._cmdSentaku_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._cmdSentaku_0.Size = New System.Drawing.Size(55, 29)
		Me._cmdSentaku_0.TabIndex = 3
		Me._cmdSentaku_0.Text = "１層"
		Me._cmdSentaku_0.UseVisualStyleBackColor = False
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(0, 10)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(76, 21)
		Me.Label10.TabIndex = 167
		Me.Label10.Text = "識別番号"
		Me.Label10.Visible = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(33, 22)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(53, 21)
		Me.Label3.TabIndex = 96
		Me.Label3.Text = "層数"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(248, 22)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(76, 21)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "名称"
		'
		'lblRec
		'
		Me.lblRec.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblRec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblRec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRec.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblRec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRec.Location = New System.Drawing.Point(352, 746)
		Me.lblRec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblRec.Name = "lblRec"
		Me.lblRec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRec.Size = New System.Drawing.Size(87, 31)
		Me.lblRec.TabIndex = 16
		Me.lblRec.Text = "00/50"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Blue
		Me.Label4.Location = New System.Drawing.Point(311, 216)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(321, 21)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "注：室外側から第１層とすること"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(283, 173)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(161, 40)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "開口部構造名称"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(745, 599)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(44, 21)
		Me.Label6.TabIndex = 75
		Me.Label6.Text = "窓種"
		Me.Label6.Visible = False
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.White
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Enabled = False
		Me.Label7.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(30, 207)
		Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(135, 21)
		Me.Label7.TabIndex = 106
		Me.Label7.Text = "サッシ熱貫流率"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.White
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Enabled = False
		Me.Label8.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(27, 77)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(149, 24)
		Me.Label8.TabIndex = 157
		Me.Label8.Text = "開口部幅W(m)"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.White
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Enabled = False
		Me.Label9.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(29, 121)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(145, 22)
		Me.Label9.TabIndex = 159
		Me.Label9.Text = "開口部高H(m)"
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(804, 628)
		Me.Command2.Margin = New System.Windows.Forms.Padding(4)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(76, 25)
		Me.Command2.TabIndex = 72
		Me.Command2.Text = "選択"
		Me.Command2.UseVisualStyleBackColor = False
		Me.Command2.Visible = False
		'
		'txtSassiName
		'
		Me.txtSassiName.AcceptsReturn = True
		Me.txtSassiName.BackColor = System.Drawing.SystemColors.Window
		Me.txtSassiName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSassiName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSassiName.Location = New System.Drawing.Point(920, 630)
		Me.txtSassiName.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSassiName.MaxLength = 0
		Me.txtSassiName.Name = "txtSassiName"
		Me.txtSassiName.ReadOnly = True
		Me.txtSassiName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSassiName.Size = New System.Drawing.Size(139, 22)
		Me.txtSassiName.TabIndex = 73
		Me.txtSassiName.Visible = False
		'
		'txtSassiSozai
		'
		Me.txtSassiSozai.AcceptsReturn = True
		Me.txtSassiSozai.BackColor = System.Drawing.SystemColors.Window
		Me.txtSassiSozai.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSassiSozai.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSassiSozai.Location = New System.Drawing.Point(805, 600)
		Me.txtSassiSozai.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSassiSozai.MaxLength = 0
		Me.txtSassiSozai.Name = "txtSassiSozai"
		Me.txtSassiSozai.ReadOnly = True
		Me.txtSassiSozai.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSassiSozai.Size = New System.Drawing.Size(213, 22)
		Me.txtSassiSozai.TabIndex = 76
		Me.txtSassiSozai.Visible = False
		'
		'txtFrameNisyaSyutoku
		'
		Me.txtFrameNisyaSyutoku.AcceptsReturn = True
		Me.txtFrameNisyaSyutoku.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.txtFrameNisyaSyutoku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFrameNisyaSyutoku.Enabled = False
		Me.txtFrameNisyaSyutoku.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFrameNisyaSyutoku.Location = New System.Drawing.Point(1165, 640)
		Me.txtFrameNisyaSyutoku.Margin = New System.Windows.Forms.Padding(4)
		Me.txtFrameNisyaSyutoku.MaxLength = 8
		Me.txtFrameNisyaSyutoku.Name = "txtFrameNisyaSyutoku"
		Me.txtFrameNisyaSyutoku.ReadOnly = True
		Me.txtFrameNisyaSyutoku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFrameNisyaSyutoku.Size = New System.Drawing.Size(83, 22)
		Me.txtFrameNisyaSyutoku.TabIndex = 105
		Me.txtFrameNisyaSyutoku.Visible = False
		'
		'txtW
		'
		Me.txtW.AcceptsReturn = True
		Me.txtW.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.txtW.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtW.Enabled = False
		Me.txtW.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtW.Location = New System.Drawing.Point(178, 70)
		Me.txtW.Margin = New System.Windows.Forms.Padding(4)
		Me.txtW.MaxLength = 8
		Me.txtW.Name = "txtW"
		Me.txtW.ReadOnly = True
		Me.txtW.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtW.Size = New System.Drawing.Size(111, 37)
		Me.txtW.TabIndex = 156
		'
		'txtH
		'
		Me.txtH.AcceptsReturn = True
		Me.txtH.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.txtH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtH.Enabled = False
		Me.txtH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtH.Location = New System.Drawing.Point(179, 114)
		Me.txtH.Margin = New System.Windows.Forms.Padding(4)
		Me.txtH.MaxLength = 8
		Me.txtH.Name = "txtH"
		Me.txtH.ReadOnly = True
		Me.txtH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtH.Size = New System.Drawing.Size(110, 37)
		Me.txtH.TabIndex = 158
		'
		'txtGlassMenseki
		'
		Me.txtGlassMenseki.AcceptsReturn = True
		Me.txtGlassMenseki.BackColor = System.Drawing.SystemColors.Window
		Me.txtGlassMenseki.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtGlassMenseki.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtGlassMenseki.Location = New System.Drawing.Point(528, 712)
		Me.txtGlassMenseki.Margin = New System.Windows.Forms.Padding(4)
		Me.txtGlassMenseki.MaxLength = 0
		Me.txtGlassMenseki.Name = "txtGlassMenseki"
		Me.txtGlassMenseki.ReadOnly = True
		Me.txtGlassMenseki.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtGlassMenseki.Size = New System.Drawing.Size(85, 22)
		Me.txtGlassMenseki.TabIndex = 160
		Me.txtGlassMenseki.Visible = False
		'
		'txtSassiMenseki
		'
		Me.txtSassiMenseki.AcceptsReturn = True
		Me.txtSassiMenseki.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.txtSassiMenseki.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSassiMenseki.Enabled = False
		Me.txtSassiMenseki.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSassiMenseki.Location = New System.Drawing.Point(179, 155)
		Me.txtSassiMenseki.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSassiMenseki.MaxLength = 0
		Me.txtSassiMenseki.Name = "txtSassiMenseki"
		Me.txtSassiMenseki.ReadOnly = True
		Me.txtSassiMenseki.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSassiMenseki.Size = New System.Drawing.Size(110, 37)
		Me.txtSassiMenseki.TabIndex = 161
		'
		'txtSassiKanryuritu
		'
		Me.txtSassiKanryuritu.AcceptsReturn = True
		Me.txtSassiKanryuritu.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.txtSassiKanryuritu.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtSassiKanryuritu.Enabled = False
		Me.txtSassiKanryuritu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtSassiKanryuritu.Location = New System.Drawing.Point(181, 201)
		Me.txtSassiKanryuritu.Margin = New System.Windows.Forms.Padding(4)
		Me.txtSassiKanryuritu.MaxLength = 0
		Me.txtSassiKanryuritu.Name = "txtSassiKanryuritu"
		Me.txtSassiKanryuritu.ReadOnly = True
		Me.txtSassiKanryuritu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtSassiKanryuritu.Size = New System.Drawing.Size(108, 37)
		Me.txtSassiKanryuritu.TabIndex = 162
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(835, 581)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(204, 21)
		Me.Label5.TabIndex = 74
		Me.Label5.Text = "商品シリーズ(フレーム素材）"
		Me.Label5.Visible = False
		'
		'GroupBox1
		'
		Me.GroupBox1.BackColor = System.Drawing.Color.White
		Me.GroupBox1.Controls.Add(Me.Label11)
		Me.GroupBox1.Controls.Add(Me.Button4)
		Me.GroupBox1.Controls.Add(Me.Button2)
		Me.GroupBox1.Controls.Add(Me.txtSassiKanryuritu)
		Me.GroupBox1.Controls.Add(Me.txtSassiMenseki)
		Me.GroupBox1.Controls.Add(Me.txtW)
		Me.GroupBox1.Controls.Add(Me.Label7)
		Me.GroupBox1.Controls.Add(Me.Label9)
		Me.GroupBox1.Controls.Add(Me.Label8)
		Me.GroupBox1.Controls.Add(Me.txtH)
		Me.GroupBox1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.GroupBox1.ForeColor = System.Drawing.Color.Black
		Me.GroupBox1.Location = New System.Drawing.Point(343, 485)
		Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
		Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox1.Size = New System.Drawing.Size(331, 249)
		Me.GroupBox1.TabIndex = 176
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "サッシデータ"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.White
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Enabled = False
		Me.Label11.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(29, 160)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(148, 22)
		Me.Label11.TabIndex = 163
		Me.Label11.Text = "サッシ面積（㎡）"
		'
		'Button4
		'
		Me.Button4.BackColor = System.Drawing.SystemColors.Control
		Me.Button4.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button4.Location = New System.Drawing.Point(172, 31)
		Me.Button4.Margin = New System.Windows.Forms.Padding(4)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(100, 29)
		Me.Button4.TabIndex = 1
		Me.Button4.Text = "詳細入力"
		Me.Button4.UseVisualStyleBackColor = False
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.SystemColors.Control
		Me.Button2.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button2.Location = New System.Drawing.Point(37, 31)
		Me.Button2.Margin = New System.Windows.Forms.Padding(4)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(100, 29)
		Me.Button2.TabIndex = 0
		Me.Button2.Text = "通常入力"
		Me.Button2.UseVisualStyleBackColor = False
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Font = New System.Drawing.Font("メイリオ", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label29.ForeColor = System.Drawing.Color.Black
		Me.Label29.Location = New System.Drawing.Point(155, 127)
		Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(399, 34)
		Me.Label29.TabIndex = 663
		Me.Label29.Text = "＊1層目から順番に入力してください"
		'
		'frmKaikoubu
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(1355, 862)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label29)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.txtFrameNisyaSyutoku)
		Me.Controls.Add(Me.txtGlassMenseki)
		Me.Controls.Add(Me.txtSassiName)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.txtSassiSozai)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me._txtHansyakeisu6A_3)
		Me.Controls.Add(Me._txtHansyakeisu5A_3)
		Me.Controls.Add(Me._txtHansyakeisu4A_3)
		Me.Controls.Add(Me._txtHansyakeisu3A_3)
		Me.Controls.Add(Me._txtHansyakeisu2A_3)
		Me.Controls.Add(Me._txtHansyakeisu1A_3)
		Me.Controls.Add(Me._txtHansyakeisu6A_2)
		Me.Controls.Add(Me._txtHansyakeisu5A_2)
		Me.Controls.Add(Me._txtHansyakeisu4A_2)
		Me.Controls.Add(Me._txtHansyakeisu3A_2)
		Me.Controls.Add(Me._txtHansyakeisu2A_2)
		Me.Controls.Add(Me._txtHansyakeisu1A_2)
		Me.Controls.Add(Me._txtHansyakeisu6A_1)
		Me.Controls.Add(Me._txtHansyakeisu5A_1)
		Me.Controls.Add(Me._txtHansyakeisu4A_1)
		Me.Controls.Add(Me._txtHansyakeisu3A_1)
		Me.Controls.Add(Me._txtHansyakeisu2A_1)
		Me.Controls.Add(Me._txtHansyakeisu1A_1)
		Me.Controls.Add(Me._txtHansyakeisu6A_0)
		Me.Controls.Add(Me._txtHansyakeisu5A_0)
		Me.Controls.Add(Me._txtHansyakeisu4A_0)
		Me.Controls.Add(Me._txtHansyakeisu3A_0)
		Me.Controls.Add(Me._txtHansyakeisu2A_0)
		Me.Controls.Add(Me._txtHansyakeisu1A_0)
		Me.Controls.Add(Me.txtUG)
		Me.Controls.Add(Me.txtUF)
		Me.Controls.Add(Me.txtUE)
		Me.Controls.Add(Me.txtUD)
		Me.Controls.Add(Me.txtUC)
		Me.Controls.Add(Me.txtUB)
		Me.Controls.Add(Me.txtUA)
		Me.Controls.Add(Me.txtGG)
		Me.Controls.Add(Me.txtGF)
		Me.Controls.Add(Me.txtGE)
		Me.Controls.Add(Me.txtGD)
		Me.Controls.Add(Me.txtGC)
		Me.Controls.Add(Me.txtGB)
		Me.Controls.Add(Me.txtGA)
		Me.Controls.Add(Me.txtG)
		Me.Controls.Add(Me.txtF)
		Me.Controls.Add(Me.txtE)
		Me.Controls.Add(Me.txtD)
		Me.Controls.Add(Me.txtC)
		Me.Controls.Add(Me.txtB)
		Me.Controls.Add(Me.txtA)
		Me.Controls.Add(Me._txtTyuku_0)
		Me.Controls.Add(Me._Frame4_0)
		Me.Controls.Add(Me._txt90TokaRitu_1)
		Me.Controls.Add(Me._Frame4_2)
		Me.Controls.Add(Me._txtTyuku_1)
		Me.Controls.Add(Me._Frame4_1)
		Me.Controls.Add(Me.txtSitunai)
		Me.Controls.Add(Me.txtGaiki)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._txtHansyakeisu6_3)
		Me.Controls.Add(Me._txtHansyakeisu5_3)
		Me.Controls.Add(Me._txtHansyakeisu4_3)
		Me.Controls.Add(Me._txtHansyakeisu3_3)
		Me.Controls.Add(Me._txtHansyakeisu2_3)
		Me.Controls.Add(Me._txtHansyakeisu1_3)
		Me.Controls.Add(Me._txtToukakeisu6_3)
		Me.Controls.Add(Me._txtToukakeisu5_3)
		Me.Controls.Add(Me._txtToukakeisu4_3)
		Me.Controls.Add(Me._txtToukakeisu3_3)
		Me.Controls.Add(Me._txtToukakeisu2_3)
		Me.Controls.Add(Me._txtToukakeisu1_3)
		Me.Controls.Add(Me._txtNetuteikouti_3)
		Me.Controls.Add(Me._txtHansyakeisu6_2)
		Me.Controls.Add(Me._txtHansyakeisu5_2)
		Me.Controls.Add(Me._txtHansyakeisu4_2)
		Me.Controls.Add(Me._txtHansyakeisu3_2)
		Me.Controls.Add(Me._txtHansyakeisu2_2)
		Me.Controls.Add(Me._txtHansyakeisu1_2)
		Me.Controls.Add(Me._txtToukakeisu6_2)
		Me.Controls.Add(Me._txtToukakeisu5_2)
		Me.Controls.Add(Me._txtToukakeisu4_2)
		Me.Controls.Add(Me._txtToukakeisu3_2)
		Me.Controls.Add(Me._txtToukakeisu2_2)
		Me.Controls.Add(Me._txtToukakeisu1_2)
		Me.Controls.Add(Me._txtHansyakeisu6_1)
		Me.Controls.Add(Me._txtHansyakeisu5_1)
		Me.Controls.Add(Me._txtHansyakeisu4_1)
		Me.Controls.Add(Me._txtHansyakeisu3_1)
		Me.Controls.Add(Me._txtHansyakeisu2_1)
		Me.Controls.Add(Me._txtHansyakeisu1_1)
		Me.Controls.Add(Me._txtToukakeisu6_1)
		Me.Controls.Add(Me._txtToukakeisu5_1)
		Me.Controls.Add(Me._txtToukakeisu4_1)
		Me.Controls.Add(Me._txtToukakeisu3_1)
		Me.Controls.Add(Me._txtToukakeisu2_1)
		Me.Controls.Add(Me._txtToukakeisu1_1)
		Me.Controls.Add(Me._txtNetuteikouti_1)
		Me.Controls.Add(Me._txtHansyakeisu6_0)
		Me.Controls.Add(Me._txtHansyakeisu5_0)
		Me.Controls.Add(Me._txtHansyakeisu4_0)
		Me.Controls.Add(Me._txtHansyakeisu3_0)
		Me.Controls.Add(Me._txtHansyakeisu2_0)
		Me.Controls.Add(Me._txtHansyakeisu1_0)
		Me.Controls.Add(Me._txtToukakeisu6_0)
		Me.Controls.Add(Me._txtToukakeisu5_0)
		Me.Controls.Add(Me._txtToukakeisu4_0)
		Me.Controls.Add(Me._txtToukakeisu3_0)
		Me.Controls.Add(Me._txtToukakeisu2_0)
		Me.Controls.Add(Me._txtToukakeisu1_0)
		Me.Controls.Add(Me._txtNetuteikouti_0)
		Me.Controls.Add(Me.cmdRew)
		Me.Controls.Add(Me.cmdFF)
		Me.Controls.Add(Me.cmdAdd)
		Me.Controls.Add(Me.txtKaikoubu)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame5)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.lblRec)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.Black
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmKaikoubu"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "開口部データ"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me._Frame4_0.ResumeLayout(False)
		Me._Frame4_2.ResumeLayout(False)
		Me._Frame4_2.PerformLayout()
		Me._Frame4_1.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		CType(Me.Frame4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Option3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cmdSentaku, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt90HansyaRitu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt90HansyaRituA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txt90TokaRitu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu1A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu2A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu3A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu4A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu5A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtHansyakeisu6A, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtNetuteikouti, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSikibetu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSouname, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtToukakeisu6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTyuku, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
