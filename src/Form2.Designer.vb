<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form2
#Region "Windows フォーム デザイナーで生成されたコード "
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Option19 As System.Windows.Forms.RadioButton
	Public WithEvents Option18 As System.Windows.Forms.RadioButton
	Public WithEvents Option17 As System.Windows.Forms.RadioButton
	Public WithEvents Option16 As System.Windows.Forms.RadioButton
	Public WithEvents Option15 As System.Windows.Forms.RadioButton
	Public WithEvents Option14 As System.Windows.Forms.RadioButton
	Public WithEvents Option13 As System.Windows.Forms.RadioButton
	Public WithEvents Option12 As System.Windows.Forms.RadioButton
	Public WithEvents Option11 As System.Windows.Forms.RadioButton
	Public WithEvents Option10 As System.Windows.Forms.RadioButton
	Public WithEvents Option9 As System.Windows.Forms.RadioButton
	Public WithEvents Option8 As System.Windows.Forms.RadioButton
	Public WithEvents Option7 As System.Windows.Forms.RadioButton
	Public WithEvents Option6 As System.Windows.Forms.RadioButton
	Public WithEvents Option5 As System.Windows.Forms.RadioButton
	Public WithEvents Option4 As System.Windows.Forms.RadioButton
	Public WithEvents Option3 As System.Windows.Forms.RadioButton
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
	Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
	Friend WithEvents Button1 As System.Windows.Forms.Button

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command1 = New System.Windows.Forms.Button()
		Me.Frame1 = New System.Windows.Forms.GroupBox()
		Me.Button1 = New System.Windows.Forms.Button()
		Me.CheckBox18 = New System.Windows.Forms.CheckBox()
		Me.CheckBox17 = New System.Windows.Forms.CheckBox()
		Me.CheckBox16 = New System.Windows.Forms.CheckBox()
		Me.CheckBox15 = New System.Windows.Forms.CheckBox()
		Me.CheckBox14 = New System.Windows.Forms.CheckBox()
		Me.CheckBox13 = New System.Windows.Forms.CheckBox()
		Me.CheckBox12 = New System.Windows.Forms.CheckBox()
		Me.CheckBox11 = New System.Windows.Forms.CheckBox()
		Me.CheckBox10 = New System.Windows.Forms.CheckBox()
		Me.CheckBox9 = New System.Windows.Forms.CheckBox()
		Me.CheckBox8 = New System.Windows.Forms.CheckBox()
		Me.CheckBox7 = New System.Windows.Forms.CheckBox()
		Me.CheckBox6 = New System.Windows.Forms.CheckBox()
		Me.CheckBox5 = New System.Windows.Forms.CheckBox()
		Me.CheckBox4 = New System.Windows.Forms.CheckBox()
		Me.CheckBox3 = New System.Windows.Forms.CheckBox()
		Me.CheckBox2 = New System.Windows.Forms.CheckBox()
		Me.CheckBox1 = New System.Windows.Forms.CheckBox()
		Me.Option19 = New System.Windows.Forms.RadioButton()
		Me.Option18 = New System.Windows.Forms.RadioButton()
		Me.Option17 = New System.Windows.Forms.RadioButton()
		Me.Option16 = New System.Windows.Forms.RadioButton()
		Me.Option15 = New System.Windows.Forms.RadioButton()
		Me.Option14 = New System.Windows.Forms.RadioButton()
		Me.Option13 = New System.Windows.Forms.RadioButton()
		Me.Option12 = New System.Windows.Forms.RadioButton()
		Me.Option11 = New System.Windows.Forms.RadioButton()
		Me.Option10 = New System.Windows.Forms.RadioButton()
		Me.Option9 = New System.Windows.Forms.RadioButton()
		Me.Option8 = New System.Windows.Forms.RadioButton()
		Me.Option7 = New System.Windows.Forms.RadioButton()
		Me.Option6 = New System.Windows.Forms.RadioButton()
		Me.Option5 = New System.Windows.Forms.RadioButton()
		Me.Option4 = New System.Windows.Forms.RadioButton()
		Me.Option3 = New System.Windows.Forms.RadioButton()
		Me.Option2 = New System.Windows.Forms.RadioButton()
		Me.Option1 = New System.Windows.Forms.RadioButton()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(960, 1000)
		Me.Command1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(97, 42)
		Me.Command1.TabIndex = 0
		Me.Command1.Text = "OK"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Frame1.Controls.Add(Me.Button1)
		Me.Frame1.Controls.Add(Me.CheckBox18)
		Me.Frame1.Controls.Add(Me.CheckBox17)
		Me.Frame1.Controls.Add(Me.CheckBox16)
		Me.Frame1.Controls.Add(Me.CheckBox15)
		Me.Frame1.Controls.Add(Me.CheckBox14)
		Me.Frame1.Controls.Add(Me.CheckBox13)
		Me.Frame1.Controls.Add(Me.CheckBox12)
		Me.Frame1.Controls.Add(Me.CheckBox11)
		Me.Frame1.Controls.Add(Me.CheckBox10)
		Me.Frame1.Controls.Add(Me.CheckBox9)
		Me.Frame1.Controls.Add(Me.CheckBox8)
		Me.Frame1.Controls.Add(Me.CheckBox7)
		Me.Frame1.Controls.Add(Me.CheckBox6)
		Me.Frame1.Controls.Add(Me.CheckBox5)
		Me.Frame1.Controls.Add(Me.CheckBox4)
		Me.Frame1.Controls.Add(Me.CheckBox3)
		Me.Frame1.Controls.Add(Me.CheckBox2)
		Me.Frame1.Controls.Add(Me.CheckBox1)
		Me.Frame1.Controls.Add(Me.Option19)
		Me.Frame1.Controls.Add(Me.Option18)
		Me.Frame1.Controls.Add(Me.Option17)
		Me.Frame1.Controls.Add(Me.Option16)
		Me.Frame1.Controls.Add(Me.Option15)
		Me.Frame1.Controls.Add(Me.Option14)
		Me.Frame1.Controls.Add(Me.Option13)
		Me.Frame1.Controls.Add(Me.Option12)
		Me.Frame1.Controls.Add(Me.Option11)
		Me.Frame1.Controls.Add(Me.Option10)
		Me.Frame1.Controls.Add(Me.Option9)
		Me.Frame1.Controls.Add(Me.Option8)
		Me.Frame1.Controls.Add(Me.Option7)
		Me.Frame1.Controls.Add(Me.Option6)
		Me.Frame1.Controls.Add(Me.Option5)
		Me.Frame1.Controls.Add(Me.Option4)
		Me.Frame1.Controls.Add(Me.Option3)
		Me.Frame1.Controls.Add(Me.Option2)
		Me.Frame1.Controls.Add(Me.Option1)
		Me.Frame1.Controls.Add(Me.Label6)
		Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(13, 14)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(625, 725)
		Me.Frame1.TabIndex = 1
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "アウトプットの指示　"
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.Gainsboro
		Me.Button1.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Button1.Location = New System.Drawing.Point(368, 656)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(120, 48)
		Me.Button1.TabIndex = 3
		Me.Button1.Text = "OK"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'CheckBox18
		'
		Me.CheckBox18.AutoSize = True
		Me.CheckBox18.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox18.Location = New System.Drawing.Point(281, 592)
		Me.CheckBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox18.Name = "CheckBox18"
		Me.CheckBox18.Size = New System.Drawing.Size(119, 29)
		Me.CheckBox18.TabIndex = 39
		Me.CheckBox18.Text = "熱損失係数"
		Me.CheckBox18.UseVisualStyleBackColor = True
		'
		'CheckBox17
		'
		Me.CheckBox17.AutoSize = True
		Me.CheckBox17.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox17.Location = New System.Drawing.Point(281, 533)
		Me.CheckBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox17.Name = "CheckBox17"
		Me.CheckBox17.Size = New System.Drawing.Size(323, 29)
		Me.CheckBox17.TabIndex = 38
		Me.CheckBox17.Text = "開口部詳細・日射熱取得率　計算結果"
		Me.CheckBox17.UseVisualStyleBackColor = True
		'
		'CheckBox16
		'
		Me.CheckBox16.AutoSize = True
		Me.CheckBox16.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox16.Location = New System.Drawing.Point(281, 465)
		Me.CheckBox16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox16.Name = "CheckBox16"
		Me.CheckBox16.Size = New System.Drawing.Size(250, 31)
		Me.CheckBox16.TabIndex = 37
		Me.CheckBox16.Text = "ヒートアイランド環境負荷"
		Me.CheckBox16.UseVisualStyleBackColor = True
		'
		'CheckBox15
		'
		Me.CheckBox15.AutoSize = True
		Me.CheckBox15.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox15.Location = New System.Drawing.Point(281, 398)
		Me.CheckBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox15.Name = "CheckBox15"
		Me.CheckBox15.Size = New System.Drawing.Size(268, 31)
		Me.CheckBox15.TabIndex = 36
		Me.CheckBox15.Text = "開口部(ガラス)各層表面温度"
		Me.CheckBox15.UseVisualStyleBackColor = True
		'
		'CheckBox14
		'
		Me.CheckBox14.AutoSize = True
		Me.CheckBox14.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox14.Location = New System.Drawing.Point(281, 332)
		Me.CheckBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox14.Name = "CheckBox14"
		Me.CheckBox14.Size = New System.Drawing.Size(106, 31)
		Me.CheckBox14.TabIndex = 35
		Me.CheckBox14.Text = "体感温度"
		Me.CheckBox14.UseVisualStyleBackColor = True
		'
		'CheckBox13
		'
		Me.CheckBox13.AutoSize = True
		Me.CheckBox13.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox13.Location = New System.Drawing.Point(281, 267)
		Me.CheckBox13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox13.Name = "CheckBox13"
		Me.CheckBox13.Size = New System.Drawing.Size(214, 31)
		Me.CheckBox13.TabIndex = 34
		Me.CheckBox13.Text = "部位(室内側)表面温度"
		Me.CheckBox13.UseVisualStyleBackColor = True
		'
		'CheckBox12
		'
		Me.CheckBox12.AutoSize = True
		Me.CheckBox12.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox12.Location = New System.Drawing.Point(281, 198)
		Me.CheckBox12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox12.Name = "CheckBox12"
		Me.CheckBox12.Size = New System.Drawing.Size(142, 31)
		Me.CheckBox12.TabIndex = 33
		Me.CheckBox12.Text = "蒸発冷却詳細"
		Me.CheckBox12.UseVisualStyleBackColor = True
		'
		'CheckBox11
		'
		Me.CheckBox11.AutoSize = True
		Me.CheckBox11.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox11.Location = New System.Drawing.Point(281, 133)
		Me.CheckBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox11.Name = "CheckBox11"
		Me.CheckBox11.Size = New System.Drawing.Size(250, 31)
		Me.CheckBox11.TabIndex = 32
		Me.CheckBox11.Text = "単位面積当たりの負荷分布"
		Me.CheckBox11.UseVisualStyleBackColor = True
		'
		'CheckBox10
		'
		Me.CheckBox10.AutoSize = True
		Me.CheckBox10.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox10.Location = New System.Drawing.Point(281, 72)
		Me.CheckBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox10.Name = "CheckBox10"
		Me.CheckBox10.Size = New System.Drawing.Size(214, 31)
		Me.CheckBox10.TabIndex = 31
		Me.CheckBox10.Text = "部位別期間冷暖房負荷"
		Me.CheckBox10.UseVisualStyleBackColor = True
		'
		'CheckBox9
		'
		Me.CheckBox9.AutoSize = True
		Me.CheckBox9.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox9.Location = New System.Drawing.Point(43, 593)
		Me.CheckBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox9.Name = "CheckBox9"
		Me.CheckBox9.Size = New System.Drawing.Size(119, 29)
		Me.CheckBox9.TabIndex = 30
		Me.CheckBox9.Text = "最大負荷日"
		Me.CheckBox9.UseVisualStyleBackColor = True
		'
		'CheckBox8
		'
		Me.CheckBox8.AutoSize = True
		Me.CheckBox8.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox8.Location = New System.Drawing.Point(41, 533)
		Me.CheckBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox8.Name = "CheckBox8"
		Me.CheckBox8.Size = New System.Drawing.Size(206, 29)
		Me.CheckBox8.TabIndex = 29
		Me.CheckBox8.Text = "時間当たり上位720位"
		Me.CheckBox8.UseVisualStyleBackColor = True
		'
		'CheckBox7
		'
		Me.CheckBox7.AutoSize = True
		Me.CheckBox7.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox7.Location = New System.Drawing.Point(41, 467)
		Me.CheckBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox7.Name = "CheckBox7"
		Me.CheckBox7.Size = New System.Drawing.Size(178, 31)
		Me.CheckBox7.TabIndex = 28
		Me.CheckBox7.Text = "一戸一年計算結果"
		Me.CheckBox7.UseVisualStyleBackColor = True
		'
		'CheckBox6
		'
		Me.CheckBox6.AutoSize = True
		Me.CheckBox6.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox6.Location = New System.Drawing.Point(41, 400)
		Me.CheckBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.Size = New System.Drawing.Size(214, 31)
		Me.CheckBox6.TabIndex = 27
		Me.CheckBox6.Text = "スペース一年計算結果"
		Me.CheckBox6.UseVisualStyleBackColor = True
		'
		'CheckBox5
		'
		Me.CheckBox5.AutoSize = True
		Me.CheckBox5.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox5.Location = New System.Drawing.Point(43, 333)
		Me.CheckBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.Size = New System.Drawing.Size(178, 31)
		Me.CheckBox5.TabIndex = 26
		Me.CheckBox5.Text = "一戸一日計算結果"
		Me.CheckBox5.UseVisualStyleBackColor = True
		'
		'CheckBox4
		'
		Me.CheckBox4.AutoSize = True
		Me.CheckBox4.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox4.Location = New System.Drawing.Point(43, 267)
		Me.CheckBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.Size = New System.Drawing.Size(214, 31)
		Me.CheckBox4.TabIndex = 25
		Me.CheckBox4.Text = "スペース一日計算結果"
		Me.CheckBox4.UseVisualStyleBackColor = True
		'
		'CheckBox3
		'
		Me.CheckBox3.AutoSize = True
		Me.CheckBox3.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox3.Location = New System.Drawing.Point(41, 200)
		Me.CheckBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(196, 31)
		Me.CheckBox3.TabIndex = 24
		Me.CheckBox3.Text = "エレメント計算結果"
		Me.CheckBox3.UseVisualStyleBackColor = True
		'
		'CheckBox2
		'
		Me.CheckBox2.AutoSize = True
		Me.CheckBox2.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox2.Location = New System.Drawing.Point(43, 133)
		Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox2.Name = "CheckBox2"
		Me.CheckBox2.Size = New System.Drawing.Size(160, 31)
		Me.CheckBox2.TabIndex = 23
		Me.CheckBox2.Text = "スペースデータ"
		Me.CheckBox2.UseVisualStyleBackColor = True
		'
		'CheckBox1
		'
		Me.CheckBox1.AutoSize = True
		Me.CheckBox1.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.CheckBox1.Location = New System.Drawing.Point(43, 73)
		Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.CheckBox1.Name = "CheckBox1"
		Me.CheckBox1.Size = New System.Drawing.Size(178, 31)
		Me.CheckBox1.TabIndex = 22
		Me.CheckBox1.Text = "部材データとＲＦ"
		Me.CheckBox1.UseVisualStyleBackColor = True
		'
		'Option19
		'
		Me.Option19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option19.Location = New System.Drawing.Point(704, 592)
		Me.Option19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option19.Name = "Option19"
		Me.Option19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option19.Size = New System.Drawing.Size(279, 28)
		Me.Option19.TabIndex = 21
		Me.Option19.TabStop = True
		Me.Option19.Text = "熱損失係数"
		Me.Option19.UseVisualStyleBackColor = False
		Me.Option19.Visible = False
		'
		'Option18
		'
		Me.Option18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option18.Location = New System.Drawing.Point(732, 465)
		Me.Option18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option18.Name = "Option18"
		Me.Option18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option18.Size = New System.Drawing.Size(289, 28)
		Me.Option18.TabIndex = 20
		Me.Option18.TabStop = True
		Me.Option18.Text = "ヒートアイランド環境負荷"
		Me.Option18.UseVisualStyleBackColor = False
		Me.Option18.Visible = False
		'
		'Option17
		'
		Me.Option17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option17.Location = New System.Drawing.Point(743, 373)
		Me.Option17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option17.Name = "Option17"
		Me.Option17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option17.Size = New System.Drawing.Size(279, 32)
		Me.Option17.TabIndex = 19
		Me.Option17.TabStop = True
		Me.Option17.Text = "開口部(ガラス)各層表面温度"
		Me.Option17.UseVisualStyleBackColor = False
		Me.Option17.Visible = False
		'
		'Option16
		'
		Me.Option16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option16.Location = New System.Drawing.Point(761, 305)
		Me.Option16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option16.Name = "Option16"
		Me.Option16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option16.Size = New System.Drawing.Size(225, 28)
		Me.Option16.TabIndex = 18
		Me.Option16.TabStop = True
		Me.Option16.Text = "体感温度"
		Me.Option16.UseVisualStyleBackColor = False
		Me.Option16.Visible = False
		'
		'Option15
		'
		Me.Option15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option15.Location = New System.Drawing.Point(743, 237)
		Me.Option15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option15.Name = "Option15"
		Me.Option15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option15.Size = New System.Drawing.Size(225, 28)
		Me.Option15.TabIndex = 17
		Me.Option15.TabStop = True
		Me.Option15.Text = "部位表面温度"
		Me.Option15.UseVisualStyleBackColor = False
		Me.Option15.Visible = False
		'
		'Option14
		'
		Me.Option14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option14.Location = New System.Drawing.Point(716, 200)
		Me.Option14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option14.Name = "Option14"
		Me.Option14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option14.Size = New System.Drawing.Size(289, 28)
		Me.Option14.TabIndex = 16
		Me.Option14.TabStop = True
		Me.Option14.Text = "蒸発冷却詳細"
		Me.Option14.UseVisualStyleBackColor = False
		Me.Option14.Visible = False
		'
		'Option13
		'
		Me.Option13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option13.Location = New System.Drawing.Point(716, 70)
		Me.Option13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option13.Name = "Option13"
		Me.Option13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option13.Size = New System.Drawing.Size(257, 28)
		Me.Option13.TabIndex = 15
		Me.Option13.TabStop = True
		Me.Option13.Text = "部位別期間冷暖房負荷"
		Me.Option13.UseVisualStyleBackColor = False
		Me.Option13.Visible = False
		'
		'Option12
		'
		Me.Option12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option12.Location = New System.Drawing.Point(679, 133)
		Me.Option12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option12.Name = "Option12"
		Me.Option12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option12.Size = New System.Drawing.Size(289, 28)
		Me.Option12.TabIndex = 13
		Me.Option12.TabStop = True
		Me.Option12.Text = "単位面積当たりの負荷分布"
		Me.Option12.UseVisualStyleBackColor = False
		Me.Option12.Visible = False
		'
		'Option11
		'
		Me.Option11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option11.Location = New System.Drawing.Point(535, 593)
		Me.Option11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option11.Name = "Option11"
		Me.Option11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option11.Size = New System.Drawing.Size(311, 28)
		Me.Option11.TabIndex = 12
		Me.Option11.TabStop = True
		Me.Option11.Text = "最大負荷日"
		Me.Option11.UseVisualStyleBackColor = False
		Me.Option11.Visible = False
		'
		'Option10
		'
		Me.Option10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option10.Location = New System.Drawing.Point(189, 656)
		Me.Option10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option10.Name = "Option10"
		Me.Option10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option10.Size = New System.Drawing.Size(279, 33)
		Me.Option10.TabIndex = 11
		Me.Option10.TabStop = True
		Me.Option10.Text = "多数室詳細"
		Me.Option10.UseVisualStyleBackColor = False
		Me.Option10.Visible = False
		'
		'Option9
		'
		Me.Option9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option9.Location = New System.Drawing.Point(556, 533)
		Me.Option9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option9.Name = "Option9"
		Me.Option9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option9.Size = New System.Drawing.Size(289, 28)
		Me.Option9.TabIndex = 10
		Me.Option9.TabStop = True
		Me.Option9.Text = "時間当たり上位720位"
		Me.Option9.UseVisualStyleBackColor = False
		Me.Option9.Visible = False
		'
		'Option8
		'
		Me.Option8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option8.Location = New System.Drawing.Point(705, 555)
		Me.Option8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option8.Name = "Option8"
		Me.Option8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option8.Size = New System.Drawing.Size(268, 28)
		Me.Option8.TabIndex = 9
		Me.Option8.TabStop = True
		Me.Option8.Text = "開口部詳細データ計算結果"
		Me.Option8.UseVisualStyleBackColor = False
		Me.Option8.Visible = False
		'
		'Option7
		'
		Me.Option7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option7.Location = New System.Drawing.Point(589, 465)
		Me.Option7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option7.Name = "Option7"
		Me.Option7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option7.Size = New System.Drawing.Size(300, 28)
		Me.Option7.TabIndex = 8
		Me.Option7.TabStop = True
		Me.Option7.Text = "一戸一年計算結果"
		Me.Option7.UseVisualStyleBackColor = False
		Me.Option7.Visible = False
		'
		'Option6
		'
		Me.Option6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option6.Location = New System.Drawing.Point(589, 372)
		Me.Option6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option6.Name = "Option6"
		Me.Option6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option6.Size = New System.Drawing.Size(311, 33)
		Me.Option6.TabIndex = 7
		Me.Option6.TabStop = True
		Me.Option6.Text = "スペース一年計算結果"
		Me.Option6.UseVisualStyleBackColor = False
		Me.Option6.Visible = False
		'
		'Option5
		'
		Me.Option5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option5.Location = New System.Drawing.Point(589, 305)
		Me.Option5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option5.Name = "Option5"
		Me.Option5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option5.Size = New System.Drawing.Size(300, 28)
		Me.Option5.TabIndex = 6
		Me.Option5.TabStop = True
		Me.Option5.Text = "一戸一日計算結果"
		Me.Option5.UseVisualStyleBackColor = False
		Me.Option5.Visible = False
		'
		'Option4
		'
		Me.Option4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option4.Location = New System.Drawing.Point(535, 237)
		Me.Option4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option4.Name = "Option4"
		Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option4.Size = New System.Drawing.Size(311, 28)
		Me.Option4.TabIndex = 5
		Me.Option4.TabStop = True
		Me.Option4.Text = "スペース一日計算結果"
		Me.Option4.UseVisualStyleBackColor = False
		Me.Option4.Visible = False
		'
		'Option3
		'
		Me.Option3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option3.Location = New System.Drawing.Point(535, 198)
		Me.Option3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option3.Name = "Option3"
		Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option3.Size = New System.Drawing.Size(279, 28)
		Me.Option3.TabIndex = 4
		Me.Option3.TabStop = True
		Me.Option3.Text = "エレメント計算結果"
		Me.Option3.UseVisualStyleBackColor = False
		Me.Option3.Visible = False
		'
		'Option2
		'
		Me.Option2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(520, 133)
		Me.Option2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(268, 28)
		Me.Option2.TabIndex = 3
		Me.Option2.TabStop = True
		Me.Option2.Text = "スペースデータ"
		Me.Option2.UseVisualStyleBackColor = False
		Me.Option2.Visible = False
		'
		'Option1
		'
		Me.Option1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Location = New System.Drawing.Point(511, 73)
		Me.Option1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(257, 33)
		Me.Option1.TabIndex = 2
		Me.Option1.TabStop = True
		Me.Option1.Text = "部材データとＲＦ"
		Me.Option1.UseVisualStyleBackColor = False
		Me.Option1.Visible = False
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("メイリオ", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(256, 13)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(129, 28)
		Me.Label6.TabIndex = 14
		Me.Label6.Text = "表紙のアウトプット"
		Me.Label6.Visible = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(931, 947)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(110, 17)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "＊複数選択可"
		'
		'Form2
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(1355, 917)
		Me.ControlBox = False
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Frame1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(10, 29)
		Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Name = "Form2"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "計算結果とアウトプットの指示"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
