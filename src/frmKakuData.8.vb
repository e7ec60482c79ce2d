' Fills the controls of frmKaiko from one stored record, the one at index TargetRec1, taking plain
' values and a count from the two-index DataTable and time choices from per-record lists held by
' kaikoubu. Data moves one way only: nothing is read back from the controls. Six entries are
' loaded in a fixed order, and entry k pairs control index k with list suffix k + 1 and with a
' DataTable block that starts at column 3646 + 9 × k, so all three numbering schemes must change
' together. TargetRec1 must be set, and each frmKaiko control array must have six elements, before
' GetKaikoData is called.
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies record TargetRec1 into the frmKaiko controls: the count, then six entries, each filled
    ''' from five DataTable columns plus twelve time selections held in the kaikoubu index lists.
    ''' TargetRec1 is the record index for every source read here. The method reads DataTable and
    ''' writes only to frmKaiko controls and the kaikoubu lists. If a read or an assignment throws
    ''' partway, the controls after it keep whatever they showed before.
    ''' </summary>
    Public Sub GetKaikoData()
        ' Text1 is assigned here and again as the last step. The final assignment decides what
        ' Text1 shows, so any change made to it while the selections below are being set is
        ' replaced by the stored count.
        frmKaiko.Text1.Text = DataTable(3700, TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(0).SelectedIndex = DataTable(3646, TargetRec1)
        ' Entry 0 reads columns 3646 to 3650 in order. Each later entry starts nine columns
        ' further on, so entry k begins at 3646 + 9 × k: 3655, 3664, 3673, 3682 and 3691. Columns
        ' 3651 to 3654 and the matching gaps after each later block are never read, and neither
        ' are 3696 to 3699. Any new field for an entry must fit this stride or the offsets of
        ' every later entry will shift.
        frmKaiko.txt2(0).Text = DataTable(3647, TargetRec1)
        ' A ComboBox takes -1 to clear its selection, or any value from 0 to one less than its
        ' item count. Any other number throws ArgumentOutOfRangeException, which ends the method
        ' here. The stored value must also convert to Integer, so text that is not a number fails
        ' in the same way.
        frmKaiko.cboKage(0).SelectedIndex = DataTable(3648, TargetRec1)
        ' A stored value is converted to text when it is assigned, so a numeric column shows its
        ' digits as they are, with no formatting applied.
        frmKaiko.txt6(0).Text = DataTable(3649, TargetRec1)
        frmKaiko.txt7(0).Text = DataTable(3650, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex1(TargetRec1) = -1
        End If
        ' The time lists use the same record index as DataTable, and suffix 1 feeds control index
        ' 0. A stored -1 leaves the combo with nothing selected. Changing SelectedIndex raises
        ' SelectedIndexChanged, so any handler on frmKaiko runs now and sees a form that is only
        ' partly filled.
        frmKaiko.cboDayOpenTime(0).SelectedIndex = kaikoubu.KDOTIndex1(TargetRec1)

        If kaikoubu.KDCTIndex1(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex1(TargetRec1) = -1
        End If
        ' Open and close selections come in pairs, and each pair is set open first, then close. A
        ' handler that compares the two sees the new open value next to the close value from the
        ' previous record until this line runs.
        frmKaiko.cboDayCloseTime(0).SelectedIndex = kaikoubu.KDCTIndex1(TargetRec1)

        If kaikoubu.KEOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex1(TargetRec1) = -1
        End If
        ' The second pair for the first part of the week uses the EOT and ECT lists, the same
        ' open-then-close order as the pair above.
        frmKaiko.cboEndOpenTime(0).SelectedIndex = kaikoubu.KEOTIndex1(TargetRec1)

        If kaikoubu.KECTIndex1(TargetRec1) = -1 Then
            kaikoubu.KECTIndex1(TargetRec1) = -1
        End If
        ' After this line, the first four of the twelve time selections for entry 0 are set. The
        ' Saturday and Sunday groups below follow the same four-step pattern.
        frmKaiko.cboEndCloseTime(0).SelectedIndex = kaikoubu.KECTIndex1(TargetRec1)

        '//土曜日////////////////////////////////////////////
        If kaikoubu.KSatDOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex1(TargetRec1) = -1
        End If
        ' The Saturday lists are named unevenly: KSatDOTIndex feeds the open combo, but the close
        ' list is KSatCTIndex, with no D. Keep these exact names when adding a list or looking one
        ' up.
        frmKaiko.cboSatOpenTime(0).SelectedIndex = kaikoubu.KSatDOTIndex1(TargetRec1)

        If kaikoubu.KSatCTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex1(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(0).SelectedIndex = kaikoubu.KSatCTIndex1(TargetRec1)

        If kaikoubu.KSatEOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex1(TargetRec1) = -1
        End If
        ' The end pair for Saturday is read from KSatEOTIndex and KSatECTIndex.
        frmKaiko.cboSatEndOpenTime(0).SelectedIndex = kaikoubu.KSatEOTIndex1(TargetRec1)

        If kaikoubu.KSatECTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex1(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndCloseTime(0).SelectedIndex = kaikoubu.KSatECTIndex1(TargetRec1)


        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex1(TargetRec1) = -1
        End If
        ' The Sunday group repeats the Saturday pattern with Sun lists and Sun combos, and it
        ' completes the twelve selections for entry 0.
        frmKaiko.cboSunOpenTime(0).SelectedIndex = kaikoubu.KSunDOTIndex1(TargetRec1)

        If kaikoubu.KSunCTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex1(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(0).SelectedIndex = kaikoubu.KSunCTIndex1(TargetRec1)

        If kaikoubu.KSunEOTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex1(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(0).SelectedIndex = kaikoubu.KSunEOTIndex1(TargetRec1)

        If kaikoubu.KSunECTIndex1(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex1(TargetRec1) = -1
        End If
        ' This is the last selection for entry 0. Nothing for entry 0 is written after this point.
        frmKaiko.cboSunEndCloseTime(0).SelectedIndex = kaikoubu.KSunECTIndex1(TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(1).SelectedIndex = DataTable(3655, TargetRec1)
        ' Entry 1, at control index 1, uses the block that starts at 3646 + 9 × 1 = 3655. Its txt2
        ' therefore reads 3656 and its cboKage reads 3657.
        frmKaiko.txt2(1).Text = DataTable(3656, TargetRec1)
        frmKaiko.cboKage(1).SelectedIndex = DataTable(3657, TargetRec1)
        frmKaiko.txt6(1).Text = DataTable(3658, TargetRec1)
        frmKaiko.txt7(1).Text = DataTable(3659, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex2(TargetRec1) = -1
        End If
        ' From here on, the lists with suffix 2 feed control index 1. This off-by-one pairing
        ' holds for all six entries.
        frmKaiko.cboDayOpenTime(1).SelectedIndex = kaikoubu.KDOTIndex2(TargetRec1)

        If kaikoubu.KDCTIndex2(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboDayCloseTime(1).SelectedIndex = kaikoubu.KDCTIndex2(TargetRec1)

        If kaikoubu.KEOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboEndOpenTime(1).SelectedIndex = kaikoubu.KEOTIndex2(TargetRec1)

        If kaikoubu.KECTIndex2(TargetRec1) = -1 Then
            kaikoubu.KECTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboEndCloseTime(1).SelectedIndex = kaikoubu.KECTIndex2(TargetRec1)

        ' Entries after the first have no separate heading for the Saturday group. The order is
        ' unchanged: open, close, end open, end close.
        If kaikoubu.KSatDOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSatOpenTime(1).SelectedIndex = kaikoubu.KSatDOTIndex2(TargetRec1)

        If kaikoubu.KSatCTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(1).SelectedIndex = kaikoubu.KSatCTIndex2(TargetRec1)

        If kaikoubu.KSatEOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndOpenTime(1).SelectedIndex = kaikoubu.KSatEOTIndex2(TargetRec1)

        If kaikoubu.KSatECTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndCloseTime(1).SelectedIndex = kaikoubu.KSatECTIndex2(TargetRec1)


        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex2(TargetRec1) = -1
        End If
        ' The Sunday selections for entry 1 follow the same list-to-combo pairing as entry 0.
        frmKaiko.cboSunOpenTime(1).SelectedIndex = kaikoubu.KSunDOTIndex2(TargetRec1)

        If kaikoubu.KSunCTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(1).SelectedIndex = kaikoubu.KSunCTIndex2(TargetRec1)

        If kaikoubu.KSunEOTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(1).SelectedIndex = kaikoubu.KSunEOTIndex2(TargetRec1)

        If kaikoubu.KSunECTIndex2(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex2(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndCloseTime(1).SelectedIndex = kaikoubu.KSunECTIndex2(TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(2).SelectedIndex = DataTable(3664, TargetRec1)
        ' Entry 2 starts at 3646 + 18 = 3664, so this txt2 reads column 3665 and the cboKage below
        ' reads 3666.
        frmKaiko.txt2(2).Text = DataTable(3665, TargetRec1)
        frmKaiko.cboKage(2).SelectedIndex = DataTable(3666, TargetRec1)
        frmKaiko.txt6(2).Text = DataTable(3667, TargetRec1)
        frmKaiko.txt7(2).Text = DataTable(3668, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex3(TargetRec1) = -1
        End If
        ' The lists with suffix 3 drive control index 2.
        frmKaiko.cboDayOpenTime(2).SelectedIndex = kaikoubu.KDOTIndex3(TargetRec1)

        If kaikoubu.KDCTIndex3(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboDayCloseTime(2).SelectedIndex = kaikoubu.KDCTIndex3(TargetRec1)

        If kaikoubu.KEOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboEndOpenTime(2).SelectedIndex = kaikoubu.KEOTIndex3(TargetRec1)

        If kaikoubu.KECTIndex3(TargetRec1) = -1 Then
            kaikoubu.KECTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboEndCloseTime(2).SelectedIndex = kaikoubu.KECTIndex3(TargetRec1)

        If kaikoubu.KSatDOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSatOpenTime(2).SelectedIndex = kaikoubu.KSatDOTIndex3(TargetRec1)

        If kaikoubu.KSatCTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(2).SelectedIndex = kaikoubu.KSatCTIndex3(TargetRec1)

        If kaikoubu.KSatEOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndOpenTime(2).SelectedIndex = kaikoubu.KSatEOTIndex3(TargetRec1)

        If kaikoubu.KSatECTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndCloseTime(2).SelectedIndex = kaikoubu.KSatECTIndex3(TargetRec1)


        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSunOpenTime(2).SelectedIndex = kaikoubu.KSunDOTIndex3(TargetRec1)

        If kaikoubu.KSunCTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(2).SelectedIndex = kaikoubu.KSunCTIndex3(TargetRec1)

        If kaikoubu.KSunEOTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(2).SelectedIndex = kaikoubu.KSunEOTIndex3(TargetRec1)

        If kaikoubu.KSunECTIndex3(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex3(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndCloseTime(2).SelectedIndex = kaikoubu.KSunECTIndex3(TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(3).SelectedIndex = DataTable(3673, TargetRec1)
        ' Entry 3 starts at 3646 + 27 = 3673, so this field reads column 3674.
        frmKaiko.txt2(3).Text = DataTable(3674, TargetRec1)
        frmKaiko.cboKage(3).SelectedIndex = DataTable(3675, TargetRec1)
        frmKaiko.txt6(3).Text = DataTable(3676, TargetRec1)
        frmKaiko.txt7(3).Text = DataTable(3677, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex4(TargetRec1) = -1
        End If
        ' The lists with suffix 4 drive control index 3.
        frmKaiko.cboDayOpenTime(3).SelectedIndex = kaikoubu.KDOTIndex4(TargetRec1)

        If kaikoubu.KDCTIndex4(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboDayCloseTime(3).SelectedIndex = kaikoubu.KDCTIndex4(TargetRec1)

        If kaikoubu.KEOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboEndOpenTime(3).SelectedIndex = kaikoubu.KEOTIndex4(TargetRec1)

        If kaikoubu.KECTIndex4(TargetRec1) = -1 Then
            kaikoubu.KECTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboEndCloseTime(3).SelectedIndex = kaikoubu.KECTIndex4(TargetRec1)

        If kaikoubu.KSatDOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSatOpenTime(3).SelectedIndex = kaikoubu.KSatDOTIndex4(TargetRec1)

        If kaikoubu.KSatCTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(3).SelectedIndex = kaikoubu.KSatCTIndex4(TargetRec1)

        If kaikoubu.KSatEOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndOpenTime(3).SelectedIndex = kaikoubu.KSatEOTIndex4(TargetRec1)

        If kaikoubu.KSatECTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndCloseTime(3).SelectedIndex = kaikoubu.KSatECTIndex4(TargetRec1)


        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSunOpenTime(3).SelectedIndex = kaikoubu.KSunDOTIndex4(TargetRec1)

        If kaikoubu.KSunCTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(3).SelectedIndex = kaikoubu.KSunCTIndex4(TargetRec1)

        If kaikoubu.KSunEOTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(3).SelectedIndex = kaikoubu.KSunEOTIndex4(TargetRec1)

        If kaikoubu.KSunECTIndex4(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex4(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndCloseTime(3).SelectedIndex = kaikoubu.KSunECTIndex4(TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(4).SelectedIndex = DataTable(3682, TargetRec1)
        ' Entry 4 starts at 3646 + 36 = 3682, so this field reads column 3683.
        frmKaiko.txt2(4).Text = DataTable(3683, TargetRec1)
        frmKaiko.cboKage(4).SelectedIndex = DataTable(3684, TargetRec1)
        frmKaiko.txt6(4).Text = DataTable(3685, TargetRec1)
        frmKaiko.txt7(4).Text = DataTable(3686, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex5(TargetRec1) = -1
        End If
        ' The lists with suffix 5 drive control index 4.
        frmKaiko.cboDayOpenTime(4).SelectedIndex = kaikoubu.KDOTIndex5(TargetRec1)

        If kaikoubu.KDCTIndex5(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboDayCloseTime(4).SelectedIndex = kaikoubu.KDCTIndex5(TargetRec1)

        If kaikoubu.KEOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboEndOpenTime(4).SelectedIndex = kaikoubu.KEOTIndex5(TargetRec1)

        If kaikoubu.KECTIndex5(TargetRec1) = -1 Then
            kaikoubu.KECTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboEndCloseTime(4).SelectedIndex = kaikoubu.KECTIndex5(TargetRec1)

        If kaikoubu.KSatDOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSatOpenTime(4).SelectedIndex = kaikoubu.KSatDOTIndex5(TargetRec1)

        If kaikoubu.KSatCTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(4).SelectedIndex = kaikoubu.KSatCTIndex5(TargetRec1)

        If kaikoubu.KSatEOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndOpenTime(4).SelectedIndex = kaikoubu.KSatEOTIndex5(TargetRec1)

        If kaikoubu.KSatECTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndCloseTime(4).SelectedIndex = kaikoubu.KSatECTIndex5(TargetRec1)

        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex5(TargetRec1) = -1
        End If
        ' The Sunday group for entry 4 has the same four steps. An exception here leaves entry 5
        ' untouched.
        frmKaiko.cboSunOpenTime(4).SelectedIndex = kaikoubu.KSunDOTIndex5(TargetRec1)

        If kaikoubu.KSunCTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(4).SelectedIndex = kaikoubu.KSunCTIndex5(TargetRec1)

        If kaikoubu.KSunEOTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(4).SelectedIndex = kaikoubu.KSunEOTIndex5(TargetRec1)

        If kaikoubu.KSunECTIndex5(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex5(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndCloseTime(4).SelectedIndex = kaikoubu.KSunECTIndex5(TargetRec1)
        '///////////////////////////////////////////////////
        frmKaiko.cmbKaiko(5).SelectedIndex = DataTable(3691, TargetRec1)
        ' Entry 5 is the last block. It starts at 3646 + 45 = 3691, and its final field reads
        ' column 3695, four columns before the count at 3700.
        frmKaiko.txt2(5).Text = DataTable(3692, TargetRec1)
        frmKaiko.cboKage(5).SelectedIndex = DataTable(3693, TargetRec1)
        frmKaiko.txt6(5).Text = DataTable(3694, TargetRec1)
        frmKaiko.txt7(5).Text = DataTable(3695, TargetRec1)
        '//月曜日////////////////////////////////////////////
        If kaikoubu.KDOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KDOTIndex6(TargetRec1) = -1
        End If
        ' The lists with suffix 6 drive control index 5, the highest index that any control array
        ' is expected to have.
        frmKaiko.cboDayOpenTime(5).SelectedIndex = kaikoubu.KDOTIndex6(TargetRec1)

        If kaikoubu.KDCTIndex6(TargetRec1) = -1 Then
            kaikoubu.KDCTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboDayCloseTime(5).SelectedIndex = kaikoubu.KDCTIndex6(TargetRec1)

        If kaikoubu.KEOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KEOTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboEndOpenTime(5).SelectedIndex = kaikoubu.KEOTIndex6(TargetRec1)

        If kaikoubu.KECTIndex6(TargetRec1) = -1 Then
            kaikoubu.KECTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboEndCloseTime(5).SelectedIndex = kaikoubu.KECTIndex6(TargetRec1)

        If kaikoubu.KSatDOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSatDOTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSatOpenTime(5).SelectedIndex = kaikoubu.KSatDOTIndex6(TargetRec1)

        If kaikoubu.KSatCTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSatCTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSatCloseTime(5).SelectedIndex = kaikoubu.KSatCTIndex6(TargetRec1)

        If kaikoubu.KSatEOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSatEOTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSatEndOpenTime(5).SelectedIndex = kaikoubu.KSatEOTIndex6(TargetRec1)

        If kaikoubu.KSatECTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSatECTIndex6(TargetRec1) = -1
        End If
        ' This is the last Saturday selection in the method. Only entry 5's Sunday group and the
        ' count remain to be written.
        frmKaiko.cboSatEndCloseTime(5).SelectedIndex = kaikoubu.KSatECTIndex6(TargetRec1)

        '//日曜日////////////////////////////////////////////
        If kaikoubu.KSunDOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSunDOTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSunOpenTime(5).SelectedIndex = kaikoubu.KSunDOTIndex6(TargetRec1)

        If kaikoubu.KSunCTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSunCTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSunCloseTime(5).SelectedIndex = kaikoubu.KSunCTIndex6(TargetRec1)

        If kaikoubu.KSunEOTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSunEOTIndex6(TargetRec1) = -1
        End If
        frmKaiko.cboSunEndOpenTime(5).SelectedIndex = kaikoubu.KSunEOTIndex6(TargetRec1)

        If kaikoubu.KSunECTIndex6(TargetRec1) = -1 Then
            kaikoubu.KSunECTIndex6(TargetRec1) = -1
        End If
        ' This is the last time selection set in the method. Any SelectedIndexChanged handler it
        ' triggers runs before the count is written again below.
        frmKaiko.cboSunEndCloseTime(5).SelectedIndex = kaikoubu.KSunECTIndex6(TargetRec1)


        ' The count is written again after all selections are set, so its final text is always
        ' DataTable column 3700 for this record, whatever ran in between.
        frmKaiko.Text1.Text = DataTable(3700, TargetRec1)
    End Sub
End Class
