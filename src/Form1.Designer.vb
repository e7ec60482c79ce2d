<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtTatemono As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents txtNamae As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents txtNen As System.Windows.Forms.TextBox
    Public WithEvents txtTuki As System.Windows.Forms.TextBox
    Public WithEvents txtNiti As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents txtTimei As System.Windows.Forms.TextBox
    Public WithEvents txtTimeiKanji As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents txtIdo As System.Windows.Forms.TextBox
    Public WithEvents txtKeido As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtNen2 As System.Windows.Forms.TextBox
    Public WithEvents txtTuki2 As System.Windows.Forms.TextBox
    Public WithEvents txtNiti2 As System.Windows.Forms.TextBox
    Public WithEvents txtNen3 As System.Windows.Forms.TextBox
    Public WithEvents txtTuki3 As System.Windows.Forms.TextBox
    Public WithEvents txtNiti3 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtNen4 As System.Windows.Forms.TextBox
    Public WithEvents txtTuki4 As System.Windows.Forms.TextBox
    Public WithEvents txtNiti4 As System.Windows.Forms.TextBox
    Public WithEvents txtNen5 As System.Windows.Forms.TextBox
    Public WithEvents txtTuki5 As System.Windows.Forms.TextBox
    Public WithEvents txtNiti5 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtNisu As System.Windows.Forms.TextBox
    Public WithEvents txtYobiNisu As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents cboSyurui As System.Windows.Forms.ComboBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents cboHyoji As System.Windows.Forms.ComboBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents cboSyuruiA As System.Windows.Forms.ComboBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents cboElseSyuruiA As System.Windows.Forms.ComboBox
    Public WithEvents cmdOK As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTatemono = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNamae = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNen = New System.Windows.Forms.TextBox()
        Me.txtTuki = New System.Windows.Forms.TextBox()
        Me.txtNiti = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTimei = New System.Windows.Forms.TextBox()
        Me.txtTimeiKanji = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtIdo = New System.Windows.Forms.TextBox()
        Me.txtKeido = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNen2 = New System.Windows.Forms.TextBox()
        Me.txtTuki2 = New System.Windows.Forms.TextBox()
        Me.txtNiti2 = New System.Windows.Forms.TextBox()
        Me.txtNen3 = New System.Windows.Forms.TextBox()
        Me.txtTuki3 = New System.Windows.Forms.TextBox()
        Me.txtNiti3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNen4 = New System.Windows.Forms.TextBox()
        Me.txtTuki4 = New System.Windows.Forms.TextBox()
        Me.txtNiti4 = New System.Windows.Forms.TextBox()
        Me.txtNen5 = New System.Windows.Forms.TextBox()
        Me.txtTuki5 = New System.Windows.Forms.TextBox()
        Me.txtNiti5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNisu = New System.Windows.Forms.TextBox()
        Me.txtYobiNisu = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboSyurui = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboHyoji = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboSyuruiA = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboElseSyuruiA = New System.Windows.Forms.ComboBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.Text = "建物名"
        '
        'txtTatemono
        '
        Me.txtTatemono.Location = New System.Drawing.Point(330, 20)
        Me.txtTatemono.Name = "txtTatemono"
        Me.txtTatemono.Size = New System.Drawing.Size(300, 24)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 20)
        Me.Label2.Text = "記入者名"
        '
        'txtNamae
        '
        Me.txtNamae.Location = New System.Drawing.Point(330, 54)
        Me.txtNamae.Name = "txtNamae"
        Me.txtNamae.Size = New System.Drawing.Size(300, 24)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 20)
        Me.Label3.Text = "記入年月日（年・月・日）"
        '
        'txtNen
        '
        Me.txtNen.Location = New System.Drawing.Point(330, 88)
        Me.txtNen.Name = "txtNen"
        Me.txtNen.Size = New System.Drawing.Size(60, 24)
        '
        'txtTuki
        '
        Me.txtTuki.Location = New System.Drawing.Point(398, 88)
        Me.txtTuki.Name = "txtTuki"
        Me.txtTuki.Size = New System.Drawing.Size(40, 24)
        '
        'txtNiti
        '
        Me.txtNiti.Location = New System.Drawing.Point(446, 88)
        Me.txtNiti.Name = "txtNiti"
        Me.txtNiti.Size = New System.Drawing.Size(40, 24)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 20)
        Me.Label4.Text = "地点"
        '
        'txtTimei
        '
        Me.txtTimei.Location = New System.Drawing.Point(330, 122)
        Me.txtTimei.Name = "txtTimei"
        Me.txtTimei.Size = New System.Drawing.Size(160, 24)
        '
        'txtTimeiKanji
        '
        Me.txtTimeiKanji.Location = New System.Drawing.Point(498, 122)
        Me.txtTimeiKanji.Name = "txtTimeiKanji"
        Me.txtTimeiKanji.Size = New System.Drawing.Size(120, 24)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 20)
        Me.Label5.Text = "緯度・経度"
        '
        'txtIdo
        '
        Me.txtIdo.Location = New System.Drawing.Point(330, 156)
        Me.txtIdo.Name = "txtIdo"
        Me.txtIdo.Size = New System.Drawing.Size(100, 24)
        '
        'txtKeido
        '
        Me.txtKeido.Location = New System.Drawing.Point(438, 156)
        Me.txtKeido.Name = "txtKeido"
        Me.txtKeido.Size = New System.Drawing.Size(100, 24)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 20)
        Me.Label6.Text = "夏の計算期間（年・月・日～年・月・日）"
        '
        'txtNen2
        '
        Me.txtNen2.Location = New System.Drawing.Point(330, 190)
        Me.txtNen2.Name = "txtNen2"
        Me.txtNen2.Size = New System.Drawing.Size(60, 24)
        '
        'txtTuki2
        '
        Me.txtTuki2.Location = New System.Drawing.Point(398, 190)
        Me.txtTuki2.Name = "txtTuki2"
        Me.txtTuki2.Size = New System.Drawing.Size(40, 24)
        '
        'txtNiti2
        '
        Me.txtNiti2.Location = New System.Drawing.Point(446, 190)
        Me.txtNiti2.Name = "txtNiti2"
        Me.txtNiti2.Size = New System.Drawing.Size(40, 24)
        '
        'txtNen3
        '
        Me.txtNen3.Location = New System.Drawing.Point(494, 190)
        Me.txtNen3.Name = "txtNen3"
        Me.txtNen3.Size = New System.Drawing.Size(60, 24)
        '
        'txtTuki3
        '
        Me.txtTuki3.Location = New System.Drawing.Point(562, 190)
        Me.txtTuki3.Name = "txtTuki3"
        Me.txtTuki3.Size = New System.Drawing.Size(40, 24)
        '
        'txtNiti3
        '
        Me.txtNiti3.Location = New System.Drawing.Point(610, 190)
        Me.txtNiti3.Name = "txtNiti3"
        Me.txtNiti3.Size = New System.Drawing.Size(40, 24)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(300, 20)
        Me.Label7.Text = "冬の計算期間（年・月・日～年・月・日）"
        '
        'txtNen4
        '
        Me.txtNen4.Location = New System.Drawing.Point(330, 224)
        Me.txtNen4.Name = "txtNen4"
        Me.txtNen4.Size = New System.Drawing.Size(60, 24)
        '
        'txtTuki4
        '
        Me.txtTuki4.Location = New System.Drawing.Point(398, 224)
        Me.txtTuki4.Name = "txtTuki4"
        Me.txtTuki4.Size = New System.Drawing.Size(40, 24)
        '
        'txtNiti4
        '
        Me.txtNiti4.Location = New System.Drawing.Point(446, 224)
        Me.txtNiti4.Name = "txtNiti4"
        Me.txtNiti4.Size = New System.Drawing.Size(40, 24)
        '
        'txtNen5
        '
        Me.txtNen5.Location = New System.Drawing.Point(494, 224)
        Me.txtNen5.Name = "txtNen5"
        Me.txtNen5.Size = New System.Drawing.Size(60, 24)
        '
        'txtTuki5
        '
        Me.txtTuki5.Location = New System.Drawing.Point(562, 224)
        Me.txtTuki5.Name = "txtTuki5"
        Me.txtTuki5.Size = New System.Drawing.Size(40, 24)
        '
        'txtNiti5
        '
        Me.txtNiti5.Location = New System.Drawing.Point(610, 224)
        Me.txtNiti5.Name = "txtNiti5"
        Me.txtNiti5.Size = New System.Drawing.Size(40, 24)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 261)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(300, 20)
        Me.Label8.Text = "計算日数・予備計算日数"
        '
        'txtNisu
        '
        Me.txtNisu.Location = New System.Drawing.Point(330, 258)
        Me.txtNisu.Name = "txtNisu"
        Me.txtNisu.Size = New System.Drawing.Size(60, 24)
        '
        'txtYobiNisu
        '
        Me.txtYobiNisu.Location = New System.Drawing.Point(398, 258)
        Me.txtYobiNisu.Name = "txtYobiNisu"
        Me.txtYobiNisu.Size = New System.Drawing.Size(60, 24)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(24, 295)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(300, 20)
        Me.Label9.Text = "気象データ種類"
        '
        'cboSyurui
        '
        Me.cboSyurui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSyurui.Items.AddRange(New Object() {"特殊", "標準年", "各年"})
        Me.cboSyurui.Location = New System.Drawing.Point(330, 292)
        Me.cboSyurui.Name = "cboSyurui"
        Me.cboSyurui.Size = New System.Drawing.Size(200, 24)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 329)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 20)
        Me.Label10.Text = "負荷の表示方法"
        '
        'cboHyoji
        '
        Me.cboHyoji.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHyoji.Items.AddRange(New Object() {"標準", "特殊１", "特殊２"})
        Me.cboHyoji.Location = New System.Drawing.Point(330, 326)
        Me.cboHyoji.Name = "cboHyoji"
        Me.cboHyoji.Size = New System.Drawing.Size(200, 24)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(24, 363)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(300, 20)
        Me.Label11.Text = "標準年気象データ（東京）"
        '
        'cboSyuruiA
        '
        Me.cboSyuruiA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSyuruiA.Items.AddRange(New Object() {"2010年", "2005年", "2000年", "1990年", "1980年", "1970年"})
        Me.cboSyuruiA.Location = New System.Drawing.Point(330, 360)
        Me.cboSyuruiA.Name = "cboSyuruiA"
        Me.cboSyuruiA.Size = New System.Drawing.Size(200, 24)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(24, 397)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 20)
        Me.Label12.Text = "標準年気象データ（東京以外）"
        '
        'cboElseSyuruiA
        '
        Me.cboElseSyuruiA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboElseSyuruiA.Items.AddRange(New Object() {"最新の標準年", "一つ前の標準年", "二つ前の標準年"})
        Me.cboElseSyuruiA.Location = New System.Drawing.Point(330, 394)
        Me.cboElseSyuruiA.Name = "cboElseSyuruiA"
        Me.cboElseSyuruiA.Size = New System.Drawing.Size(200, 24)
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(330, 438)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(120, 36)
        Me.cmdOK.Text = "OK"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(840, 498)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTatemono)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtNamae)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNen)
        Me.Controls.Add(Me.txtTuki)
        Me.Controls.Add(Me.txtNiti)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtTimei)
        Me.Controls.Add(Me.txtTimeiKanji)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtIdo)
        Me.Controls.Add(Me.txtKeido)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtNen2)
        Me.Controls.Add(Me.txtTuki2)
        Me.Controls.Add(Me.txtNiti2)
        Me.Controls.Add(Me.txtNen3)
        Me.Controls.Add(Me.txtTuki3)
        Me.Controls.Add(Me.txtNiti3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtNen4)
        Me.Controls.Add(Me.txtTuki4)
        Me.Controls.Add(Me.txtNiti4)
        Me.Controls.Add(Me.txtNen5)
        Me.Controls.Add(Me.txtTuki5)
        Me.Controls.Add(Me.txtNiti5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtNisu)
        Me.Controls.Add(Me.txtYobiNisu)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboSyurui)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cboHyoji)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cboSyuruiA)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cboElseSyuruiA)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "Form1"
        Me.Text = "建物と記入者名及び計算地区の位置と計算期間データ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
