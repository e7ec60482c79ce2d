' Copies one record of DataTable, addressed by field number and the record index TargetRec1, into
' the controls of frmYuka2. Each of twelve control rows takes five consecutive fields, in the
' order txt1, txt2, cboHekitai, txt4, txt5. Rows 0 to 7 read from one block of fields, rows 8 to
' 11 from a second block, and one last field goes to Text1. TargetRec1 must select a loaded record
' before the call, and each cboHekitai box must already hold its items.
Option Strict Off
Option Explicit On

Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	
	''' <summary>
	''' Fills the form in one pass without validating; each value is converted implicitly to the
	''' control's type, which Option Strict Off permits, so a value that cannot convert raises an
	''' error partway through and leaves earlier rows filled.
	''' </summary>
	Public Sub GetYuka2Data()
		
		'油架台詳細データ取得
		frmYuka2.txt1(0).Text = DataTable(524, TargetRec1)
		frmYuka2.txt2(0).Text = DataTable(525, TargetRec1)
		If DataTable(526, TargetRec1) = -1 Then DataTable(526, TargetRec1) = -1 ' 2010.06.23
		' A stored -1 clears the combo selection; any other value must lie between 0 and the item
		' count minus one, or the assignment throws.
		frmYuka2.cboHekitai(0).SelectedIndex = DataTable(526, TargetRec1)
		frmYuka2.txt4(0).Text = DataTable(527, TargetRec1)
		frmYuka2.txt5(0).Text = DataTable(528, TargetRec1)
		' Row k of the first block reads fields 524+5k to 528+5k, so row 1 starts at 529 and row 7
		' ends at 563.
		frmYuka2.txt1(1).Text = DataTable(529, TargetRec1)
		frmYuka2.txt2(1).Text = DataTable(530, TargetRec1)
		If DataTable(531, TargetRec1) = -1 Then DataTable(531, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(1).SelectedIndex = DataTable(531, TargetRec1)
		frmYuka2.txt4(1).Text = DataTable(532, TargetRec1)
		frmYuka2.txt5(1).Text = DataTable(533, TargetRec1)
		frmYuka2.txt1(2).Text = DataTable(534, TargetRec1)
		frmYuka2.txt2(2).Text = DataTable(535, TargetRec1)
		If DataTable(536, TargetRec1) = -1 Then DataTable(536, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(2).SelectedIndex = DataTable(536, TargetRec1)
		frmYuka2.txt4(2).Text = DataTable(537, TargetRec1)
		frmYuka2.txt5(2).Text = DataTable(538, TargetRec1)
		frmYuka2.txt1(3).Text = DataTable(539, TargetRec1)
		frmYuka2.txt2(3).Text = DataTable(540, TargetRec1)
		If DataTable(541, TargetRec1) = -1 Then DataTable(541, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(3).SelectedIndex = DataTable(541, TargetRec1)
		frmYuka2.txt4(3).Text = DataTable(542, TargetRec1)
		frmYuka2.txt5(3).Text = DataTable(543, TargetRec1)
		frmYuka2.txt1(4).Text = DataTable(544, TargetRec1)
		frmYuka2.txt2(4).Text = DataTable(545, TargetRec1)
		If DataTable(546, TargetRec1) = -1 Then DataTable(546, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(4).SelectedIndex = DataTable(546, TargetRec1)
		frmYuka2.txt4(4).Text = DataTable(547, TargetRec1)
		frmYuka2.txt5(4).Text = DataTable(548, TargetRec1)
		frmYuka2.txt1(5).Text = DataTable(549, TargetRec1)
		frmYuka2.txt2(5).Text = DataTable(550, TargetRec1)
		If DataTable(551, TargetRec1) = -1 Then DataTable(551, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(5).SelectedIndex = DataTable(551, TargetRec1)
		frmYuka2.txt4(5).Text = DataTable(552, TargetRec1)
		frmYuka2.txt5(5).Text = DataTable(553, TargetRec1)
		frmYuka2.txt1(6).Text = DataTable(554, TargetRec1)
		frmYuka2.txt2(6).Text = DataTable(555, TargetRec1)
		If DataTable(556, TargetRec1) = -1 Then DataTable(556, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(6).SelectedIndex = DataTable(556, TargetRec1)
		frmYuka2.txt4(6).Text = DataTable(557, TargetRec1)
		frmYuka2.txt5(6).Text = DataTable(558, TargetRec1)
		frmYuka2.txt1(7).Text = DataTable(559, TargetRec1)
		frmYuka2.txt2(7).Text = DataTable(560, TargetRec1)
		If DataTable(561, TargetRec1) = -1 Then DataTable(561, TargetRec1) = -1 ' 2010.06.23
		frmYuka2.cboHekitai(7).SelectedIndex = DataTable(561, TargetRec1)
		frmYuka2.txt4(7).Text = DataTable(562, TargetRec1)
		frmYuka2.txt5(7).Text = DataTable(563, TargetRec1)

        'i-a Erosion Global Start[2018/3/13] —CÍÙØRˆ‰»ñêøEõÉŠÝ‚Ì‘Ì‹à~ŒoÝ‚·éU“®–€‚É•ÏXÌß×ÝˆÁŜÒ
        frmYuka2.txt1(8).Text = DataTable(1242, TargetRec1)
        ' Rows 8 to 11 keep the same five-field layout in a separate block starting at 1242: row k
        ' reads 1242+5(k-8) onward, so row 8 reads 1242 to 1246.
        frmYuka2.txt2(8).Text = DataTable(1243, TargetRec1)
        If DataTable(1244, TargetRec1) = -1 Then DataTable(1244, TargetRec1) = -1
        ' Same selection rule as the first block: -1 clears the combo, other values must be valid
        ' item positions.
        frmYuka2.cboHekitai(8).SelectedIndex = DataTable(1244, TargetRec1)
        frmYuka2.txt4(8).Text = DataTable(1245, TargetRec1)
        frmYuka2.txt5(8).Text = DataTable(1246, TargetRec1)

        frmYuka2.txt1(9).Text = DataTable(1247, TargetRec1)
        frmYuka2.txt2(9).Text = DataTable(1248, TargetRec1)
        If DataTable(1249, TargetRec1) = -1 Then DataTable(1249, TargetRec1) = -1
        frmYuka2.cboHekitai(9).SelectedIndex = DataTable(1249, TargetRec1)
        frmYuka2.txt4(9).Text = DataTable(1250, TargetRec1)
        frmYuka2.txt5(9).Text = DataTable(1251, TargetRec1)

        ' Row 10 reads fields 1252 to 1256 by the same formula.
        frmYuka2.txt1(10).Text = DataTable(1252, TargetRec1)
        frmYuka2.txt2(10).Text = DataTable(1253, TargetRec1)
        If DataTable(1254, TargetRec1) = -1 Then DataTable(1254, TargetRec1) = -1
        frmYuka2.cboHekitai(10).SelectedIndex = DataTable(1254, TargetRec1)
        frmYuka2.txt4(10).Text = DataTable(1255, TargetRec1)
        frmYuka2.txt5(10).Text = DataTable(1256, TargetRec1)

        frmYuka2.txt1(11).Text = DataTable(1257, TargetRec1)
        frmYuka2.txt2(11).Text = DataTable(1258, TargetRec1)
        If DataTable(1259, TargetRec1) = -1 Then DataTable(1259, TargetRec1) = -1
        frmYuka2.cboHekitai(11).SelectedIndex = DataTable(1259, TargetRec1)
        frmYuka2.txt4(11).Text = DataTable(1260, TargetRec1)
        ' Row 11 closes the second block at field 1261; the assignment after it copies field 1093,
        ' which is outside both row blocks, into the single Text1 box.
        frmYuka2.txt5(11).Text = DataTable(1261, TargetRec1)
        'i-a Erosion Global End[2018/3/13] —CÍÙØRˆ‰»ñêøEõÉŠÝ‚Ì‘Ì‹à~ŒoÝ‚·éU“®–€‚É•ÏXÌß×ÝˆÁŜÒ

        '2015.05.27
        frmYuka2.Text1.Text = DataTable(1093, TargetRec1)       'EÀ¼Áª‰Âö°ÃžÞ½·ÏÝ’Ç‰Á(2015/04/16)--2015.04.20
	End Sub
End Class
