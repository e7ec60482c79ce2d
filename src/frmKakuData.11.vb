' Copies values from the record selected by TargetRec1 in the shared DataTable onto screen
' controls, with DataTable indexed by field number first and record second. GetMajikiri3Data
' writes into the text boxes of the separate form frmMajikiri3, and GetOKData shows or hides this
' form's lblOK marks. Both methods read TargetRec1 and DataTable as they stand, so the record must
' be chosen and loaded before either is called. Neither method writes anything back to DataTable.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a grid of 12 rows, indexed 0 to 11, with five boxes per row (txt1, txt2, txt4, txt5
    ''' and txt6; there is no txt3). Each row reads five consecutive fields, but in two separate
    ''' runs: rows 0 to 3 read fields 620 to 639, and rows 4 to 11 read fields 1262 to 1301. Text1
    ''' is filled last, from field 1097. Every assignment overwrites, so a row shows whatever the
    ''' current record holds, including empty values.
    ''' </summary>
    Public Sub GetMajikiri3Data()

        frmMajikiri3.txt1(0).Text = DataTable(620, TargetRec1) '受、誌、牌、顔、科、順位
        frmMajikiri3.txt2(0).Text = DataTable(621, TargetRec1)
        frmMajikiri3.txt4(0).Text = DataTable(622, TargetRec1)
        frmMajikiri3.txt5(0).Text = DataTable(623, TargetRec1)
        frmMajikiri3.txt6(0).Text = DataTable(624, TargetRec1)

        ' A row r from 0 to 3 starts at field 620 + 5r. For example, row 1 starts at 625, so
        ' txt6(1) gets field 629.
        frmMajikiri3.txt1(1).Text = DataTable(625, TargetRec1)
        frmMajikiri3.txt2(1).Text = DataTable(626, TargetRec1)
        frmMajikiri3.txt4(1).Text = DataTable(627, TargetRec1)
        frmMajikiri3.txt5(1).Text = DataTable(628, TargetRec1)
        frmMajikiri3.txt6(1).Text = DataTable(629, TargetRec1)

        frmMajikiri3.txt1(2).Text = DataTable(630, TargetRec1)
        frmMajikiri3.txt2(2).Text = DataTable(631, TargetRec1)
        frmMajikiri3.txt4(2).Text = DataTable(632, TargetRec1)
        frmMajikiri3.txt5(2).Text = DataTable(633, TargetRec1)
        frmMajikiri3.txt6(2).Text = DataTable(634, TargetRec1)

        frmMajikiri3.txt1(3).Text = DataTable(635, TargetRec1)
        frmMajikiri3.txt2(3).Text = DataTable(636, TargetRec1)
        frmMajikiri3.txt4(3).Text = DataTable(637, TargetRec1)
        frmMajikiri3.txt5(3).Text = DataTable(638, TargetRec1)
        frmMajikiri3.txt6(3).Text = DataTable(639, TargetRec1)

        ' From row 4 onward the fields restart at 1262, so row r starts at 1262 + 5(r − 4). For
        ' example, row 7 starts at 1262 + 15 = 1277, and txt6(7) reads 1281.
        frmMajikiri3.txt1(4).Text = DataTable(1262, TargetRec1)
        frmMajikiri3.txt2(4).Text = DataTable(1263, TargetRec1)
        frmMajikiri3.txt4(4).Text = DataTable(1264, TargetRec1)
        frmMajikiri3.txt5(4).Text = DataTable(1265, TargetRec1)
        frmMajikiri3.txt6(4).Text = DataTable(1266, TargetRec1)

        frmMajikiri3.txt1(5).Text = DataTable(1267, TargetRec1)
        frmMajikiri3.txt2(5).Text = DataTable(1268, TargetRec1)
        frmMajikiri3.txt4(5).Text = DataTable(1269, TargetRec1)
        frmMajikiri3.txt5(5).Text = DataTable(1270, TargetRec1)
        frmMajikiri3.txt6(5).Text = DataTable(1271, TargetRec1)

        frmMajikiri3.txt1(6).Text = DataTable(1272, TargetRec1)
        frmMajikiri3.txt2(6).Text = DataTable(1273, TargetRec1)
        frmMajikiri3.txt4(6).Text = DataTable(1274, TargetRec1)
        frmMajikiri3.txt5(6).Text = DataTable(1275, TargetRec1)
        frmMajikiri3.txt6(6).Text = DataTable(1276, TargetRec1)

        frmMajikiri3.txt1(7).Text = DataTable(1277, TargetRec1)
        frmMajikiri3.txt2(7).Text = DataTable(1278, TargetRec1)
        frmMajikiri3.txt4(7).Text = DataTable(1279, TargetRec1)
        frmMajikiri3.txt5(7).Text = DataTable(1280, TargetRec1)
        frmMajikiri3.txt6(7).Text = DataTable(1281, TargetRec1)

        frmMajikiri3.txt1(8).Text = DataTable(1282, TargetRec1)
        frmMajikiri3.txt2(8).Text = DataTable(1283, TargetRec1)
        frmMajikiri3.txt4(8).Text = DataTable(1284, TargetRec1)
        frmMajikiri3.txt5(8).Text = DataTable(1285, TargetRec1)
        frmMajikiri3.txt6(8).Text = DataTable(1286, TargetRec1)

        frmMajikiri3.txt1(9).Text = DataTable(1287, TargetRec1)
        frmMajikiri3.txt2(9).Text = DataTable(1288, TargetRec1)
        frmMajikiri3.txt4(9).Text = DataTable(1289, TargetRec1)
        frmMajikiri3.txt5(9).Text = DataTable(1290, TargetRec1)
        frmMajikiri3.txt6(9).Text = DataTable(1291, TargetRec1)

        frmMajikiri3.txt1(10).Text = DataTable(1292, TargetRec1)
        frmMajikiri3.txt2(10).Text = DataTable(1293, TargetRec1)
        frmMajikiri3.txt4(10).Text = DataTable(1294, TargetRec1)
        frmMajikiri3.txt5(10).Text = DataTable(1295, TargetRec1)
        frmMajikiri3.txt6(10).Text = DataTable(1296, TargetRec1)

        frmMajikiri3.txt1(11).Text = DataTable(1297, TargetRec1)
        frmMajikiri3.txt2(11).Text = DataTable(1298, TargetRec1)
        frmMajikiri3.txt4(11).Text = DataTable(1299, TargetRec1)
        frmMajikiri3.txt5(11).Text = DataTable(1300, TargetRec1)
        frmMajikiri3.txt6(11).Text = DataTable(1301, TargetRec1)

        frmMajikiri3.Text1.Text = DataTable(1097, TargetRec1)
    End Sub

    ''' <summary>
    ''' Each mark is visible only when its field equals exactly "1"; any other value hides it. Mark
    ''' 4 is the exception: it is shown when the numeric value is at least 1, and appending "" lets
    ''' a missing value fall to Val's 0. Labels 6, 9, 14 (in the array) and 17 are not touched here,
    ''' so they keep their earlier visibility.
    ''' </summary>
    Public Sub GetOKData()

        ' In this block the field-to-label mapping is not a fixed offset. Fields 1066 to 1068
        ' drive labels 0 to 2, but field 1069 drives label 5.
        If DataTable(1066, TargetRec1) = "1" Then lblOK(0).Visible = True Else lblOK(0).Visible = False
        If DataTable(1067, TargetRec1) = "1" Then lblOK(1).Visible = True Else lblOK(1).Visible = False
        If DataTable(1068, TargetRec1) = "1" Then lblOK(2).Visible = True Else lblOK(2).Visible = False
        If DataTable(1069, TargetRec1) = "1" Then lblOK(5).Visible = True Else lblOK(5).Visible = False

        ' Fields 1070, 1072, 1075 and 1083 are skipped, so the label numbers drift away from the
        ' field numbers across these lines.
        If DataTable(1071, TargetRec1) = "1" Then lblOK(3).Visible = True Else lblOK(3).Visible = False
        If DataTable(1073, TargetRec1) = "1" Then lblOK(7).Visible = True Else lblOK(7).Visible = False

        If DataTable(1074, TargetRec1) = "1" Then lblOK(8).Visible = True Else lblOK(8).Visible = False
        If DataTable(1076, TargetRec1) = "1" Then lblOK(10).Visible = True Else lblOK(10).Visible = False
        If DataTable(1077, TargetRec1) = "1" Then lblOK(11).Visible = True Else lblOK(11).Visible = False
        If DataTable(1078, TargetRec1) = "1" Then lblOK(12).Visible = True Else lblOK(12).Visible = False

        If DataTable(1079, TargetRec1) = "1" Then lblOK(13).Visible = True Else lblOK(13).Visible = False
        ' Field 1080 sets the named control _lblOK_14 directly rather than lblOK(14).
        If DataTable(1080, TargetRec1) = "1" Then _lblOK_14.Visible = True Else _lblOK_14.Visible = False
        If DataTable(1081, TargetRec1) = "1" Then lblOK(15).Visible = True Else lblOK(15).Visible = False
        If DataTable(1082, TargetRec1) = "1" Then lblOK(16).Visible = True Else lblOK(16).Visible = False
        If DataTable(1084, TargetRec1) = "1" Then lblOK(18).Visible = True Else lblOK(18).Visible = False
        If DataTable(1085, TargetRec1) = "1" Then lblOK(19).Visible = True Else lblOK(19).Visible = False


        ' Mark 4 reads field 3700 (the room's number of windows), outside the 1066-based run.
        If Val(DataTable(3700, TargetRec1) & "") >= 1 Then lblOK(4).Visible = True Else lblOK(4).Visible = False
        ' Fields 2201 to 2209 map to labels 20 to 28 by a constant offset, label = field − 2181.
        ' For example, field 2205 drives label 24.
        If DataTable(2201, TargetRec1) = "1" Then lblOK(20).Visible = True Else lblOK(20).Visible = False
        If DataTable(2202, TargetRec1) = "1" Then lblOK(21).Visible = True Else lblOK(21).Visible = False
        If DataTable(2203, TargetRec1) = "1" Then lblOK(22).Visible = True Else lblOK(22).Visible = False
        If DataTable(2204, TargetRec1) = "1" Then lblOK(23).Visible = True Else lblOK(23).Visible = False
        If DataTable(2205, TargetRec1) = "1" Then lblOK(24).Visible = True Else lblOK(24).Visible = False
        If DataTable(2206, TargetRec1) = "1" Then lblOK(25).Visible = True Else lblOK(25).Visible = False
        If DataTable(2207, TargetRec1) = "1" Then lblOK(26).Visible = True Else lblOK(26).Visible = False
        If DataTable(2208, TargetRec1) = "1" Then lblOK(27).Visible = True Else lblOK(27).Visible = False
        If DataTable(2209, TargetRec1) = "1" Then lblOK(28).Visible = True Else lblOK(28).Visible = False

        ' Fields 3701 to 3704 drive labels 29 to 32, label = field − 3672. Unlike field 3700
        ' above, these use the exact "1" test.
        If DataTable(3701, TargetRec1) = "1" Then lblOK(29).Visible = True Else lblOK(29).Visible = False
        If DataTable(3702, TargetRec1) = "1" Then lblOK(30).Visible = True Else lblOK(30).Visible = False
        If DataTable(3703, TargetRec1) = "1" Then lblOK(31).Visible = True Else lblOK(31).Visible = False
        If DataTable(3704, TargetRec1) = "1" Then lblOK(32).Visible = True Else lblOK(32).Visible = False

    End Sub

End Class
