' Loads one stored record into the controls of frmSukima2 so that form shows that record's saved
' values. The single routine reads the record number from TargetRec1. For each of ten rows
' numbered 0 to 9, it copies four DataTable fields into the text boxes txt1, txt2, txt5 and txt6,
' and twelve saved list positions into that row's combo boxes. It then fills the total boxes Text1
' and txt3(0) to txt3(9). Nothing is returned or checked; the routine only writes, so frmSukima2
' and its combo lists must be ready, and TargetRec1 must point at the wanted record, before it is
' called.
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs straight down with no branches or loops: rows 0 to 3, then rows 4 and 5, then rows 6 to
	''' 9, then the totals. DataTable is read as DataTable(field, record), and the record is always
	''' TargetRec1. Every SK...Index array is read at that same TargetRec1, so one call always shows
	''' a single record. There is no error handling, so if an assignment throws, controls set
	''' earlier keep their new values while later ones keep whatever they held before.
	''' </summary>
	Sub GetSukima2Data()
		
		'2010/06/25 フォーム作成
		
		'2010/08/14 追加
        frmSukima2.txt1(0).Text = DataTable(680, TargetRec1) '一般　火
        frmSukima2.txt2(0).Text = DataTable(681, TargetRec1) '一般　水
        frmSukima2.txt5(0).Text = DataTable(682, TargetRec1) '一般　金
        frmSukima2.txt6(0).Text = DataTable(683, TargetRec1) '一般　日


        ' Each row sets twelve combo boxes from twelve parallel arrays whose names end in the row
        ' number plus one, so row 0 uses the arrays ending in 1. Assigning SelectedIndex raises
        ' the combo's SelectedIndexChanged event when the value changes, so any handlers on
        ' frmSukima2 run during this load, after the row's text boxes are already filled. A stored
        ' value outside -1 to the item count minus one throws ArgumentOutOfRangeException and
        ' stops the load. -1 leaves a combo with no selection, and the lists must be filled before
        ' this runs.
        frmSukima2.cboSKDayStartTime(0).SelectedIndex = SKDSTIndex1(TargetRec1) 'のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(0).SelectedIndex = SKDETIndex1(TargetRec1) 'のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(0).SelectedIndex = SKESTIndex1(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(0).SelectedIndex = SKEETIndex1(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(0).SelectedIndex = SKSatSTIndex1(TargetRec1) 'のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(0).SelectedIndex = SKSatETIndex1(TargetRec1) 'のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(0).SelectedIndex = SKSatESTIndex1(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(0).SelectedIndex = SKSatEETIndex1(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(0).SelectedIndex = SKSunSTIndex1(TargetRec1) 'のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(0).SelectedIndex = SKSunETIndex1(TargetRec1) 'のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(0).SelectedIndex = SKSunESTIndex1(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(0).SelectedIndex = SKSunEETIndex1(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex
        ' Row 1 starts at 688, which is 680 + 8, following the step used by rows 0 to 3.
        frmSukima2.txt1(1).Text = DataTable(688, TargetRec1) '語学　火
        frmSukima2.txt2(1).Text = DataTable(689, TargetRec1) '語学　水
        frmSukima2.txt5(1).Text = DataTable(690, TargetRec1) '語学　金
        frmSukima2.txt6(1).Text = DataTable(691, TargetRec1) '語学　日
        ' Row 1's combos read the arrays ending in 2, each at TargetRec1.
        frmSukima2.cboSKDayStartTime(1).SelectedIndex = SKDSTIndex2(TargetRec1) 'のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(1).SelectedIndex = SKDETIndex2(TargetRec1) 'のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(1).SelectedIndex = SKESTIndex2(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(1).SelectedIndex = SKEETIndex2(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(1).SelectedIndex = SKSatSTIndex2(TargetRec1) 'のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(1).SelectedIndex = SKSatETIndex2(TargetRec1) 'のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(1).SelectedIndex = SKSatESTIndex2(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(1).SelectedIndex = SKSatEETIndex2(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(1).SelectedIndex = SKSunSTIndex2(TargetRec1) 'のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(1).SelectedIndex = SKSunETIndex2(TargetRec1) 'のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(1).SelectedIndex = SKSunESTIndex2(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(1).SelectedIndex = SKSunEETIndex2(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex
        ' Row 2 reads 696 to 699, that is 680 + 16.
        frmSukima2.txt1(2).Text = DataTable(696, TargetRec1) '任意　火
        frmSukima2.txt2(2).Text = DataTable(697, TargetRec1) '任意　水
        frmSukima2.txt5(2).Text = DataTable(698, TargetRec1) '任意　金
        frmSukima2.txt6(2).Text = DataTable(699, TargetRec1) '任意　日
        ' Row 2's combos use the arrays ending in 3. Because each combo is set after its row's
        ' text, a SelectedIndexChanged handler that reads this row's text boxes would see the
        ' values just loaded, while later rows still hold their earlier contents.
        frmSukima2.cboSKDayStartTime(2).SelectedIndex = SKDSTIndex3(TargetRec1) 'のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(2).SelectedIndex = SKDETIndex3(TargetRec1) 'のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(2).SelectedIndex = SKESTIndex3(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(2).SelectedIndex = SKEETIndex3(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(2).SelectedIndex = SKSatSTIndex3(TargetRec1) 'のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(2).SelectedIndex = SKSatETIndex3(TargetRec1) 'のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(2).SelectedIndex = SKSatESTIndex3(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(2).SelectedIndex = SKSatEETIndex3(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(2).SelectedIndex = SKSunSTIndex3(TargetRec1) 'のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(2).SelectedIndex = SKSunETIndex3(TargetRec1) 'のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(2).SelectedIndex = SKSunESTIndex3(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(2).SelectedIndex = SKSunEETIndex3(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex
        ' Row 3 reads 704 to 707, the last group of four in this first run of rows.
        frmSukima2.txt1(3).Text = DataTable(704, TargetRec1) 'その他　火
        frmSukima2.txt2(3).Text = DataTable(705, TargetRec1) 'その他　水
        frmSukima2.txt5(3).Text = DataTable(706, TargetRec1) 'その他　金
        frmSukima2.txt6(3).Text = DataTable(707, TargetRec1) 'その他　日
        ' Row 3's combos read the arrays ending in 4.
        frmSukima2.cboSKDayStartTime(3).SelectedIndex = SKDSTIndex4(TargetRec1) 'のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(3).SelectedIndex = SKDETIndex4(TargetRec1) 'のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(3).SelectedIndex = SKESTIndex4(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(3).SelectedIndex = SKEETIndex4(TargetRec1) 'のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(3).SelectedIndex = SKSatSTIndex4(TargetRec1) 'のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(3).SelectedIndex = SKSatETIndex4(TargetRec1) 'のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(3).SelectedIndex = SKSatESTIndex4(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(3).SelectedIndex = SKSatEETIndex4(TargetRec1) 'のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(3).SelectedIndex = SKSunSTIndex4(TargetRec1) 'のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(3).SelectedIndex = SKSunETIndex4(TargetRec1) 'のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(3).SelectedIndex = SKSunESTIndex4(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(3).SelectedIndex = SKSunEETIndex4(TargetRec1) 'のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex

        '2012/12/19 "任意2"・"任意3"・"その他"データ取得

        '任意[2]　(操作 txt1(4)  ・  txt2(4)  ・  txt5(4)  ・  txt6(4))
        frmSukima2.txt1(4).Text = DataTable(712, TargetRec1)
        frmSukima2.txt2(4).Text = DataTable(713, TargetRec1)
        frmSukima2.txt5(4).Text = DataTable(714, TargetRec1)
        frmSukima2.txt6(4).Text = DataTable(715, TargetRec1)
        ' Row 4 took its text from 712 to 715, so the step of 8 continues past row 3 (704 + 8).
        ' Its combos read the arrays ending in 5.
        frmSukima2.cboSKDayStartTime(4).SelectedIndex = SKDSTIndex5(TargetRec1) '任意2】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(4).SelectedIndex = SKDETIndex5(TargetRec1) '任意2】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(4).SelectedIndex = SKESTIndex5(TargetRec1) '任意2】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(4).SelectedIndex = SKEETIndex5(TargetRec1) '任意2】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(4).SelectedIndex = SKSatSTIndex5(TargetRec1) '任意2】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(4).SelectedIndex = SKSatETIndex5(TargetRec1) '任意2】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(4).SelectedIndex = SKSatESTIndex5(TargetRec1) '任意2】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(4).SelectedIndex = SKSatEETIndex5(TargetRec1) '任意2】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(4).SelectedIndex = SKSunSTIndex5(TargetRec1) '任意2】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(4).SelectedIndex = SKSunETIndex5(TargetRec1) '任意2】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(4).SelectedIndex = SKSunESTIndex5(TargetRec1) '任意2】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(4).SelectedIndex = SKSunEETIndex5(TargetRec1) '任意2】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex


        '任意[3]　(操作 txt1(5)  ・  txt2(5)  ・  txt5(5)  ・  txt6(5))
        frmSukima2.txt1(5).Text = DataTable(720, TargetRec1)
        frmSukima2.txt2(5).Text = DataTable(721, TargetRec1)
        frmSukima2.txt5(5).Text = DataTable(722, TargetRec1)
        frmSukima2.txt6(5).Text = DataTable(723, TargetRec1)
        ' Row 5 took its text from 720 to 723 (712 + 8) and reads the arrays ending in 6. With
        ' this row, rows 0 to 5 all follow the 680 + 8n pattern.
        frmSukima2.cboSKDayStartTime(5).SelectedIndex = SKDSTIndex6(TargetRec1) '任意3】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(5).SelectedIndex = SKDETIndex6(TargetRec1) '任意3】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(5).SelectedIndex = SKESTIndex6(TargetRec1) '任意3】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(5).SelectedIndex = SKEETIndex6(TargetRec1) '任意3】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(5).SelectedIndex = SKSatSTIndex6(TargetRec1) '任意3】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(5).SelectedIndex = SKSatETIndex6(TargetRec1) '任意3】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(5).SelectedIndex = SKSatESTIndex6(TargetRec1) '任意3】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(5).SelectedIndex = SKSatEETIndex6(TargetRec1) '任意3】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(5).SelectedIndex = SKSunSTIndex6(TargetRec1) '任意3】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(5).SelectedIndex = SKSunETIndex6(TargetRec1) '任意3】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(5).SelectedIndex = SKSunESTIndex6(TargetRec1) '任意3】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(5).SelectedIndex = SKSunEETIndex6(TargetRec1) '任意3】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex


        '％　その他　ここから
        'その他　(操作 txt1(6)～txt6(9))

        frmSukima2.txt1(6).Text = DataTable(1302, TargetRec1)

        frmSukima2.txt2(6).Text = DataTable(1303, TargetRec1)

        frmSukima2.txt5(6).Text = DataTable(1304, TargetRec1)

        frmSukima2.txt6(6).Text = DataTable(1305, TargetRec1)
        ' Rows 6 to 9 use a second block of fields. Their text comes from 1302 + 8(n - 6) through
        ' 1305 + 8(n - 6), so row 6 used 1302 to 1305 and row 9 uses 1326 to 1329. The combo
        ' arrays keep the row-plus-one naming, so row 6 reads the arrays ending in 7.
        frmSukima2.cboSKDayStartTime(6).SelectedIndex = SKDSTIndex7(TargetRec1) '１】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(6).SelectedIndex = SKDETIndex7(TargetRec1) '１】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(6).SelectedIndex = SKESTIndex7(TargetRec1) '１】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(6).SelectedIndex = SKEETIndex7(TargetRec1) '１】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(6).SelectedIndex = SKSatSTIndex7(TargetRec1) '１】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(6).SelectedIndex = SKSatETIndex7(TargetRec1) '１】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(6).SelectedIndex = SKSatESTIndex7(TargetRec1) '１】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(6).SelectedIndex = SKSatEETIndex7(TargetRec1) '１】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(6).SelectedIndex = SKSunSTIndex7(TargetRec1) '１】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(6).SelectedIndex = SKSunETIndex7(TargetRec1) '１】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(6).SelectedIndex = SKSunESTIndex7(TargetRec1) '１】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(6).SelectedIndex = SKSunEETIndex7(TargetRec1) '１】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex

        ' Row 7 reads 1310 to 1313, 8 fields after row 6.
        frmSukima2.txt1(7).Text = DataTable(1310, TargetRec1)

        frmSukima2.txt2(7).Text = DataTable(1311, TargetRec1)

        frmSukima2.txt5(7).Text = DataTable(1312, TargetRec1)

        frmSukima2.txt6(7).Text = DataTable(1313, TargetRec1)
        ' Row 7's combos use the arrays ending in 8.
        frmSukima2.cboSKDayStartTime(7).SelectedIndex = SKDSTIndex8(TargetRec1) '２】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(7).SelectedIndex = SKDETIndex8(TargetRec1) '２】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(7).SelectedIndex = SKESTIndex8(TargetRec1) '２】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(7).SelectedIndex = SKEETIndex8(TargetRec1) '２】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(7).SelectedIndex = SKSatSTIndex8(TargetRec1) '２】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(7).SelectedIndex = SKSatETIndex8(TargetRec1) '２】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(7).SelectedIndex = SKSatESTIndex8(TargetRec1) '２】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(7).SelectedIndex = SKSatEETIndex8(TargetRec1) '２】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(7).SelectedIndex = SKSunSTIndex8(TargetRec1) '２】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(7).SelectedIndex = SKSunETIndex8(TargetRec1) '２】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(7).SelectedIndex = SKSunESTIndex8(TargetRec1) '２】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(7).SelectedIndex = SKSunEETIndex8(TargetRec1) '２】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex

        ' Row 8 reads 1318 to 1321.
        frmSukima2.txt1(8).Text = DataTable(1318, TargetRec1)

        frmSukima2.txt2(8).Text = DataTable(1319, TargetRec1)

        frmSukima2.txt5(8).Text = DataTable(1320, TargetRec1)

        frmSukima2.txt6(8).Text = DataTable(1321, TargetRec1)
        ' Row 8's combos use the arrays ending in 9.
        frmSukima2.cboSKDayStartTime(8).SelectedIndex = SKDSTIndex9(TargetRec1) '３】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(8).SelectedIndex = SKDETIndex9(TargetRec1) '３】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(8).SelectedIndex = SKESTIndex9(TargetRec1) '３】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(8).SelectedIndex = SKEETIndex9(TargetRec1) '３】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(8).SelectedIndex = SKSatSTIndex9(TargetRec1) '３】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(8).SelectedIndex = SKSatETIndex9(TargetRec1) '３】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(8).SelectedIndex = SKSatESTIndex9(TargetRec1) '３】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(8).SelectedIndex = SKSatEETIndex9(TargetRec1) '３】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(8).SelectedIndex = SKSunSTIndex9(TargetRec1) '３】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(8).SelectedIndex = SKSunETIndex9(TargetRec1) '３】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(8).SelectedIndex = SKSunESTIndex9(TargetRec1) '３】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(8).SelectedIndex = SKSunEETIndex9(TargetRec1) '３】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex

        ' Row 9 is the last row written, so txt1, txt2, txt5, txt6 and each of the twelve combo
        ' arrays on frmSukima2 need at least ten elements. Otherwise an IndexOutOfRangeException
        ' stops the load here, leaving rows 0 to 8 already filled. This row reads 1326 to 1329.
        frmSukima2.txt1(9).Text = DataTable(1326, TargetRec1)

        frmSukima2.txt2(9).Text = DataTable(1327, TargetRec1)

        frmSukima2.txt5(9).Text = DataTable(1328, TargetRec1)

        frmSukima2.txt6(9).Text = DataTable(1329, TargetRec1)
        ' Row 9's combos read the arrays ending in 10, the highest suffix used, so every
        ' SK...Index array read here must hold an entry at TargetRec1.
        frmSukima2.cboSKDayStartTime(9).SelectedIndex = SKDSTIndex10(TargetRec1) '４】のこり時間/火/からのリストIndex
        frmSukima2.cboSKDayEndTime(9).SelectedIndex = SKDETIndex10(TargetRec1) '４】のこり時間/火/までのリストIndex
        frmSukima2.cboSKEndStartTime(9).SelectedIndex = SKESTIndex10(TargetRec1) '４】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/からのリストIndex
        frmSukima2.cboSKEndEndTime(9).SelectedIndex = SKEETIndex10(TargetRec1) '４】のこり時間/火/までの終わり((frmSukima2.cboのイベント用))/火/までのリストIndex
        frmSukima2.cboSKSatDayStartTime(9).SelectedIndex = SKSatSTIndex10(TargetRec1) '４】のこり時間/土/からのリストIndex
        frmSukima2.cboSKSatDayEndTime(9).SelectedIndex = SKSatETIndex10(TargetRec1) '４】のこり時間/土/までのリストIndex
        frmSukima2.cboSKSatEndStartTime(9).SelectedIndex = SKSatESTIndex10(TargetRec1) '４】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/からのリストIndex
        frmSukima2.cboSKSatEndEndTime(9).SelectedIndex = SKSatEETIndex10(TargetRec1) '４】のこり時間/土/までの終わり((frmSukima2.cboのイベント用))/土/までのリストIndex
        frmSukima2.cboSKSunDayStartTime(9).SelectedIndex = SKSunSTIndex10(TargetRec1) '４】のこり時間/日/からのリストIndex
        frmSukima2.cboSKSunDayEndTime(9).SelectedIndex = SKSunETIndex10(TargetRec1) '４】のこり時間/日/までのリストIndex
        frmSukima2.cboSKSunEndStartTime(9).SelectedIndex = SKSunESTIndex10(TargetRec1) '４】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/からのリストIndex
        frmSukima2.cboSKSunEndEndTime(9).SelectedIndex = SKSunEETIndex10(TargetRec1) '４】のこり時間/日/までの終わり((frmSukima2.cboのイベント用))/日/までのリストIndex


        '残り時間の合計部分(Text1)
        frmSukima2.Text1.Text = DataTable(1099, TargetRec1)



        '残り時間の合計部分表示(操作 txt3(0)～txt3(9))

        frmSukima2.txt3(0).Text = DataTable(1334, TargetRec1)
        ' The per-row totals follow Text1, and txt3(n) takes field 1334 + n: txt3(0) was given
        ' 1334 and txt3(4) gets 1338. These boxes are only filled from stored fields; none of the
        ' row values above are added up in this routine.
        frmSukima2.txt3(1).Text = DataTable(1335, TargetRec1)
        frmSukima2.txt3(2).Text = DataTable(1336, TargetRec1)
        frmSukima2.txt3(3).Text = DataTable(1337, TargetRec1)
        frmSukima2.txt3(4).Text = DataTable(1338, TargetRec1)
        frmSukima2.txt3(5).Text = DataTable(1339, TargetRec1)
        frmSukima2.txt3(6).Text = DataTable(1340, TargetRec1)
        frmSukima2.txt3(7).Text = DataTable(1341, TargetRec1)
        frmSukima2.txt3(8).Text = DataTable(1342, TargetRec1)
        ' txt3(9) takes 1343, the last field read. After this line, every control the routine
        ' touches shows values from record TargetRec1.
        frmSukima2.txt3(9).Text = DataTable(1343, TargetRec1)

	End Sub
	
End Class
