Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies one stored record into frmJintai1: five text fields and twelve time combos for each
    ''' of twelve entries, then the flexible-hours text. TargetRec1 picks the record and must be a
    ''' valid second index of DataTable and a valid index of every JxxIndexN array, or the read
    ''' throws.
    ''' </summary>
    Public Sub GetJintai1Data()

        ' Nothing here catches errors, so an exception partway through leaves the earlier entries
        ' updated and the later ones still showing their previous values.
        With (frmJintai1)


            '4/22仕様変更=======================================================================

            .txt1.Item(0).Text = DataTable(795, TargetRec1)
            ' The columns run without a gap, but the text boxes jump from txt2 to txt5. That puts
            ' each block's third column, 797 for entry 0, into txt5, and this method never writes
            ' txt3 or txt4.
            .txt2.Item(0).Text = DataTable(796, TargetRec1)
            ' Setting a TextBox's Text raises TextChanged when the value differs from what the box
            ' already shows. Any such handler therefore runs partway through the fill, while later
            ' text boxes and combos still show the previous record.
            .txt5.Item(0).Text = DataTable(797, TargetRec1)
            ' If DataTable holds values that are not String, Option Strict Off lets each of these
            ' assignments convert them at run time. A value with no string conversion throws
            ' InvalidCastException on its own line.
            .txt6.Item(0).Text = DataTable(798, TargetRec1)
            ' txt7 takes the fifth column of the block, 795 + 4 = 799 here. Columns 800 and 801
            ' are then passed over, and the next entry's reads resume at 802.
            .txt7.Item(0).Text = DataTable(799, TargetRec1)

            '平日勤務時間
            .cboJDayInTime(0).SelectedIndex = JDITIndex1(TargetRec1)
            ' SelectedIndex accepts -1, which clears the selection, or 0 to Items.Count - 1. Any
            ' other stored value throws ArgumentOutOfRangeException. Each combo's item list must
            ' therefore already be loaded, in the same order used when the index was saved.
            .cboJDayOutTime(0).SelectedIndex = JDOTIndex1(TargetRec1)
            ' Setting SelectedIndex raises SelectedIndexChanged whenever the value changes, so any
            ' handler on these combos runs during this fill, and earlier combos already hold their
            ' new values when it does.
            .cboJEndInTime(0).SelectedIndex = JEITIndex1(TargetRec1)
            ' Every combo read uses TargetRec1 as its only subscript, so the time selections come
            ' from the separate index arrays and never from DataTable. The DataTable column layout
            ' does not shift them.
            .cboJEndOutTime(0).SelectedIndex = JEOTIndex1(TargetRec1)
            ' Take a SelectedIndexChanged handler on cboJSatInTime(0). When it runs, it sees entry
            ' 0's day and end combos already set, while the Sunday combos of entry 0 and every
            ' later combo still hold the previous record's selection.
            .cboJSatInTime(0).SelectedIndex = JSatITIndex1(TargetRec1)
            .cboJSatOutTime(0).SelectedIndex = JSatOTIndex1(TargetRec1)
            .cboJSunInTime(0).SelectedIndex = JSunITIndex1(TargetRec1)
            .cboJSunOutTime(0).SelectedIndex = JSunOTIndex1(TargetRec1)
            ' The Saturday and Sunday end-time combos read arrays of their own, separate from the
            ' Saturday and Sunday start-time arrays. Each pair of in and out times can come out of
            ' step only if those arrays were stored out of step.
            .cboJSatEndInTime(0).SelectedIndex = JSatEITIndex1(TargetRec1)
            .cboJSatEndOutTime(0).SelectedIndex = JSatEOTIndex1(TargetRec1)
            .cboJSunEndInTime(0).SelectedIndex = JSunEITIndex1(TargetRec1)
            ' Twelve fields times twelve entries makes 144 combo assignments, each reading a
            ' different array. If any one array's upper bound is below TargetRec1, the fill stops
            ' at that combo.
            .cboJSunEndOutTime(0).SelectedIndex = JSunEOTIndex1(TargetRec1)

            ' Each entry reads a block of seven columns starting at 795 + 7 * n for entry n, and
            ' only the first five are shown. Entry 1 starts at 795 + 7 = 802 and entry 3 starts at
            ' 795 + 21 = 816. Adding an entry or moving a field means shifting every later block.
            .txt1.Item(1).Text = DataTable(802, TargetRec1)
            ' Entry 1 puts 802 through 806 into the five text boxes and leaves 807 and 808 unread,
            ' so entry 2 begins at 809.
            .txt2.Item(1).Text = DataTable(803, TargetRec1)
            .txt5.Item(1).Text = DataTable(804, TargetRec1)
            .txt6.Item(1).Text = DataTable(805, TargetRec1)
            .txt7.Item(1).Text = DataTable(806, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(1).SelectedIndex = JDITIndex2(TargetRec1)
            ' Array suffixes count from 1 while control indices count from 0, so JDITIndex2 feeds
            ' cboJDayInTime(1) and JDITIndex12 feeds cboJDayInTime(11).
            .cboJDayOutTime(1).SelectedIndex = JDOTIndex2(TargetRec1)
            ' Control index 1 pairs with suffix 2 for every field in this block. Putting a
            ' suffix-1 array here would show entry 0's time in entry 1's row.
            .cboJEndInTime(1).SelectedIndex = JEITIndex2(TargetRec1)
            .cboJEndOutTime(1).SelectedIndex = JEOTIndex2(TargetRec1)
            .cboJSatInTime(1).SelectedIndex = JSatITIndex2(TargetRec1)
            .cboJSatOutTime(1).SelectedIndex = JSatOTIndex2(TargetRec1)
            .cboJSunInTime(1).SelectedIndex = JSunITIndex2(TargetRec1)
            .cboJSunOutTime(1).SelectedIndex = JSunOTIndex2(TargetRec1)
            .cboJSatEndInTime(1).SelectedIndex = JSatEITIndex2(TargetRec1)
            .cboJSatEndOutTime(1).SelectedIndex = JSatEOTIndex2(TargetRec1)
            .cboJSunEndInTime(1).SelectedIndex = JSunEITIndex2(TargetRec1)
            .cboJSunEndOutTime(1).SelectedIndex = JSunEOTIndex2(TargetRec1)

            ' Entry 2 starts at 795 + 14 = 809 and ends at 813 for txt7.
            .txt1.Item(2).Text = DataTable(809, TargetRec1)
            .txt2.Item(2).Text = DataTable(810, TargetRec1)
            .txt5.Item(2).Text = DataTable(811, TargetRec1)
            .txt6.Item(2).Text = DataTable(812, TargetRec1)
            .txt7.Item(2).Text = DataTable(813, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(2).SelectedIndex = JDITIndex3(TargetRec1)
            .cboJDayOutTime(2).SelectedIndex = JDOTIndex3(TargetRec1)
            .cboJEndInTime(2).SelectedIndex = JEITIndex3(TargetRec1)
            ' If cboJEndOutTime(2) holds fewer items than the stored index needs, the exception
            ' stops the fill here. By then entry 2's five text boxes and first three combos
            ' already show the new record.
            .cboJEndOutTime(2).SelectedIndex = JEOTIndex3(TargetRec1)
            .cboJSatInTime(2).SelectedIndex = JSatITIndex3(TargetRec1)
            .cboJSatOutTime(2).SelectedIndex = JSatOTIndex3(TargetRec1)
            .cboJSunInTime(2).SelectedIndex = JSunITIndex3(TargetRec1)
            .cboJSunOutTime(2).SelectedIndex = JSunOTIndex3(TargetRec1)
            .cboJSatEndInTime(2).SelectedIndex = JSatEITIndex3(TargetRec1)
            .cboJSatEndOutTime(2).SelectedIndex = JSatEOTIndex3(TargetRec1)
            .cboJSunEndInTime(2).SelectedIndex = JSunEITIndex3(TargetRec1)
            .cboJSunEndOutTime(2).SelectedIndex = JSunEOTIndex3(TargetRec1)

            .txt1.Item(3).Text = DataTable(816, TargetRec1)
            .txt2.Item(3).Text = DataTable(817, TargetRec1)
            .txt5.Item(3).Text = DataTable(818, TargetRec1)
            .txt6.Item(3).Text = DataTable(819, TargetRec1)
            ' The fifth column of the block follows 795 + 7n + 4, which is 820 for n = 3.
            .txt7.Item(3).Text = DataTable(820, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(3).SelectedIndex = JDITIndex4(TargetRec1)
            .cboJDayOutTime(3).SelectedIndex = JDOTIndex4(TargetRec1)
            .cboJEndInTime(3).SelectedIndex = JEITIndex4(TargetRec1)
            .cboJEndOutTime(3).SelectedIndex = JEOTIndex4(TargetRec1)
            .cboJSatInTime(3).SelectedIndex = JSatITIndex4(TargetRec1)
            .cboJSatOutTime(3).SelectedIndex = JSatOTIndex4(TargetRec1)
            .cboJSunInTime(3).SelectedIndex = JSunITIndex4(TargetRec1)
            .cboJSunOutTime(3).SelectedIndex = JSunOTIndex4(TargetRec1)
            .cboJSatEndInTime(3).SelectedIndex = JSatEITIndex4(TargetRec1)
            .cboJSatEndOutTime(3).SelectedIndex = JSatEOTIndex4(TargetRec1)
            .cboJSunEndInTime(3).SelectedIndex = JSunEITIndex4(TargetRec1)
            .cboJSunEndOutTime(3).SelectedIndex = JSunEOTIndex4(TargetRec1)

            ' Entry 4 covers 823 to 827. If txt1 has no item at index 4, this read throws before
            ' any of entry 4's combos change.
            .txt1.Item(4).Text = DataTable(823, TargetRec1)
            .txt2.Item(4).Text = DataTable(824, TargetRec1)
            .txt5.Item(4).Text = DataTable(825, TargetRec1)
            .txt6.Item(4).Text = DataTable(826, TargetRec1)
            .txt7.Item(4).Text = DataTable(827, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(4).SelectedIndex = JDITIndex5(TargetRec1)
            ' Nothing here compares an in index with its out index, so an out time earlier than
            ' its in time is shown exactly as it was stored.
            .cboJDayOutTime(4).SelectedIndex = JDOTIndex5(TargetRec1)
            .cboJEndInTime(4).SelectedIndex = JEITIndex5(TargetRec1)
            .cboJEndOutTime(4).SelectedIndex = JEOTIndex5(TargetRec1)
            .cboJSatInTime(4).SelectedIndex = JSatITIndex5(TargetRec1)
            .cboJSatOutTime(4).SelectedIndex = JSatOTIndex5(TargetRec1)
            .cboJSunInTime(4).SelectedIndex = JSunITIndex5(TargetRec1)
            .cboJSunOutTime(4).SelectedIndex = JSunOTIndex5(TargetRec1)
            .cboJSatEndInTime(4).SelectedIndex = JSatEITIndex5(TargetRec1)
            .cboJSatEndOutTime(4).SelectedIndex = JSatEOTIndex5(TargetRec1)
            .cboJSunEndInTime(4).SelectedIndex = JSunEITIndex5(TargetRec1)
            .cboJSunEndOutTime(4).SelectedIndex = JSunEOTIndex5(TargetRec1)

            ' Entry 5 starts at 795 + 35 = 830 and runs to 834.
            .txt1.Item(5).Text = DataTable(830, TargetRec1)
            .txt2.Item(5).Text = DataTable(831, TargetRec1)
            .txt5.Item(5).Text = DataTable(832, TargetRec1)
            .txt6.Item(5).Text = DataTable(833, TargetRec1)
            .txt7.Item(5).Text = DataTable(834, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(5).SelectedIndex = JDITIndex6(TargetRec1)
            .cboJDayOutTime(5).SelectedIndex = JDOTIndex6(TargetRec1)
            .cboJEndInTime(5).SelectedIndex = JEITIndex6(TargetRec1)
            .cboJEndOutTime(5).SelectedIndex = JEOTIndex6(TargetRec1)
            .cboJSatInTime(5).SelectedIndex = JSatITIndex6(TargetRec1)
            .cboJSatOutTime(5).SelectedIndex = JSatOTIndex6(TargetRec1)
            .cboJSunInTime(5).SelectedIndex = JSunITIndex6(TargetRec1)
            .cboJSunOutTime(5).SelectedIndex = JSunOTIndex6(TargetRec1)
            .cboJSatEndInTime(5).SelectedIndex = JSatEITIndex6(TargetRec1)
            .cboJSatEndOutTime(5).SelectedIndex = JSatEOTIndex6(TargetRec1)
            .cboJSunEndInTime(5).SelectedIndex = JSunEITIndex6(TargetRec1)
            .cboJSunEndOutTime(5).SelectedIndex = JSunEOTIndex6(TargetRec1)

            ' Entry 6 starts at 795 + 42 = 837. Its unread sixth and seventh columns are 842 and
            ' 843.
            .txt1.Item(6).Text = DataTable(837, TargetRec1)
            .txt2.Item(6).Text = DataTable(838, TargetRec1)
            .txt5.Item(6).Text = DataTable(839, TargetRec1)
            .txt6.Item(6).Text = DataTable(840, TargetRec1)
            .txt7.Item(6).Text = DataTable(841, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(6).SelectedIndex = JDITIndex7(TargetRec1)
            ' The With block evaluates frmJintai1 once, so every assignment inside it goes to that
            ' one form instance. This holds even if frmJintai1 is reassigned while the fill is
            ' running.
            .cboJDayOutTime(6).SelectedIndex = JDOTIndex7(TargetRec1)
            .cboJEndInTime(6).SelectedIndex = JEITIndex7(TargetRec1)
            .cboJEndOutTime(6).SelectedIndex = JEOTIndex7(TargetRec1)
            .cboJSatInTime(6).SelectedIndex = JSatITIndex7(TargetRec1)
            .cboJSatOutTime(6).SelectedIndex = JSatOTIndex7(TargetRec1)
            .cboJSunInTime(6).SelectedIndex = JSunITIndex7(TargetRec1)
            .cboJSunOutTime(6).SelectedIndex = JSunOTIndex7(TargetRec1)
            .cboJSatEndInTime(6).SelectedIndex = JSatEITIndex7(TargetRec1)
            .cboJSatEndOutTime(6).SelectedIndex = JSatEOTIndex7(TargetRec1)
            .cboJSunEndInTime(6).SelectedIndex = JSunEITIndex7(TargetRec1)
            .cboJSunEndOutTime(6).SelectedIndex = JSunEOTIndex7(TargetRec1)

            ' Entry 7 starts at 795 + 49 = 844 and ends at 848.
            .txt1.Item(7).Text = DataTable(844, TargetRec1)
            .txt2.Item(7).Text = DataTable(845, TargetRec1)
            .txt5.Item(7).Text = DataTable(846, TargetRec1)
            .txt6.Item(7).Text = DataTable(847, TargetRec1)
            .txt7.Item(7).Text = DataTable(848, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(7).SelectedIndex = JDITIndex8(TargetRec1)
            .cboJDayOutTime(7).SelectedIndex = JDOTIndex8(TargetRec1)
            .cboJEndInTime(7).SelectedIndex = JEITIndex8(TargetRec1)
            .cboJEndOutTime(7).SelectedIndex = JEOTIndex8(TargetRec1)
            .cboJSatInTime(7).SelectedIndex = JSatITIndex8(TargetRec1)
            .cboJSatOutTime(7).SelectedIndex = JSatOTIndex8(TargetRec1)
            .cboJSunInTime(7).SelectedIndex = JSunITIndex8(TargetRec1)
            .cboJSunOutTime(7).SelectedIndex = JSunOTIndex8(TargetRec1)
            .cboJSatEndInTime(7).SelectedIndex = JSatEITIndex8(TargetRec1)
            .cboJSatEndOutTime(7).SelectedIndex = JSatEOTIndex8(TargetRec1)
            .cboJSunEndInTime(7).SelectedIndex = JSunEITIndex8(TargetRec1)
            .cboJSunEndOutTime(7).SelectedIndex = JSunEOTIndex8(TargetRec1)

            ' Entry 8 starts at 795 + 56 = 851 and ends at 855.
            .txt1.Item(8).Text = DataTable(851, TargetRec1)
            .txt2.Item(8).Text = DataTable(852, TargetRec1)
            .txt5.Item(8).Text = DataTable(853, TargetRec1)
            .txt6.Item(8).Text = DataTable(854, TargetRec1)
            .txt7.Item(8).Text = DataTable(855, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(8).SelectedIndex = JDITIndex9(TargetRec1)
            .cboJDayOutTime(8).SelectedIndex = JDOTIndex9(TargetRec1)
            .cboJEndInTime(8).SelectedIndex = JEITIndex9(TargetRec1)
            .cboJEndOutTime(8).SelectedIndex = JEOTIndex9(TargetRec1)
            .cboJSatInTime(8).SelectedIndex = JSatITIndex9(TargetRec1)
            .cboJSatOutTime(8).SelectedIndex = JSatOTIndex9(TargetRec1)
            .cboJSunInTime(8).SelectedIndex = JSunITIndex9(TargetRec1)
            .cboJSunOutTime(8).SelectedIndex = JSunOTIndex9(TargetRec1)
            .cboJSatEndInTime(8).SelectedIndex = JSatEITIndex9(TargetRec1)
            .cboJSatEndOutTime(8).SelectedIndex = JSatEOTIndex9(TargetRec1)
            .cboJSunEndInTime(8).SelectedIndex = JSunEITIndex9(TargetRec1)
            .cboJSunEndOutTime(8).SelectedIndex = JSunEOTIndex9(TargetRec1)

            ' Entry 9 starts at 795 + 63 = 858. From here control index 9 pairs with array suffix
            ' 10, the first two-digit suffix.
            .txt1.Item(9).Text = DataTable(858, TargetRec1)
            .txt2.Item(9).Text = DataTable(859, TargetRec1)
            .txt5.Item(9).Text = DataTable(860, TargetRec1)
            .txt6.Item(9).Text = DataTable(861, TargetRec1)
            .txt7.Item(9).Text = DataTable(862, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(9).SelectedIndex = JDITIndex10(TargetRec1)
            .cboJDayOutTime(9).SelectedIndex = JDOTIndex10(TargetRec1)
            .cboJEndInTime(9).SelectedIndex = JEITIndex10(TargetRec1)
            .cboJEndOutTime(9).SelectedIndex = JEOTIndex10(TargetRec1)
            .cboJSatInTime(9).SelectedIndex = JSatITIndex10(TargetRec1)
            .cboJSatOutTime(9).SelectedIndex = JSatOTIndex10(TargetRec1)
            .cboJSunInTime(9).SelectedIndex = JSunITIndex10(TargetRec1)
            .cboJSunOutTime(9).SelectedIndex = JSunOTIndex10(TargetRec1)
            .cboJSatEndInTime(9).SelectedIndex = JSatEITIndex10(TargetRec1)
            .cboJSatEndOutTime(9).SelectedIndex = JSatEOTIndex10(TargetRec1)
            .cboJSunEndInTime(9).SelectedIndex = JSunEITIndex10(TargetRec1)
            .cboJSunEndOutTime(9).SelectedIndex = JSunEOTIndex10(TargetRec1)

            ' Entry 10 starts at 795 + 70 = 865 and runs through 869. The last block begins right
            ' after its two unread columns.
            .txt1.Item(10).Text = DataTable(865, TargetRec1)
            .txt2.Item(10).Text = DataTable(866, TargetRec1)
            .txt5.Item(10).Text = DataTable(867, TargetRec1)
            .txt6.Item(10).Text = DataTable(868, TargetRec1)
            .txt7.Item(10).Text = DataTable(869, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(10).SelectedIndex = JDITIndex11(TargetRec1)
            .cboJDayOutTime(10).SelectedIndex = JDOTIndex11(TargetRec1)
            .cboJEndInTime(10).SelectedIndex = JEITIndex11(TargetRec1)
            .cboJEndOutTime(10).SelectedIndex = JEOTIndex11(TargetRec1)
            .cboJSatInTime(10).SelectedIndex = JSatITIndex11(TargetRec1)
            .cboJSatOutTime(10).SelectedIndex = JSatOTIndex11(TargetRec1)
            .cboJSunInTime(10).SelectedIndex = JSunITIndex11(TargetRec1)
            .cboJSunOutTime(10).SelectedIndex = JSunOTIndex11(TargetRec1)
            .cboJSatEndInTime(10).SelectedIndex = JSatEITIndex11(TargetRec1)
            .cboJSatEndOutTime(10).SelectedIndex = JSatEOTIndex11(TargetRec1)
            .cboJSunEndInTime(10).SelectedIndex = JSunEITIndex11(TargetRec1)
            .cboJSunEndOutTime(10).SelectedIndex = JSunEOTIndex11(TargetRec1)

            ' Entry 11 is the last block, covering columns 795 + 77 = 872 through 876. The txt and
            ' cbo control arrays must all hold an item at index 11. The flexible-hours text that
            ' follows comes from column 1101, outside these blocks.
            .txt1.Item(11).Text = DataTable(872, TargetRec1)
            ' The last block finishes at 876. Columns 877 and 878 would be its sixth and seventh
            ' columns and are not read, and no column from 877 to 1100 is read anywhere in this
            ' method.
            .txt2.Item(11).Text = DataTable(873, TargetRec1)
            .txt5.Item(11).Text = DataTable(874, TargetRec1)
            .txt6.Item(11).Text = DataTable(875, TargetRec1)
            .txt7.Item(11).Text = DataTable(876, TargetRec1)
            '平日勤務時間
            .cboJDayInTime(11).SelectedIndex = JDITIndex12(TargetRec1)
            ' All twelve of entry 11's index arrays, suffix 12, must have an upper bound of at
            ' least TargetRec1, exactly like the arrays of the earlier entries.
            .cboJDayOutTime(11).SelectedIndex = JDOTIndex12(TargetRec1)
            .cboJEndInTime(11).SelectedIndex = JEITIndex12(TargetRec1)
            .cboJEndOutTime(11).SelectedIndex = JEOTIndex12(TargetRec1)
            .cboJSatInTime(11).SelectedIndex = JSatITIndex12(TargetRec1)
            .cboJSatOutTime(11).SelectedIndex = JSatOTIndex12(TargetRec1)
            .cboJSunInTime(11).SelectedIndex = JSunITIndex12(TargetRec1)
            .cboJSunOutTime(11).SelectedIndex = JSunOTIndex12(TargetRec1)
            .cboJSatEndInTime(11).SelectedIndex = JSatEITIndex12(TargetRec1)
            .cboJSatEndOutTime(11).SelectedIndex = JSatEOTIndex12(TargetRec1)
            ' A stored -1 in any index array clears that combo's selection instead of throwing.
            ' Any other value outside 0 to Items.Count - 1 throws.
            .cboJSunEndInTime(11).SelectedIndex = JSunEITIndex12(TargetRec1)
            ' Field order within each entry matches across all twelve blocks: day in/out, end
            ' in/out, Saturday in/out, Sunday in/out, Saturday end in/out, Sunday end in/out. A
            ' new time field has to be added to every block and to its own twelve index arrays.
            .cboJSunEndOutTime(11).SelectedIndex = JSunEOTIndex12(TargetRec1)

            'フレックス表示文字列の移し替え 2016.4.22===============================================
            .Text1.Text = DataTable(1101, TargetRec1)

        End With

    End Sub
End Class
