<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmKage1
#Region "Windows フォーム デザイナーで生成されたコード"
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents txtHougaku As System.Windows.Forms.TextBox
	Public WithEvents cmdTouroku As System.Windows.Forms.Button
	Public WithEvents cmdFF As System.Windows.Forms.Button
	Public WithEvents cmdRew As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents txtKageNumber As System.Windows.Forms.TextBox
	Public WithEvents txtKageName As System.Windows.Forms.TextBox
	Public WithEvents txtL8 As System.Windows.Forms.TextBox
	Public WithEvents txtL9 As System.Windows.Forms.TextBox
	Public WithEvents txtL7 As System.Windows.Forms.TextBox
	Public WithEvents txtL6 As System.Windows.Forms.TextBox
	Public WithEvents txtL5 As System.Windows.Forms.TextBox
	Public WithEvents txtL4 As System.Windows.Forms.TextBox
	Public WithEvents txtL3 As System.Windows.Forms.TextBox
	Public WithEvents txtL2 As System.Windows.Forms.TextBox
	Public WithEvents txtL1 As System.Windows.Forms.TextBox
	Public WithEvents lblRec As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKage1))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me.txtHougaku = New System.Windows.Forms.TextBox()
		Me.cmdTouroku = New System.Windows.Forms.Button()
		Me.cmdFF = New System.Windows.Forms.Button()
		Me.cmdRew = New System.Windows.Forms.Button()
		Me.Command2 = New System.Windows.Forms.Button()
		Me.Picture1 = New System.Windows.Forms.PictureBox()
		Me.txtKageNumber = New System.Windows.Forms.TextBox()
		Me.txtKageName = New System.Windows.Forms.TextBox()
		Me.txtL8 = New System.Windows.Forms.TextBox()
		Me.txtL9 = New System.Windows.Forms.TextBox()
		Me.txtL7 = New System.Windows.Forms.TextBox()
		Me.txtL6 = New System.Windows.Forms.TextBox()
		Me.txtL5 = New System.Windows.Forms.TextBox()
		Me.txtL4 = New System.Windows.Forms.TextBox()
		Me.txtL3 = New System.Windows.Forms.TextBox()
		Me.txtL2 = New System.Windows.Forms.TextBox()
		Me.txtL1 = New System.Windows.Forms.TextBox()
		Me.lblRec = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame1.SuspendLayout
		CType(Me.Picture1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.Frame1.Controls.Add(Me.Label14)
		Me.Frame1.Controls.Add(Me.Label13)
		Me.Frame1.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(541, 50)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(372, 81)
		Me.Frame1.TabIndex = 32
		Me.Frame1.TabStop = false
		Me.Frame1.Text = "注意"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(11, 40)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(515, 41)
		Me.Label14.TabIndex = 34
		Me.Label14.Text = "方角：北（０）東（９０）南（１８０)   西（２７０）"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(11, 20)
		Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(179, 20)
		Me.Label13.TabIndex = 33
		Me.Label13.Text = "Ｌ－１～９の単位：ｍ"
		'
		'txtHougaku
		'
		Me.txtHougaku.AcceptsReturn = true
		Me.txtHougaku.BackColor = System.Drawing.SystemColors.Window
		Me.txtHougaku.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtHougaku.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtHougaku.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtHougaku.Location = New System.Drawing.Point(772, 683)
		Me.txtHougaku.Margin = New System.Windows.Forms.Padding(4)
		Me.txtHougaku.MaxLength = 3
		Me.txtHougaku.Name = "txtHougaku"
		Me.txtHougaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtHougaku.Size = New System.Drawing.Size(53, 22)
		Me.txtHougaku.TabIndex = 31
		'
		'cmdTouroku
		'
		Me.cmdTouroku.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTouroku.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTouroku.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.cmdTouroku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTouroku.Location = New System.Drawing.Point(772, 724)
		Me.cmdTouroku.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdTouroku.Name = "cmdTouroku"
		Me.cmdTouroku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTouroku.Size = New System.Drawing.Size(76, 40)
		Me.cmdTouroku.TabIndex = 30
		Me.cmdTouroku.Text = "登録"
		Me.cmdTouroku.UseVisualStyleBackColor = false
		'
		'cmdFF
		'
		Me.cmdFF.BackColor = System.Drawing.SystemColors.Control
		Me.cmdFF.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdFF.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.cmdFF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdFF.Location = New System.Drawing.Point(677, 724)
		Me.cmdFF.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdFF.Name = "cmdFF"
		Me.cmdFF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdFF.Size = New System.Drawing.Size(87, 40)
		Me.cmdFF.TabIndex = 29
		Me.cmdFF.Text = "次へ>>"
		Me.cmdFF.UseVisualStyleBackColor = false
		'
		'cmdRew
		'
		Me.cmdRew.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRew.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRew.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.cmdRew.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRew.Location = New System.Drawing.Point(587, 724)
		Me.cmdRew.Margin = New System.Windows.Forms.Padding(4)
		Me.cmdRew.Name = "cmdRew"
		Me.cmdRew.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRew.Size = New System.Drawing.Size(82, 40)
		Me.cmdRew.TabIndex = 28
		Me.cmdRew.Text = "<<戻る"
		Me.cmdRew.UseVisualStyleBackColor = false
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(857, 724)
		Me.Command2.Margin = New System.Windows.Forms.Padding(4)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(193, 40)
		Me.Command2.TabIndex = 24
		Me.Command2.Text = "影データ入力終了"
		Me.Command2.UseVisualStyleBackColor = false
		'
		'Picture1
		'
		Me.Picture1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"),System.Drawing.Image)
		Me.Picture1.Location = New System.Drawing.Point(527, 161)
		Me.Picture1.Margin = New System.Windows.Forms.Padding(4)
		Me.Picture1.Name = "Picture1"
		Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Picture1.Size = New System.Drawing.Size(457, 514)
		Me.Picture1.TabIndex = 23
		Me.Picture1.TabStop = false
		'
		'txtKageNumber
		'
		Me.txtKageNumber.AcceptsReturn = true
		Me.txtKageNumber.BackColor = System.Drawing.SystemColors.Window
		Me.txtKageNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKageNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKageNumber.Location = New System.Drawing.Point(840, 30)
		Me.txtKageNumber.Margin = New System.Windows.Forms.Padding(4)
		Me.txtKageNumber.MaxLength = 0
		Me.txtKageNumber.Name = "txtKageNumber"
		Me.txtKageNumber.ReadOnly = true
		Me.txtKageNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtKageNumber.Size = New System.Drawing.Size(21, 22)
		Me.txtKageNumber.TabIndex = 21
		Me.txtKageNumber.Text = "1"
		'
		'txtKageName
		'
		Me.txtKageName.AcceptsReturn = true
		Me.txtKageName.BackColor = System.Drawing.SystemColors.Window
		Me.txtKageName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtKageName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtKageName.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtKageName.Location = New System.Drawing.Point(648, 30)
		Me.txtKageName.Margin = New System.Windows.Forms.Padding(4)
		Me.txtKageName.MaxLength = 11
		Me.txtKageName.Name = "txtKageName"
		Me.txtKageName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtKageName.Size = New System.Drawing.Size(117, 22)
		Me.txtKageName.TabIndex = 19
		'
		'txtL8
		'
		Me.txtL8.AcceptsReturn = true
		Me.txtL8.BackColor = System.Drawing.SystemColors.Window
		Me.txtL8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL8.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL8.Location = New System.Drawing.Point(715, 546)
		Me.txtL8.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL8.MaxLength = 6
		Me.txtL8.Name = "txtL8"
		Me.txtL8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL8.Size = New System.Drawing.Size(53, 22)
		Me.txtL8.TabIndex = 16
		'
		'txtL9
		'
		Me.txtL9.AcceptsReturn = true
		Me.txtL9.BackColor = System.Drawing.SystemColors.Window
		Me.txtL9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL9.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL9.Location = New System.Drawing.Point(542, 534)
		Me.txtL9.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL9.MaxLength = 6
		Me.txtL9.Name = "txtL9"
		Me.txtL9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL9.Size = New System.Drawing.Size(53, 22)
		Me.txtL9.TabIndex = 14
		'
		'txtL7
		'
		Me.txtL7.AcceptsReturn = true
		Me.txtL7.BackColor = System.Drawing.SystemColors.Window
		Me.txtL7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL7.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL7.Location = New System.Drawing.Point(808, 269)
		Me.txtL7.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL7.MaxLength = 6
		Me.txtL7.Name = "txtL7"
		Me.txtL7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL7.Size = New System.Drawing.Size(53, 22)
		Me.txtL7.TabIndex = 13
		'
		'txtL6
		'
		Me.txtL6.AcceptsReturn = true
		Me.txtL6.BackColor = System.Drawing.SystemColors.Window
		Me.txtL6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL6.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL6.Location = New System.Drawing.Point(542, 433)
		Me.txtL6.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL6.MaxLength = 6
		Me.txtL6.Name = "txtL6"
		Me.txtL6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL6.Size = New System.Drawing.Size(53, 22)
		Me.txtL6.TabIndex = 10
		'
		'txtL5
		'
		Me.txtL5.AcceptsReturn = true
		Me.txtL5.BackColor = System.Drawing.SystemColors.Window
		Me.txtL5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL5.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL5.Location = New System.Drawing.Point(542, 372)
		Me.txtL5.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL5.MaxLength = 6
		Me.txtL5.Name = "txtL5"
		Me.txtL5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL5.Size = New System.Drawing.Size(53, 22)
		Me.txtL5.TabIndex = 9
		'
		'txtL4
		'
		Me.txtL4.AcceptsReturn = true
		Me.txtL4.BackColor = System.Drawing.SystemColors.Window
		Me.txtL4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL4.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL4.Location = New System.Drawing.Point(542, 342)
		Me.txtL4.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL4.MaxLength = 6
		Me.txtL4.Name = "txtL4"
		Me.txtL4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL4.Size = New System.Drawing.Size(53, 22)
		Me.txtL4.TabIndex = 8
		'
		'txtL3
		'
		Me.txtL3.AcceptsReturn = true
		Me.txtL3.BackColor = System.Drawing.SystemColors.Window
		Me.txtL3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL3.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL3.Location = New System.Drawing.Point(542, 255)
		Me.txtL3.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL3.MaxLength = 6
		Me.txtL3.Name = "txtL3"
		Me.txtL3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL3.Size = New System.Drawing.Size(53, 22)
		Me.txtL3.TabIndex = 4
		'
		'txtL2
		'
		Me.txtL2.AcceptsReturn = true
		Me.txtL2.BackColor = System.Drawing.SystemColors.Window
		Me.txtL2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL2.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL2.Location = New System.Drawing.Point(808, 189)
		Me.txtL2.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL2.MaxLength = 6
		Me.txtL2.Name = "txtL2"
		Me.txtL2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL2.Size = New System.Drawing.Size(53, 22)
		Me.txtL2.TabIndex = 2
		'
		'txtL1
		'
		Me.txtL1.AcceptsReturn = true
		Me.txtL1.BackColor = System.Drawing.SystemColors.Window
		Me.txtL1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtL1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtL1.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtL1.Location = New System.Drawing.Point(808, 230)
		Me.txtL1.Margin = New System.Windows.Forms.Padding(4)
		Me.txtL1.MaxLength = 6
		Me.txtL1.Name = "txtL1"
		Me.txtL1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtL1.Size = New System.Drawing.Size(53, 22)
		Me.txtL1.TabIndex = 1
		'
		'lblRec
		'
		Me.lblRec.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.lblRec.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRec.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.lblRec.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblRec.Location = New System.Drawing.Point(503, 728)
		Me.lblRec.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblRec.Name = "lblRec"
		Me.lblRec.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRec.Size = New System.Drawing.Size(76, 21)
		Me.lblRec.TabIndex = 27
		Me.lblRec.Text = "00/20"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(711, 683)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(64, 31)
		Me.Label12.TabIndex = 22
		Me.Label12.Text = "方角："
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(776, 30)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(87, 24)
		Me.Label11.TabIndex = 20
		Me.Label11.Text = "影ＮＯ．"
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("メイリオ", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.Label10.ForeColor = System.Drawing.Color.Red
		Me.Label10.Location = New System.Drawing.Point(552, 30)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(97, 21)
		Me.Label10.TabIndex = 18
		Me.Label10.Text = "影形状名称"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(674, 546)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(33, 22)
		Me.Label9.TabIndex = 17
		Me.Label9.Text = "L-8"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(486, 534)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(48, 22)
		Me.Label8.TabIndex = 15
		Me.Label8.Text = "L-9"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(776, 269)
		Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(33, 22)
		Me.Label7.TabIndex = 12
		Me.Label7.Text = "L-7"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(486, 433)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(48, 22)
		Me.Label6.TabIndex = 11
		Me.Label6.Text = "L-6"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(497, 375)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(37, 22)
		Me.Label5.TabIndex = 7
		Me.Label5.Text = "L-5"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(497, 345)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(37, 22)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "L-4"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(497, 255)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(37, 22)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "L-3"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(773, 189)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(33, 22)
		Me.Label2.TabIndex = 3
		Me.Label2.Text = "L-2"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(773, 230)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(33, 22)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "L-1"
		'
		'frmKage1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 15!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.ClientSize = New System.Drawing.Size(1355, 862)
		Me.ControlBox = false
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.txtHougaku)
		Me.Controls.Add(Me.cmdTouroku)
		Me.Controls.Add(Me.cmdFF)
		Me.Controls.Add(Me.cmdRew)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.txtKageNumber)
		Me.Controls.Add(Me.txtKageName)
		Me.Controls.Add(Me.txtL8)
		Me.Controls.Add(Me.txtL9)
		Me.Controls.Add(Me.txtL7)
		Me.Controls.Add(Me.txtL6)
		Me.Controls.Add(Me.txtL5)
		Me.Controls.Add(Me.txtL4)
		Me.Controls.Add(Me.txtL3)
		Me.Controls.Add(Me.txtL2)
		Me.Controls.Add(Me.txtL1)
		Me.Controls.Add(Me.lblRec)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Picture1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.Color.Black
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(-1, 30)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "frmKage1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "影データ入力＆作図"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Frame1.ResumeLayout(false)
		CType(Me.Picture1,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
#End Region
End Class
