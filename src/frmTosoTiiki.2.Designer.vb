Partial Class frmTosoTiiki
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTosoTiiki))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Picture1 = New System.Windows.Forms.Panel
        Me.OptMinamiTori = New System.Windows.Forms.RadioButton
        Me.OptTiti = New System.Windows.Forms.RadioButton
        Me.OptMinamiDaito = New System.Windows.Forms.RadioButton
        Me.OptMiyakojima = New System.Windows.Forms.RadioButton
        Me.OptIshigaki = New System.Windows.Forms.RadioButton
        Me.OptNaze = New System.Windows.Forms.RadioButton
        Me.OptMiyako = New System.Windows.Forms.RadioButton
        Me.OptOnahama = New System.Windows.Forms.RadioButton
        Me.OptTate = New System.Windows.Forms.RadioButton
        Me.OptTyoshi = New System.Windows.Forms.RadioButton
        Me.OptHatijyo = New System.Windows.Forms.RadioButton
        Me.OptOshima = New System.Windows.Forms.RadioButton
        Me.OptKofu = New System.Windows.Forms.RadioButton
        Me.OptOmaezaki = New System.Windows.Forms.RadioButton
        Me.OptHikone = New System.Windows.Forms.RadioButton
        Me.OptShionomisaki = New System.Windows.Forms.RadioButton
        Me.OptAshizuri = New System.Windows.Forms.RadioButton
        Me.OptMatuyama = New System.Windows.Forms.RadioButton
        Me.OptMiyazaki = New System.Windows.Forms.RadioButton
        Me.OptNagasaki = New System.Windows.Forms.RadioButton
        Me.OptSaga = New System.Windows.Forms.RadioButton
        Me.OptIzuhara = New System.Windows.Forms.RadioButton
        Me.OptOita = New System.Windows.Forms.RadioButton
        Me.OptShimonoseki = New System.Windows.Forms.RadioButton
        Me.OptHamada = New System.Windows.Forms.RadioButton
        Me.OptNara = New System.Windows.Forms.RadioButton
        Me.OptMaizuru = New System.Windows.Forms.RadioButton
        Me.OptFukui = New System.Windows.Forms.RadioButton
        Me.OptTakada = New System.Windows.Forms.RadioButton
        Me.OptWajima = New System.Windows.Forms.RadioButton
        Me.OptSakata = New System.Windows.Forms.RadioButton
        Me.OptRumoi = New System.Windows.Forms.RadioButton
        Me.OptSuttu = New System.Windows.Forms.RadioButton
        Me.OptHakodate = New System.Windows.Forms.RadioButton
        Me.OptUrakawa = New System.Windows.Forms.RadioButton
        Me.OptObihiro = New System.Windows.Forms.RadioButton
        Me.OptAbashiri = New System.Windows.Forms.RadioButton
        Me.OptKitami = New System.Windows.Forms.RadioButton
        Me.OptWakkanai = New System.Windows.Forms.RadioButton
        Me.OptNaha = New System.Windows.Forms.RadioButton
        Me.OptKochi = New System.Windows.Forms.RadioButton
        Me.OptTakamatu = New System.Windows.Forms.RadioButton
        Me.OptKagoshima = New System.Windows.Forms.RadioButton
        Me.OptKumamoto = New System.Windows.Forms.RadioButton
        Me.OptFukuoka = New System.Windows.Forms.RadioButton
        Me.OptOsaka = New System.Windows.Forms.RadioButton
        Me.OptHiroshima = New System.Windows.Forms.RadioButton
        Me.OptYonago = New System.Windows.Forms.RadioButton
        Me.OptTokyo = New System.Windows.Forms.RadioButton
        Me.OptShizuoka = New System.Windows.Forms.RadioButton
        Me.OptNagoya = New System.Windows.Forms.RadioButton
        Me.OptMatumoto = New System.Windows.Forms.RadioButton
        Me.OptMaebashi = New System.Windows.Forms.RadioButton
        Me.OptUtunomiya = New System.Windows.Forms.RadioButton
        Me.OptToyama = New System.Windows.Forms.RadioButton
        Me.OptNiigata = New System.Windows.Forms.RadioButton
        Me.OptFukushima = New System.Windows.Forms.RadioButton
        Me.OptYamagata = New System.Windows.Forms.RadioButton
        Me.OptSendai = New System.Windows.Forms.RadioButton
        Me.OptMorioka = New System.Windows.Forms.RadioButton
        Me.OptAkita = New System.Windows.Forms.RadioButton
        Me.OptHachinohe = New System.Windows.Forms.RadioButton
        Me.OptAomori = New System.Windows.Forms.RadioButton
        Me.OptMuroran = New System.Windows.Forms.RadioButton
        Me.optNemuro = New System.Windows.Forms.RadioButton
        Me.OptSapporo = New System.Windows.Forms.RadioButton
        Me.OptAsahikawa = New System.Windows.Forms.RadioButton
        Me.Picture1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(715, 770)
        Me.Command1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(97, 41)
        Me.Command1.TabIndex = 31
        Me.Command1.Text = "OK(&O)"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(21, 20)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(759, 831)
        Me.Frame1.TabIndex = 30
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "AREA MAP"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(299, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(204, 21)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "PLESE SELECT AREA"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.Color.White
        Me.Picture1.BackgroundImage = CType(resources.GetObject("Picture1.BackgroundImage"), System.Drawing.Image)
        Me.Picture1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Controls.Add(Me.OptMinamiTori)
        Me.Picture1.Controls.Add(Me.OptTiti)
        Me.Picture1.Controls.Add(Me.OptMinamiDaito)
        Me.Picture1.Controls.Add(Me.OptMiyakojima)
        Me.Picture1.Controls.Add(Me.OptIshigaki)
        Me.Picture1.Controls.Add(Me.OptNaze)
        Me.Picture1.Controls.Add(Me.OptMiyako)
        Me.Picture1.Controls.Add(Me.OptOnahama)
        Me.Picture1.Controls.Add(Me.OptTate)
        Me.Picture1.Controls.Add(Me.OptTyoshi)
        Me.Picture1.Controls.Add(Me.OptHatijyo)
        Me.Picture1.Controls.Add(Me.OptOshima)
        Me.Picture1.Controls.Add(Me.OptKofu)
        Me.Picture1.Controls.Add(Me.OptOmaezaki)
        Me.Picture1.Controls.Add(Me.OptHikone)
        Me.Picture1.Controls.Add(Me.OptShionomisaki)
        Me.Picture1.Controls.Add(Me.OptAshizuri)
        Me.Picture1.Controls.Add(Me.OptMatuyama)
        Me.Picture1.Controls.Add(Me.OptMiyazaki)
        Me.Picture1.Controls.Add(Me.OptNagasaki)
        Me.Picture1.Controls.Add(Me.OptSaga)
        Me.Picture1.Controls.Add(Me.OptIzuhara)
        Me.Picture1.Controls.Add(Me.OptOita)
        Me.Picture1.Controls.Add(Me.OptShimonoseki)
        Me.Picture1.Controls.Add(Me.OptHamada)
        Me.Picture1.Controls.Add(Me.OptNara)
        Me.Picture1.Controls.Add(Me.OptMaizuru)
        Me.Picture1.Controls.Add(Me.OptFukui)
        Me.Picture1.Controls.Add(Me.OptTakada)
        Me.Picture1.Controls.Add(Me.OptWajima)
        Me.Picture1.Controls.Add(Me.OptSakata)
        Me.Picture1.Controls.Add(Me.OptRumoi)
        Me.Picture1.Controls.Add(Me.OptSuttu)
        Me.Picture1.Controls.Add(Me.OptHakodate)
        Me.Picture1.Controls.Add(Me.OptUrakawa)
        Me.Picture1.Controls.Add(Me.OptObihiro)
        Me.Picture1.Controls.Add(Me.OptAbashiri)
        Me.Picture1.Controls.Add(Me.OptKitami)
        Me.Picture1.Controls.Add(Me.OptWakkanai)
        Me.Picture1.Controls.Add(Me.OptNaha)
        Me.Picture1.Controls.Add(Me.OptKochi)
        Me.Picture1.Controls.Add(Me.OptTakamatu)
        Me.Picture1.Controls.Add(Me.OptKagoshima)
        Me.Picture1.Controls.Add(Me.OptKumamoto)
        Me.Picture1.Controls.Add(Me.OptFukuoka)
        Me.Picture1.Controls.Add(Me.OptOsaka)
        Me.Picture1.Controls.Add(Me.OptHiroshima)
        Me.Picture1.Controls.Add(Me.OptYonago)
        Me.Picture1.Controls.Add(Me.OptTokyo)
        Me.Picture1.Controls.Add(Me.OptShizuoka)
        Me.Picture1.Controls.Add(Me.OptNagoya)
        Me.Picture1.Controls.Add(Me.OptMatumoto)
        Me.Picture1.Controls.Add(Me.OptMaebashi)
        Me.Picture1.Controls.Add(Me.OptUtunomiya)
        Me.Picture1.Controls.Add(Me.OptToyama)
        Me.Picture1.Controls.Add(Me.OptNiigata)
        Me.Picture1.Controls.Add(Me.OptFukushima)
        Me.Picture1.Controls.Add(Me.OptYamagata)
        Me.Picture1.Controls.Add(Me.OptSendai)
        Me.Picture1.Controls.Add(Me.OptMorioka)
        Me.Picture1.Controls.Add(Me.OptAkita)
        Me.Picture1.Controls.Add(Me.OptHachinohe)
        Me.Picture1.Controls.Add(Me.OptAomori)
        Me.Picture1.Controls.Add(Me.OptMuroran)
        Me.Picture1.Controls.Add(Me.optNemuro)
        Me.Picture1.Controls.Add(Me.OptSapporo)
        Me.Picture1.Controls.Add(Me.OptAsahikawa)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Picture1.ForeColor = System.Drawing.Color.Black
        Me.Picture1.Location = New System.Drawing.Point(32, 40)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(821, 800)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = True
        '
        'OptMinamiTori
        '
        Me.OptMinamiTori.BackColor = System.Drawing.Color.White
        Me.OptMinamiTori.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMinamiTori.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMinamiTori.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMinamiTori.Location = New System.Drawing.Point(481, 745)
        Me.OptMinamiTori.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMinamiTori.Name = "OptMinamiTori"
        Me.OptMinamiTori.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMinamiTori.Size = New System.Drawing.Size(76, 21)
        Me.OptMinamiTori.TabIndex = 70
        Me.OptMinamiTori.TabStop = True
        Me.OptMinamiTori.Text = "南鳥島"
        Me.OptMinamiTori.UseVisualStyleBackColor = False
        '
        'OptTiti
        '
        Me.OptTiti.BackColor = System.Drawing.Color.White
        Me.OptTiti.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTiti.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTiti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTiti.Location = New System.Drawing.Point(481, 718)
        Me.OptTiti.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTiti.Name = "OptTiti"
        Me.OptTiti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTiti.Size = New System.Drawing.Size(76, 20)
        Me.OptTiti.TabIndex = 69
        Me.OptTiti.TabStop = True
        Me.OptTiti.Text = "父島"
        Me.OptTiti.UseVisualStyleBackColor = False
        '
        'OptMinamiDaito
        '
        Me.OptMinamiDaito.BackColor = System.Drawing.Color.White
        Me.OptMinamiDaito.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMinamiDaito.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMinamiDaito.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMinamiDaito.Location = New System.Drawing.Point(480, 688)
        Me.OptMinamiDaito.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMinamiDaito.Name = "OptMinamiDaito"
        Me.OptMinamiDaito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMinamiDaito.Size = New System.Drawing.Size(108, 25)
        Me.OptMinamiDaito.TabIndex = 68
        Me.OptMinamiDaito.TabStop = True
        Me.OptMinamiDaito.Text = "南大東島"
        Me.OptMinamiDaito.UseVisualStyleBackColor = False
        '
        'OptMiyakojima
        '
        Me.OptMiyakojima.BackColor = System.Drawing.Color.White
        Me.OptMiyakojima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMiyakojima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMiyakojima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMiyakojima.Location = New System.Drawing.Point(385, 770)
        Me.OptMiyakojima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMiyakojima.Name = "OptMiyakojima"
        Me.OptMiyakojima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMiyakojima.Size = New System.Drawing.Size(83, 35)
        Me.OptMiyakojima.TabIndex = 67
        Me.OptMiyakojima.TabStop = True
        Me.OptMiyakojima.Text = "宮古島"
        Me.OptMiyakojima.UseVisualStyleBackColor = False
        '
        'OptIshigaki
        '
        Me.OptIshigaki.BackColor = System.Drawing.Color.White
        Me.OptIshigaki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptIshigaki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptIshigaki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptIshigaki.Location = New System.Drawing.Point(385, 748)
        Me.OptIshigaki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptIshigaki.Name = "OptIshigaki"
        Me.OptIshigaki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptIshigaki.Size = New System.Drawing.Size(80, 21)
        Me.OptIshigaki.TabIndex = 66
        Me.OptIshigaki.TabStop = True
        Me.OptIshigaki.Text = "石垣島"
        Me.OptIshigaki.UseVisualStyleBackColor = False
        '
        'OptNaze
        '
        Me.OptNaze.BackColor = System.Drawing.Color.White
        Me.OptNaze.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNaze.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNaze.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNaze.Location = New System.Drawing.Point(385, 716)
        Me.OptNaze.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNaze.Name = "OptNaze"
        Me.OptNaze.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNaze.Size = New System.Drawing.Size(65, 24)
        Me.OptNaze.TabIndex = 65
        Me.OptNaze.TabStop = True
        Me.OptNaze.Text = "名瀬"
        Me.OptNaze.UseVisualStyleBackColor = False
        '
        'OptMiyako
        '
        Me.OptMiyako.BackColor = System.Drawing.Color.White
        Me.OptMiyako.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMiyako.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMiyako.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMiyako.Location = New System.Drawing.Point(523, 308)
        Me.OptMiyako.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMiyako.Name = "OptMiyako"
        Me.OptMiyako.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMiyako.Size = New System.Drawing.Size(65, 22)
        Me.OptMiyako.TabIndex = 64
        Me.OptMiyako.TabStop = True
        Me.OptMiyako.Text = "宮古"
        Me.OptMiyako.UseVisualStyleBackColor = False
        '
        'OptOnahama
        '
        Me.OptOnahama.BackColor = System.Drawing.Color.White
        Me.OptOnahama.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptOnahama.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptOnahama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOnahama.Location = New System.Drawing.Point(481, 418)
        Me.OptOnahama.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptOnahama.Name = "OptOnahama"
        Me.OptOnahama.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptOnahama.Size = New System.Drawing.Size(83, 30)
        Me.OptOnahama.TabIndex = 63
        Me.OptOnahama.TabStop = True
        Me.OptOnahama.Text = "小名浜"
        Me.OptOnahama.UseVisualStyleBackColor = False
        '
        'OptTate
        '
        Me.OptTate.BackColor = System.Drawing.Color.White
        Me.OptTate.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTate.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTate.Location = New System.Drawing.Point(459, 470)
        Me.OptTate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTate.Name = "OptTate"
        Me.OptTate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTate.Size = New System.Drawing.Size(71, 19)
        Me.OptTate.TabIndex = 62
        Me.OptTate.TabStop = True
        Me.OptTate.Text = "館野"
        Me.OptTate.UseVisualStyleBackColor = False
        '
        'OptTyoshi
        '
        Me.OptTyoshi.BackColor = System.Drawing.Color.White
        Me.OptTyoshi.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTyoshi.Font = New System.Drawing.Font("ＭＳ 明朝", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTyoshi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTyoshi.Location = New System.Drawing.Point(496, 488)
        Me.OptTyoshi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTyoshi.Name = "OptTyoshi"
        Me.OptTyoshi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTyoshi.Size = New System.Drawing.Size(68, 22)
        Me.OptTyoshi.TabIndex = 61
        Me.OptTyoshi.TabStop = True
        Me.OptTyoshi.Text = "銚子"
        Me.OptTyoshi.UseVisualStyleBackColor = False
        '
        'OptHatijyo
        '
        Me.OptHatijyo.BackColor = System.Drawing.Color.White
        Me.OptHatijyo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHatijyo.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHatijyo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHatijyo.Location = New System.Drawing.Point(427, 598)
        Me.OptHatijyo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHatijyo.Name = "OptHatijyo"
        Me.OptHatijyo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHatijyo.Size = New System.Drawing.Size(87, 25)
        Me.OptHatijyo.TabIndex = 60
        Me.OptHatijyo.TabStop = True
        Me.OptHatijyo.Text = "八丈島"
        Me.OptHatijyo.UseVisualStyleBackColor = False
        '
        'OptOshima
        '
        Me.OptOshima.BackColor = System.Drawing.Color.White
        Me.OptOshima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptOshima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptOshima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOshima.Location = New System.Drawing.Point(427, 548)
        Me.OptOshima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptOshima.Name = "OptOshima"
        Me.OptOshima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptOshima.Size = New System.Drawing.Size(65, 26)
        Me.OptOshima.TabIndex = 59
        Me.OptOshima.TabStop = True
        Me.OptOshima.Text = "大島"
        Me.OptOshima.UseVisualStyleBackColor = False
        '
        'OptKofu
        '
        Me.OptKofu.BackColor = System.Drawing.Color.ForestGreen
        Me.OptKofu.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKofu.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptKofu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptKofu.Location = New System.Drawing.Point(363, 471)
        Me.OptKofu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptKofu.Name = "OptKofu"
        Me.OptKofu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKofu.Size = New System.Drawing.Size(65, 20)
        Me.OptKofu.TabIndex = 58
        Me.OptKofu.TabStop = True
        Me.OptKofu.Text = "甲府"
        Me.OptKofu.UseVisualStyleBackColor = False
        '
        'OptOmaezaki
        '
        Me.OptOmaezaki.BackColor = System.Drawing.Color.White
        Me.OptOmaezaki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptOmaezaki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptOmaezaki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOmaezaki.Location = New System.Drawing.Point(379, 520)
        Me.OptOmaezaki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptOmaezaki.Name = "OptOmaezaki"
        Me.OptOmaezaki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptOmaezaki.Size = New System.Drawing.Size(87, 20)
        Me.OptOmaezaki.TabIndex = 57
        Me.OptOmaezaki.TabStop = True
        Me.OptOmaezaki.Text = "御前崎"
        Me.OptOmaezaki.UseVisualStyleBackColor = False
        '
        'OptHikone
        '
        Me.OptHikone.BackColor = System.Drawing.Color.ForestGreen
        Me.OptHikone.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHikone.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHikone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHikone.Location = New System.Drawing.Point(277, 508)
        Me.OptHikone.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHikone.Name = "OptHikone"
        Me.OptHikone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHikone.Size = New System.Drawing.Size(65, 20)
        Me.OptHikone.TabIndex = 56
        Me.OptHikone.TabStop = True
        Me.OptHikone.Text = "彦根"
        Me.OptHikone.UseVisualStyleBackColor = False
        '
        'OptShionomisaki
        '
        Me.OptShionomisaki.BackColor = System.Drawing.Color.White
        Me.OptShionomisaki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptShionomisaki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptShionomisaki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptShionomisaki.Location = New System.Drawing.Point(277, 578)
        Me.OptShionomisaki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptShionomisaki.Name = "OptShionomisaki"
        Me.OptShionomisaki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptShionomisaki.Size = New System.Drawing.Size(65, 31)
        Me.OptShionomisaki.TabIndex = 55
        Me.OptShionomisaki.TabStop = True
        Me.OptShionomisaki.Text = "潮岬"
        Me.OptShionomisaki.UseVisualStyleBackColor = False
        '
        'OptAshizuri
        '
        Me.OptAshizuri.BackColor = System.Drawing.Color.White
        Me.OptAshizuri.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptAshizuri.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptAshizuri.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptAshizuri.Location = New System.Drawing.Point(160, 609)
        Me.OptAshizuri.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptAshizuri.Name = "OptAshizuri"
        Me.OptAshizuri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptAshizuri.Size = New System.Drawing.Size(65, 25)
        Me.OptAshizuri.TabIndex = 54
        Me.OptAshizuri.TabStop = True
        Me.OptAshizuri.Text = "足摺"
        Me.OptAshizuri.UseVisualStyleBackColor = False
        '
        'OptMatuyama
        '
        Me.OptMatuyama.BackColor = System.Drawing.Color.ForestGreen
        Me.OptMatuyama.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMatuyama.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMatuyama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMatuyama.Location = New System.Drawing.Point(129, 578)
        Me.OptMatuyama.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMatuyama.Name = "OptMatuyama"
        Me.OptMatuyama.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMatuyama.Size = New System.Drawing.Size(65, 22)
        Me.OptMatuyama.TabIndex = 53
        Me.OptMatuyama.TabStop = True
        Me.OptMatuyama.Text = "松山"
        Me.OptMatuyama.UseVisualStyleBackColor = False
        '
        'OptMiyazaki
        '
        Me.OptMiyazaki.BackColor = System.Drawing.Color.White
        Me.OptMiyazaki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMiyazaki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMiyazaki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMiyazaki.Location = New System.Drawing.Point(120, 635)
        Me.OptMiyazaki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMiyazaki.Name = "OptMiyazaki"
        Me.OptMiyazaki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMiyazaki.Size = New System.Drawing.Size(65, 22)
        Me.OptMiyazaki.TabIndex = 52
        Me.OptMiyazaki.TabStop = True
        Me.OptMiyazaki.Text = "宮崎"
        Me.OptMiyazaki.UseVisualStyleBackColor = False
        '
        'OptNagasaki
        '
        Me.OptNagasaki.BackColor = System.Drawing.Color.ForestGreen
        Me.OptNagasaki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNagasaki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNagasaki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNagasaki.Location = New System.Drawing.Point(4, 619)
        Me.OptNagasaki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNagasaki.Name = "OptNagasaki"
        Me.OptNagasaki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNagasaki.Size = New System.Drawing.Size(65, 21)
        Me.OptNagasaki.TabIndex = 51
        Me.OptNagasaki.TabStop = True
        Me.OptNagasaki.Text = "長崎"
        Me.OptNagasaki.UseVisualStyleBackColor = False
        '
        'OptSaga
        '
        Me.OptSaga.BackColor = System.Drawing.Color.ForestGreen
        Me.OptSaga.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSaga.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptSaga.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptSaga.Location = New System.Drawing.Point(13, 588)
        Me.OptSaga.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptSaga.Name = "OptSaga"
        Me.OptSaga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSaga.Size = New System.Drawing.Size(65, 26)
        Me.OptSaga.TabIndex = 50
        Me.OptSaga.TabStop = True
        Me.OptSaga.Text = "佐賀"
        Me.OptSaga.UseVisualStyleBackColor = False
        '
        'OptIzuhara
        '
        Me.OptIzuhara.BackColor = System.Drawing.Color.White
        Me.OptIzuhara.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptIzuhara.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptIzuhara.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptIzuhara.Location = New System.Drawing.Point(1, 508)
        Me.OptIzuhara.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptIzuhara.Name = "OptIzuhara"
        Me.OptIzuhara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptIzuhara.Size = New System.Drawing.Size(65, 21)
        Me.OptIzuhara.TabIndex = 49
        Me.OptIzuhara.TabStop = True
        Me.OptIzuhara.Text = "厳原"
        Me.OptIzuhara.UseVisualStyleBackColor = False
        '
        'OptOita
        '
        Me.OptOita.BackColor = System.Drawing.Color.White
        Me.OptOita.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptOita.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptOita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOita.Location = New System.Drawing.Point(87, 609)
        Me.OptOita.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptOita.Name = "OptOita"
        Me.OptOita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptOita.Size = New System.Drawing.Size(65, 21)
        Me.OptOita.TabIndex = 48
        Me.OptOita.TabStop = True
        Me.OptOita.Text = "大分"
        Me.OptOita.UseVisualStyleBackColor = False
        '
        'OptShimonoseki
        '
        Me.OptShimonoseki.BackColor = System.Drawing.Color.ForestGreen
        Me.OptShimonoseki.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptShimonoseki.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptShimonoseki.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptShimonoseki.Location = New System.Drawing.Point(87, 542)
        Me.OptShimonoseki.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptShimonoseki.Name = "OptShimonoseki"
        Me.OptShimonoseki.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptShimonoseki.Size = New System.Drawing.Size(65, 28)
        Me.OptShimonoseki.TabIndex = 47
        Me.OptShimonoseki.TabStop = True
        Me.OptShimonoseki.Text = "下関"
        Me.OptShimonoseki.UseVisualStyleBackColor = False
        '
        'OptHamada
        '
        Me.OptHamada.BackColor = System.Drawing.Color.White
        Me.OptHamada.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHamada.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHamada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHamada.Location = New System.Drawing.Point(120, 488)
        Me.OptHamada.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHamada.Name = "OptHamada"
        Me.OptHamada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHamada.Size = New System.Drawing.Size(65, 32)
        Me.OptHamada.TabIndex = 46
        Me.OptHamada.TabStop = True
        Me.OptHamada.Text = "浜田"
        Me.OptHamada.UseVisualStyleBackColor = False
        '
        'OptNara
        '
        Me.OptNara.BackColor = System.Drawing.Color.ForestGreen
        Me.OptNara.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNara.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNara.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNara.Location = New System.Drawing.Point(269, 551)
        Me.OptNara.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNara.Name = "OptNara"
        Me.OptNara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNara.Size = New System.Drawing.Size(65, 20)
        Me.OptNara.TabIndex = 45
        Me.OptNara.TabStop = True
        Me.OptNara.Text = "奈良"
        Me.OptNara.UseVisualStyleBackColor = False
        '
        'OptMaizuru
        '
        Me.OptMaizuru.BackColor = System.Drawing.Color.ForestGreen
        Me.OptMaizuru.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMaizuru.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMaizuru.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMaizuru.Location = New System.Drawing.Point(267, 488)
        Me.OptMaizuru.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMaizuru.Name = "OptMaizuru"
        Me.OptMaizuru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMaizuru.Size = New System.Drawing.Size(65, 22)
        Me.OptMaizuru.TabIndex = 44
        Me.OptMaizuru.TabStop = True
        Me.OptMaizuru.Text = "舞鶴"
        Me.OptMaizuru.UseVisualStyleBackColor = False
        '
        'OptFukui
        '
        Me.OptFukui.BackColor = System.Drawing.Color.ForestGreen
        Me.OptFukui.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptFukui.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptFukui.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptFukui.Location = New System.Drawing.Point(289, 468)
        Me.OptFukui.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptFukui.Name = "OptFukui"
        Me.OptFukui.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptFukui.Size = New System.Drawing.Size(65, 21)
        Me.OptFukui.TabIndex = 43
        Me.OptFukui.TabStop = True
        Me.OptFukui.Text = "福井"
        Me.OptFukui.UseVisualStyleBackColor = False
        '
        'OptTakada
        '
        Me.OptTakada.BackColor = System.Drawing.Color.ForestGreen
        Me.OptTakada.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTakada.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTakada.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTakada.Location = New System.Drawing.Point(385, 395)
        Me.OptTakada.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTakada.Name = "OptTakada"
        Me.OptTakada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTakada.Size = New System.Drawing.Size(65, 24)
        Me.OptTakada.TabIndex = 42
        Me.OptTakada.TabStop = True
        Me.OptTakada.Text = "高田"
        Me.OptTakada.UseVisualStyleBackColor = False
        '
        'OptWajima
        '
        Me.OptWajima.BackColor = System.Drawing.Color.White
        Me.OptWajima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWajima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptWajima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptWajima.Location = New System.Drawing.Point(328, 399)
        Me.OptWajima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptWajima.Name = "OptWajima"
        Me.OptWajima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWajima.Size = New System.Drawing.Size(65, 20)
        Me.OptWajima.TabIndex = 41
        Me.OptWajima.TabStop = True
        Me.OptWajima.Text = "輪島"
        Me.OptWajima.UseVisualStyleBackColor = False
        '
        'OptSakata
        '
        Me.OptSakata.BackColor = System.Drawing.Color.ForestGreen
        Me.OptSakata.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSakata.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptSakata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptSakata.Location = New System.Drawing.Point(417, 322)
        Me.OptSakata.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptSakata.Name = "OptSakata"
        Me.OptSakata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSakata.Size = New System.Drawing.Size(65, 20)
        Me.OptSakata.TabIndex = 40
        Me.OptSakata.TabStop = True
        Me.OptSakata.Text = "酒田"
        Me.OptSakata.UseVisualStyleBackColor = False
        '
        'OptRumoi
        '
        Me.OptRumoi.BackColor = System.Drawing.Color.White
        Me.OptRumoi.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptRumoi.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptRumoi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptRumoi.Location = New System.Drawing.Point(459, 88)
        Me.OptRumoi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptRumoi.Name = "OptRumoi"
        Me.OptRumoi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptRumoi.Size = New System.Drawing.Size(65, 22)
        Me.OptRumoi.TabIndex = 39
        Me.OptRumoi.TabStop = True
        Me.OptRumoi.Text = "留萌"
        Me.OptRumoi.UseVisualStyleBackColor = False
        '
        'OptSuttu
        '
        Me.OptSuttu.BackColor = System.Drawing.Color.ForestGreen
        Me.OptSuttu.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSuttu.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptSuttu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptSuttu.Location = New System.Drawing.Point(427, 138)
        Me.OptSuttu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptSuttu.Name = "OptSuttu"
        Me.OptSuttu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSuttu.Size = New System.Drawing.Size(65, 24)
        Me.OptSuttu.TabIndex = 38
        Me.OptSuttu.TabStop = True
        Me.OptSuttu.Text = "寿都"
        Me.OptSuttu.UseVisualStyleBackColor = False
        '
        'OptHakodate
        '
        Me.OptHakodate.BackColor = System.Drawing.Color.White
        Me.OptHakodate.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHakodate.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHakodate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHakodate.Location = New System.Drawing.Point(469, 178)
        Me.OptHakodate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHakodate.Name = "OptHakodate"
        Me.OptHakodate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHakodate.Size = New System.Drawing.Size(65, 22)
        Me.OptHakodate.TabIndex = 37
        Me.OptHakodate.TabStop = True
        Me.OptHakodate.Text = "函館"
        Me.OptHakodate.UseVisualStyleBackColor = False
        '
        'OptUrakawa
        '
        Me.OptUrakawa.BackColor = System.Drawing.Color.White
        Me.OptUrakawa.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptUrakawa.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptUrakawa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptUrakawa.Location = New System.Drawing.Point(565, 162)
        Me.OptUrakawa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptUrakawa.Name = "OptUrakawa"
        Me.OptUrakawa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptUrakawa.Size = New System.Drawing.Size(65, 38)
        Me.OptUrakawa.TabIndex = 36
        Me.OptUrakawa.TabStop = True
        Me.OptUrakawa.Text = "浦河"
        Me.OptUrakawa.UseVisualStyleBackColor = False
        '
        'OptObihiro
        '
        Me.OptObihiro.BackColor = System.Drawing.Color.ForestGreen
        Me.OptObihiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptObihiro.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptObihiro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptObihiro.Location = New System.Drawing.Point(555, 115)
        Me.OptObihiro.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptObihiro.Name = "OptObihiro"
        Me.OptObihiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptObihiro.Size = New System.Drawing.Size(65, 21)
        Me.OptObihiro.TabIndex = 35
        Me.OptObihiro.TabStop = True
        Me.OptObihiro.Text = "帯広"
        Me.OptObihiro.UseVisualStyleBackColor = False
        '
        'OptAbashiri
        '
        Me.OptAbashiri.BackColor = System.Drawing.Color.White
        Me.OptAbashiri.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptAbashiri.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptAbashiri.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptAbashiri.Location = New System.Drawing.Point(587, 68)
        Me.OptAbashiri.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptAbashiri.Name = "OptAbashiri"
        Me.OptAbashiri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptAbashiri.Size = New System.Drawing.Size(72, 21)
        Me.OptAbashiri.TabIndex = 34
        Me.OptAbashiri.TabStop = True
        Me.OptAbashiri.Text = "網走"
        Me.OptAbashiri.UseVisualStyleBackColor = False
        '
        'OptKitami
        '
        Me.OptKitami.BackColor = System.Drawing.Color.White
        Me.OptKitami.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKitami.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptKitami.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptKitami.Location = New System.Drawing.Point(545, 28)
        Me.OptKitami.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptKitami.Name = "OptKitami"
        Me.OptKitami.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKitami.Size = New System.Drawing.Size(108, 32)
        Me.OptKitami.TabIndex = 33
        Me.OptKitami.TabStop = True
        Me.OptKitami.Text = "北見枝幸"
        Me.OptKitami.UseVisualStyleBackColor = False
        '
        'OptWakkanai
        '
        Me.OptWakkanai.BackColor = System.Drawing.Color.White
        Me.OptWakkanai.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptWakkanai.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptWakkanai.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptWakkanai.Location = New System.Drawing.Point(501, -2)
        Me.OptWakkanai.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptWakkanai.Name = "OptWakkanai"
        Me.OptWakkanai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptWakkanai.Size = New System.Drawing.Size(76, 22)
        Me.OptWakkanai.TabIndex = 32
        Me.OptWakkanai.TabStop = True
        Me.OptWakkanai.Text = "稚内"
        Me.OptWakkanai.UseVisualStyleBackColor = False
        '
        'OptNaha
        '
        Me.OptNaha.BackColor = System.Drawing.Color.White
        Me.OptNaha.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNaha.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNaha.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNaha.Location = New System.Drawing.Point(385, 688)
        Me.OptNaha.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNaha.Name = "OptNaha"
        Me.OptNaha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNaha.Size = New System.Drawing.Size(65, 22)
        Me.OptNaha.TabIndex = 28
        Me.OptNaha.TabStop = True
        Me.OptNaha.Text = "那覇"
        Me.OptNaha.UseVisualStyleBackColor = False
        '
        'OptKochi
        '
        Me.OptKochi.BackColor = System.Drawing.Color.White
        Me.OptKochi.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKochi.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptKochi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptKochi.Location = New System.Drawing.Point(193, 588)
        Me.OptKochi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptKochi.Name = "OptKochi"
        Me.OptKochi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKochi.Size = New System.Drawing.Size(65, 21)
        Me.OptKochi.TabIndex = 27
        Me.OptKochi.TabStop = True
        Me.OptKochi.Text = "高知"
        Me.OptKochi.UseVisualStyleBackColor = False
        '
        'OptTakamatu
        '
        Me.OptTakamatu.BackColor = System.Drawing.Color.ForestGreen
        Me.OptTakamatu.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTakamatu.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTakamatu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTakamatu.Location = New System.Drawing.Point(193, 550)
        Me.OptTakamatu.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTakamatu.Name = "OptTakamatu"
        Me.OptTakamatu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTakamatu.Size = New System.Drawing.Size(65, 24)
        Me.OptTakamatu.TabIndex = 26
        Me.OptTakamatu.TabStop = True
        Me.OptTakamatu.Text = "高松"
        Me.OptTakamatu.UseVisualStyleBackColor = False
        '
        'OptKagoshima
        '
        Me.OptKagoshima.BackColor = System.Drawing.Color.White
        Me.OptKagoshima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKagoshima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptKagoshima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptKagoshima.Location = New System.Drawing.Point(87, 664)
        Me.OptKagoshima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptKagoshima.Name = "OptKagoshima"
        Me.OptKagoshima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKagoshima.Size = New System.Drawing.Size(84, 22)
        Me.OptKagoshima.TabIndex = 25
        Me.OptKagoshima.TabStop = True
        Me.OptKagoshima.Text = "鹿児島"
        Me.OptKagoshima.UseVisualStyleBackColor = False
        '
        'OptKumamoto
        '
        Me.OptKumamoto.BackColor = System.Drawing.Color.ForestGreen
        Me.OptKumamoto.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptKumamoto.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptKumamoto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptKumamoto.Location = New System.Drawing.Point(56, 638)
        Me.OptKumamoto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptKumamoto.Name = "OptKumamoto"
        Me.OptKumamoto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptKumamoto.Size = New System.Drawing.Size(65, 30)
        Me.OptKumamoto.TabIndex = 24
        Me.OptKumamoto.TabStop = True
        Me.OptKumamoto.Text = "熊本"
        Me.OptKumamoto.UseVisualStyleBackColor = False
        '
        'OptFukuoka
        '
        Me.OptFukuoka.BackColor = System.Drawing.Color.ForestGreen
        Me.OptFukuoka.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptFukuoka.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptFukuoka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptFukuoka.Location = New System.Drawing.Point(56, 566)
        Me.OptFukuoka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptFukuoka.Name = "OptFukuoka"
        Me.OptFukuoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptFukuoka.Size = New System.Drawing.Size(65, 24)
        Me.OptFukuoka.TabIndex = 23
        Me.OptFukuoka.TabStop = True
        Me.OptFukuoka.Text = "福岡"
        Me.OptFukuoka.UseVisualStyleBackColor = False
        '
        'OptOsaka
        '
        Me.OptOsaka.BackColor = System.Drawing.Color.ForestGreen
        Me.OptOsaka.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptOsaka.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptOsaka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptOsaka.Location = New System.Drawing.Point(267, 525)
        Me.OptOsaka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptOsaka.Name = "OptOsaka"
        Me.OptOsaka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptOsaka.Size = New System.Drawing.Size(65, 24)
        Me.OptOsaka.TabIndex = 22
        Me.OptOsaka.TabStop = True
        Me.OptOsaka.Text = "大阪"
        Me.OptOsaka.UseVisualStyleBackColor = False
        '
        'OptHiroshima
        '
        Me.OptHiroshima.BackColor = System.Drawing.Color.ForestGreen
        Me.OptHiroshima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHiroshima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHiroshima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHiroshima.Location = New System.Drawing.Point(160, 525)
        Me.OptHiroshima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHiroshima.Name = "OptHiroshima"
        Me.OptHiroshima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHiroshima.Size = New System.Drawing.Size(65, 22)
        Me.OptHiroshima.TabIndex = 21
        Me.OptHiroshima.TabStop = True
        Me.OptHiroshima.Text = "広島"
        Me.OptHiroshima.UseVisualStyleBackColor = False
        '
        'OptYonago
        '
        Me.OptYonago.BackColor = System.Drawing.Color.White
        Me.OptYonago.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptYonago.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptYonago.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptYonago.Location = New System.Drawing.Point(193, 470)
        Me.OptYonago.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptYonago.Name = "OptYonago"
        Me.OptYonago.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptYonago.Size = New System.Drawing.Size(65, 22)
        Me.OptYonago.TabIndex = 20
        Me.OptYonago.TabStop = True
        Me.OptYonago.Text = "米子"
        Me.OptYonago.UseVisualStyleBackColor = False
        '
        'OptTokyo
        '
        Me.OptTokyo.BackColor = System.Drawing.Color.White
        Me.OptTokyo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTokyo.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptTokyo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptTokyo.Location = New System.Drawing.Point(417, 488)
        Me.OptTokyo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptTokyo.Name = "OptTokyo"
        Me.OptTokyo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTokyo.Size = New System.Drawing.Size(76, 20)
        Me.OptTokyo.TabIndex = 19
        Me.OptTokyo.TabStop = True
        Me.OptTokyo.Text = "東京"
        Me.OptTokyo.UseVisualStyleBackColor = False
        '
        'OptShizuoka
        '
        Me.OptShizuoka.BackColor = System.Drawing.Color.ForestGreen
        Me.OptShizuoka.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptShizuoka.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptShizuoka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptShizuoka.Location = New System.Drawing.Point(363, 499)
        Me.OptShizuoka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptShizuoka.Name = "OptShizuoka"
        Me.OptShizuoka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptShizuoka.Size = New System.Drawing.Size(65, 20)
        Me.OptShizuoka.TabIndex = 18
        Me.OptShizuoka.TabStop = True
        Me.OptShizuoka.Text = "静岡"
        Me.OptShizuoka.UseVisualStyleBackColor = False
        '
        'OptNagoya
        '
        Me.OptNagoya.BackColor = System.Drawing.Color.White
        Me.OptNagoya.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNagoya.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNagoya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNagoya.Location = New System.Drawing.Point(340, 535)
        Me.OptNagoya.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNagoya.Name = "OptNagoya"
        Me.OptNagoya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNagoya.Size = New System.Drawing.Size(84, 28)
        Me.OptNagoya.TabIndex = 17
        Me.OptNagoya.TabStop = True
        Me.OptNagoya.Text = "名古屋"
        Me.OptNagoya.UseVisualStyleBackColor = False
        '
        'OptMatumoto
        '
        Me.OptMatumoto.BackColor = System.Drawing.Color.ForestGreen
        Me.OptMatumoto.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMatumoto.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMatumoto.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMatumoto.Location = New System.Drawing.Point(401, 426)
        Me.OptMatumoto.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMatumoto.Name = "OptMatumoto"
        Me.OptMatumoto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMatumoto.Size = New System.Drawing.Size(65, 21)
        Me.OptMatumoto.TabIndex = 16
        Me.OptMatumoto.TabStop = True
        Me.OptMatumoto.Text = "松本"
        Me.OptMatumoto.UseVisualStyleBackColor = False
        '
        'OptMaebashi
        '
        Me.OptMaebashi.BackColor = System.Drawing.Color.ForestGreen
        Me.OptMaebashi.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMaebashi.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMaebashi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMaebashi.Location = New System.Drawing.Point(400, 451)
        Me.OptMaebashi.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMaebashi.Name = "OptMaebashi"
        Me.OptMaebashi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMaebashi.Size = New System.Drawing.Size(65, 19)
        Me.OptMaebashi.TabIndex = 15
        Me.OptMaebashi.TabStop = True
        Me.OptMaebashi.Text = "前橋"
        Me.OptMaebashi.UseVisualStyleBackColor = False
        '
        'OptUtunomiya
        '
        Me.OptUtunomiya.BackColor = System.Drawing.Color.White
        Me.OptUtunomiya.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptUtunomiya.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptUtunomiya.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptUtunomiya.Location = New System.Drawing.Point(449, 448)
        Me.OptUtunomiya.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptUtunomiya.Name = "OptUtunomiya"
        Me.OptUtunomiya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptUtunomiya.Size = New System.Drawing.Size(80, 22)
        Me.OptUtunomiya.TabIndex = 14
        Me.OptUtunomiya.TabStop = True
        Me.OptUtunomiya.Text = "宇都宮"
        Me.OptUtunomiya.UseVisualStyleBackColor = False
        '
        'OptToyama
        '
        Me.OptToyama.BackColor = System.Drawing.Color.ForestGreen
        Me.OptToyama.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptToyama.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptToyama.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptToyama.Location = New System.Drawing.Point(328, 426)
        Me.OptToyama.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptToyama.Name = "OptToyama"
        Me.OptToyama.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptToyama.Size = New System.Drawing.Size(65, 21)
        Me.OptToyama.TabIndex = 13
        Me.OptToyama.TabStop = True
        Me.OptToyama.Text = "富山"
        Me.OptToyama.UseVisualStyleBackColor = False
        '
        'OptNiigata
        '
        Me.OptNiigata.BackColor = System.Drawing.Color.ForestGreen
        Me.OptNiigata.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptNiigata.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptNiigata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptNiigata.Location = New System.Drawing.Point(400, 366)
        Me.OptNiigata.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptNiigata.Name = "OptNiigata"
        Me.OptNiigata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptNiigata.Size = New System.Drawing.Size(65, 30)
        Me.OptNiigata.TabIndex = 12
        Me.OptNiigata.TabStop = True
        Me.OptNiigata.Text = "新潟"
        Me.OptNiigata.UseVisualStyleBackColor = False
        '
        'OptFukushima
        '
        Me.OptFukushima.BackColor = System.Drawing.Color.White
        Me.OptFukushima.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptFukushima.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptFukushima.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptFukushima.Location = New System.Drawing.Point(459, 388)
        Me.OptFukushima.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptFukushima.Name = "OptFukushima"
        Me.OptFukushima.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptFukushima.Size = New System.Drawing.Size(65, 22)
        Me.OptFukushima.TabIndex = 11
        Me.OptFukushima.TabStop = True
        Me.OptFukushima.Text = "福島"
        Me.OptFukushima.UseVisualStyleBackColor = False
        '
        'OptYamagata
        '
        Me.OptYamagata.BackColor = System.Drawing.Color.ForestGreen
        Me.OptYamagata.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptYamagata.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptYamagata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptYamagata.Location = New System.Drawing.Point(437, 342)
        Me.OptYamagata.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptYamagata.Name = "OptYamagata"
        Me.OptYamagata.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptYamagata.Size = New System.Drawing.Size(65, 21)
        Me.OptYamagata.TabIndex = 10
        Me.OptYamagata.TabStop = True
        Me.OptYamagata.Text = "山形"
        Me.OptYamagata.UseVisualStyleBackColor = False
        '
        'OptSendai
        '
        Me.OptSendai.BackColor = System.Drawing.Color.White
        Me.OptSendai.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSendai.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptSendai.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptSendai.Location = New System.Drawing.Point(481, 362)
        Me.OptSendai.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptSendai.Name = "OptSendai"
        Me.OptSendai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSendai.Size = New System.Drawing.Size(65, 34)
        Me.OptSendai.TabIndex = 9
        Me.OptSendai.TabStop = True
        Me.OptSendai.Text = "仙台"
        Me.OptSendai.UseVisualStyleBackColor = False
        '
        'OptMorioka
        '
        Me.OptMorioka.BackColor = System.Drawing.Color.ForestGreen
        Me.OptMorioka.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMorioka.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMorioka.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMorioka.Location = New System.Drawing.Point(481, 275)
        Me.OptMorioka.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMorioka.Name = "OptMorioka"
        Me.OptMorioka.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMorioka.Size = New System.Drawing.Size(65, 25)
        Me.OptMorioka.TabIndex = 8
        Me.OptMorioka.TabStop = True
        Me.OptMorioka.Text = "盛岡"
        Me.OptMorioka.UseVisualStyleBackColor = False
        '
        'OptAkita
        '
        Me.OptAkita.BackColor = System.Drawing.Color.ForestGreen
        Me.OptAkita.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptAkita.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptAkita.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptAkita.Location = New System.Drawing.Point(449, 298)
        Me.OptAkita.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptAkita.Name = "OptAkita"
        Me.OptAkita.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptAkita.Size = New System.Drawing.Size(65, 22)
        Me.OptAkita.TabIndex = 7
        Me.OptAkita.TabStop = True
        Me.OptAkita.Text = "秋田"
        Me.OptAkita.UseVisualStyleBackColor = False
        '
        'OptHachinohe
        '
        Me.OptHachinohe.BackColor = System.Drawing.Color.White
        Me.OptHachinohe.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptHachinohe.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptHachinohe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptHachinohe.Location = New System.Drawing.Point(513, 246)
        Me.OptHachinohe.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptHachinohe.Name = "OptHachinohe"
        Me.OptHachinohe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptHachinohe.Size = New System.Drawing.Size(65, 21)
        Me.OptHachinohe.TabIndex = 6
        Me.OptHachinohe.TabStop = True
        Me.OptHachinohe.Text = "八戸"
        Me.OptHachinohe.UseVisualStyleBackColor = False
        '
        'OptAomori
        '
        Me.OptAomori.BackColor = System.Drawing.Color.White
        Me.OptAomori.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptAomori.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptAomori.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptAomori.Location = New System.Drawing.Point(469, 214)
        Me.OptAomori.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptAomori.Name = "OptAomori"
        Me.OptAomori.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptAomori.Size = New System.Drawing.Size(65, 25)
        Me.OptAomori.TabIndex = 5
        Me.OptAomori.TabStop = True
        Me.OptAomori.Text = "青森"
        Me.OptAomori.UseVisualStyleBackColor = False
        '
        'OptMuroran
        '
        Me.OptMuroran.BackColor = System.Drawing.Color.White
        Me.OptMuroran.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptMuroran.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptMuroran.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptMuroran.Location = New System.Drawing.Point(481, 152)
        Me.OptMuroran.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptMuroran.Name = "OptMuroran"
        Me.OptMuroran.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptMuroran.Size = New System.Drawing.Size(65, 30)
        Me.OptMuroran.TabIndex = 4
        Me.OptMuroran.TabStop = True
        Me.OptMuroran.Text = "室蘭"
        Me.OptMuroran.UseVisualStyleBackColor = False
        '
        'optNemuro
        '
        Me.optNemuro.BackColor = System.Drawing.Color.White
        Me.optNemuro.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNemuro.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNemuro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optNemuro.Location = New System.Drawing.Point(641, 108)
        Me.optNemuro.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.optNemuro.Name = "optNemuro"
        Me.optNemuro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNemuro.Size = New System.Drawing.Size(65, 24)
        Me.optNemuro.TabIndex = 3
        Me.optNemuro.TabStop = True
        Me.optNemuro.Text = "根室"
        Me.optNemuro.UseVisualStyleBackColor = False
        '
        'OptSapporo
        '
        Me.OptSapporo.BackColor = System.Drawing.Color.ForestGreen
        Me.OptSapporo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptSapporo.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptSapporo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptSapporo.Location = New System.Drawing.Point(481, 118)
        Me.OptSapporo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptSapporo.Name = "OptSapporo"
        Me.OptSapporo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptSapporo.Size = New System.Drawing.Size(65, 21)
        Me.OptSapporo.TabIndex = 2
        Me.OptSapporo.TabStop = True
        Me.OptSapporo.Text = "札幌"
        Me.OptSapporo.UseVisualStyleBackColor = False
        '
        'OptAsahikawa
        '
        Me.OptAsahikawa.BackColor = System.Drawing.Color.ForestGreen
        Me.OptAsahikawa.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptAsahikawa.Font = New System.Drawing.Font("メイリオ", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OptAsahikawa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OptAsahikawa.Location = New System.Drawing.Point(545, 88)
        Me.OptAsahikawa.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OptAsahikawa.Name = "OptAsahikawa"
        Me.OptAsahikawa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptAsahikawa.Size = New System.Drawing.Size(65, 22)
        Me.OptAsahikawa.TabIndex = 1
        Me.OptAsahikawa.TabStop = True
        Me.OptAsahikawa.Text = "旭川"
        Me.OptAsahikawa.UseVisualStyleBackColor = False
        '
        'frmTosoTiiki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Yellow
        Me.ClientSize = New System.Drawing.Size(871, 845)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTosoTiiki"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AREA SELECTION"
        Me.Picture1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
