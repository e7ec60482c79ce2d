' Copies one fixed-width text record, held in Bui, into the next free slot of a column of the
' shared DataTable, with the column chosen by SpaceDataKazu. Each call adds one to that column's
' counter in JintaiKazu, and the new count picks which group of DataTable rows and which numbered
' index arrays receive the fields. The caller must load Bui and BuiNumber before every call,
' because each call consumes them for exactly one slot. Four of the numeric fields are also turned
' into shifted indexes, with -1 marking a blank field. Slots run from 1 to 12 only.
Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Works entirely on form-level state and takes no arguments. It reads Bui, BuiNumber and
    ''' SpaceDataKazu, and writes into DataTable, JintaiKazu and the JDIT, JDOT, JEIT and JEOT index
    ''' arrays for the current column. Because the slot number comes from a running counter, calling
    ''' it twice with the same Bui stores the same record in two slots. Nothing here clears the
    ''' counter, so the slot numbering carries on across calls until other code resets JintaiKazu.
    ''' </summary>
    Public Sub Jintai()
        ' The increment happens before any range check. A thirteenth call still raises the count
        ' to 13 and records it in row 1101, but no branch below matches, so that record's fields
        ' are dropped silently.
        JintaiKazu(SpaceDataKazu) = JintaiKazu(SpaceDataKazu) + 1
        ' Row 1101 mirrors the counter, so it holds the number of records accepted into this
        ' column, counting calls past twelve.
        DataTable(1101, SpaceDataKazu) = JintaiKazu(SpaceDataKazu)
        ' This flag is set to "1" on every call, whatever the slot number, and also when the count
        ' has passed 12.
        DataTable(1082, SpaceDataKazu) = "1"

        ' Slot n stores six values in the rows from 795 + 7*(n-1) to 801 + 7*(n-1). It stores its
        ' last two values in rows 879 + 2*(n-1) and 880 + 2*(n-1). For n = 1 that gives rows
        ' 795–801 and 879–880.
        If JintaiKazu(SpaceDataKazu) = 1 Then
            ' The first ten characters are copied as they are, with no trimming, so trailing
            ' spaces are kept in the table.
            DataTable(795, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Characters 11 to 17 of Bui are never copied. The second row of each slot takes
            ' BuiNumber instead, so a caller that changes Bui without refreshing BuiNumber stores
            ' a stale value here.
            DataTable(796, SpaceDataKazu) = BuiNumber
            ' From character 18 on, the record is read as eight fields of nine characters each.
            ' They start at 18, 27, 36, 45, 54, 63, 72, and the last one ends at character 80. For
            ' example, Mid(Bui, 27, 9) reads characters 27 to 35.
            DataTable(797, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(798, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(799, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' The fourth and later nine-character fields also drive the index arrays. Each one is
            ' stored as text first and then tested, so the table keeps the raw field even when the
            ' index is -1.
            DataTable(800, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' A field of spaces only counts as blank, also when Bui is too short to reach this
            ' column and Mid returns a shorter or empty string.
            If Trim(DataTable(800, SpaceDataKazu)) = "" Then
                JDITIndex1(SpaceDataKazu) = -1
            Else
                ' Val skips blanks and stops at the first character it cannot read, and the +1
                ' shifts the value up by one. A field of "        0" gives 1, "       -1" gives 0,
                ' and a non-blank field with no leading number, such as "abc", also gives 1. So a
                ' stored 1 cannot tell "0" apart from unreadable text.
                JDITIndex1(SpaceDataKazu) = Val(DataTable(800, SpaceDataKazu)) + 1
            End If
            ' The test and the shift work the same way as for the previous field: blank gives -1,
            ' otherwise the value read by Val plus one.
            DataTable(801, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(801, SpaceDataKazu)) = "" Then
                JDOTIndex1(SpaceDataKazu) = -1
            Else
                JDOTIndex1(SpaceDataKazu) = Val(DataTable(801, SpaceDataKazu)) + 1
            End If
            ' The two fields from character 63 onward are not stored next to the others. They go
            ' into the pair of rows from 879 upward, two rows per slot, so rows 879 to 902 hold
            ' this pair for all twelve slots.
            DataTable(879, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(879, SpaceDataKazu)) = "" Then
                JEITIndex1(SpaceDataKazu) = -1
            Else
                JEITIndex1(SpaceDataKazu) = Val(DataTable(879, SpaceDataKazu)) + 1
            End If
            ' This is the last field read, at characters 72 to 80. If Bui has fewer than 72
            ' characters, Mid returns an empty string, and JEOTIndex1 becomes -1.
            DataTable(880, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(880, SpaceDataKazu)) = "" Then
                JEOTIndex1(SpaceDataKazu) = -1
            Else
                JEOTIndex1(SpaceDataKazu) = Val(DataTable(880, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 2 Then
            ' For slot 2 the main group moves on by seven rows, to 802–808. The pair moves on by
            ' two rows, to 881–882. The field layout and the blank test are the same as in slot 1.
            DataTable(802, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(803, SpaceDataKazu) = BuiNumber
            DataTable(804, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(805, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(806, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' A field of spaces only, or a Bui too short to reach character 45, leaves JDITIndex2
            ' at -1, just as in slot 1.
            DataTable(807, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(807, SpaceDataKazu)) = "" Then
                JDITIndex2(SpaceDataKazu) = -1
            Else
                JDITIndex2(SpaceDataKazu) = Val(DataTable(807, SpaceDataKazu)) + 1
            End If
            ' The main group ends at 808, the seventh row of the block that starts at 802.
            DataTable(808, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(808, SpaceDataKazu)) = "" Then
                JDOTIndex2(SpaceDataKazu) = -1
            Else
                JDOTIndex2(SpaceDataKazu) = Val(DataTable(808, SpaceDataKazu)) + 1
            End If
            ' For slot 2 the pair is 879 + 2*1 = 881 and 882.
            DataTable(881, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(881, SpaceDataKazu)) = "" Then
                JEITIndex2(SpaceDataKazu) = -1
            Else
                JEITIndex2(SpaceDataKazu) = Val(DataTable(881, SpaceDataKazu)) + 1
            End If
            DataTable(882, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(882, SpaceDataKazu)) = "" Then
                JEOTIndex2(SpaceDataKazu) = -1
            Else
                JEOTIndex2(SpaceDataKazu) = Val(DataTable(882, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 3 Then
            ' For slot 3 the main group is 795 + 14 = 809 to 815, and the pair is 879 + 4 = 883
            ' and 884.
            DataTable(809, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(810, SpaceDataKazu) = BuiNumber
            DataTable(811, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(812, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(813, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(814, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(814, SpaceDataKazu)) = "" Then
                JDITIndex3(SpaceDataKazu) = -1
            Else
                JDITIndex3(SpaceDataKazu) = Val(DataTable(814, SpaceDataKazu)) + 1
            End If
            DataTable(815, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(815, SpaceDataKazu)) = "" Then
                JDOTIndex3(SpaceDataKazu) = -1
            Else
                JDOTIndex3(SpaceDataKazu) = Val(DataTable(815, SpaceDataKazu)) + 1
            End If
            ' A field such as "      1 2" has blanks inside it, which Val ignores, so it reads as
            ' 12 and is stored as index 13.
            DataTable(883, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(883, SpaceDataKazu)) = "" Then
                JEITIndex3(SpaceDataKazu) = -1
            Else
                JEITIndex3(SpaceDataKazu) = Val(DataTable(883, SpaceDataKazu)) + 1
            End If
            DataTable(884, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(884, SpaceDataKazu)) = "" Then
                JEOTIndex3(SpaceDataKazu) = -1
            Else
                JEOTIndex3(SpaceDataKazu) = Val(DataTable(884, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 4 Then
            ' For slot 4 the main group is rows 816–822 and the pair is rows 885–886.
            DataTable(816, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(817, SpaceDataKazu) = BuiNumber
            DataTable(818, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(819, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(820, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(821, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(821, SpaceDataKazu)) = "" Then
                JDITIndex4(SpaceDataKazu) = -1
            Else
                JDITIndex4(SpaceDataKazu) = Val(DataTable(821, SpaceDataKazu)) + 1
            End If
            DataTable(822, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(822, SpaceDataKazu)) = "" Then
                JDOTIndex4(SpaceDataKazu) = -1
            Else
                JDOTIndex4(SpaceDataKazu) = Val(DataTable(822, SpaceDataKazu)) + 1
            End If
            DataTable(885, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(885, SpaceDataKazu)) = "" Then
                JEITIndex4(SpaceDataKazu) = -1
            Else
                JEITIndex4(SpaceDataKazu) = Val(DataTable(885, SpaceDataKazu)) + 1
            End If
            DataTable(886, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(886, SpaceDataKazu)) = "" Then
                JEOTIndex4(SpaceDataKazu) = -1
            Else
                JEOTIndex4(SpaceDataKazu) = Val(DataTable(886, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 5 Then
            ' For slot 5 the main group is rows 823–829 and the pair is rows 887–888.
            DataTable(823, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(824, SpaceDataKazu) = BuiNumber
            DataTable(825, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(826, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(827, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(828, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(828, SpaceDataKazu)) = "" Then
                JDITIndex5(SpaceDataKazu) = -1
            Else
                JDITIndex5(SpaceDataKazu) = Val(DataTable(828, SpaceDataKazu)) + 1
            End If
            DataTable(829, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(829, SpaceDataKazu)) = "" Then
                JDOTIndex5(SpaceDataKazu) = -1
            Else
                JDOTIndex5(SpaceDataKazu) = Val(DataTable(829, SpaceDataKazu)) + 1
            End If
            DataTable(887, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(887, SpaceDataKazu)) = "" Then
                JEITIndex5(SpaceDataKazu) = -1
            Else
                JEITIndex5(SpaceDataKazu) = Val(DataTable(887, SpaceDataKazu)) + 1
            End If
            DataTable(888, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(888, SpaceDataKazu)) = "" Then
                JEOTIndex5(SpaceDataKazu) = -1
            Else
                JEOTIndex5(SpaceDataKazu) = Val(DataTable(888, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 6 Then
            ' For slot 6 the main group is rows 830–836 and the pair is rows 889–890.
            DataTable(830, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(831, SpaceDataKazu) = BuiNumber
            DataTable(832, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(833, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(834, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(835, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(835, SpaceDataKazu)) = "" Then
                JDITIndex6(SpaceDataKazu) = -1
            Else
                JDITIndex6(SpaceDataKazu) = Val(DataTable(835, SpaceDataKazu)) + 1
            End If
            DataTable(836, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(836, SpaceDataKazu)) = "" Then
                JDOTIndex6(SpaceDataKazu) = -1
            Else
                JDOTIndex6(SpaceDataKazu) = Val(DataTable(836, SpaceDataKazu)) + 1
            End If
            DataTable(889, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(889, SpaceDataKazu)) = "" Then
                JEITIndex6(SpaceDataKazu) = -1
            Else
                JEITIndex6(SpaceDataKazu) = Val(DataTable(889, SpaceDataKazu)) + 1
            End If
            DataTable(890, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(890, SpaceDataKazu)) = "" Then
                JEOTIndex6(SpaceDataKazu) = -1
            Else
                JEOTIndex6(SpaceDataKazu) = Val(DataTable(890, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 7 Then
            ' For slot 7 the main group is rows 837–843 and the pair is rows 891–892.
            DataTable(837, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(838, SpaceDataKazu) = BuiNumber
            DataTable(839, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(840, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(841, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(842, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(842, SpaceDataKazu)) = "" Then
                JDITIndex7(SpaceDataKazu) = -1
            Else
                JDITIndex7(SpaceDataKazu) = Val(DataTable(842, SpaceDataKazu)) + 1
            End If
            DataTable(843, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(843, SpaceDataKazu)) = "" Then
                JDOTIndex7(SpaceDataKazu) = -1
            Else
                JDOTIndex7(SpaceDataKazu) = Val(DataTable(843, SpaceDataKazu)) + 1
            End If
            DataTable(891, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(891, SpaceDataKazu)) = "" Then
                JEITIndex7(SpaceDataKazu) = -1
            Else
                JEITIndex7(SpaceDataKazu) = Val(DataTable(891, SpaceDataKazu)) + 1
            End If
            DataTable(892, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(892, SpaceDataKazu)) = "" Then
                JEOTIndex7(SpaceDataKazu) = -1
            Else
                JEOTIndex7(SpaceDataKazu) = Val(DataTable(892, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 8 Then
            ' For slot 8 the main group is rows 844–850 and the pair is rows 893–894.
            DataTable(844, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(845, SpaceDataKazu) = BuiNumber
            DataTable(846, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(847, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(848, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(849, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(849, SpaceDataKazu)) = "" Then
                JDITIndex8(SpaceDataKazu) = -1
            Else
                JDITIndex8(SpaceDataKazu) = Val(DataTable(849, SpaceDataKazu)) + 1
            End If
            DataTable(850, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(850, SpaceDataKazu)) = "" Then
                JDOTIndex8(SpaceDataKazu) = -1
            Else
                JDOTIndex8(SpaceDataKazu) = Val(DataTable(850, SpaceDataKazu)) + 1
            End If
            DataTable(893, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(893, SpaceDataKazu)) = "" Then
                JEITIndex8(SpaceDataKazu) = -1
            Else
                JEITIndex8(SpaceDataKazu) = Val(DataTable(893, SpaceDataKazu)) + 1
            End If
            DataTable(894, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(894, SpaceDataKazu)) = "" Then
                JEOTIndex8(SpaceDataKazu) = -1
            Else
                JEOTIndex8(SpaceDataKazu) = Val(DataTable(894, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 9 Then
            ' For slot 9 the main group is rows 851–857 and the pair is rows 895–896.
            DataTable(851, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(852, SpaceDataKazu) = BuiNumber
            DataTable(853, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(854, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(855, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(856, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(856, SpaceDataKazu)) = "" Then
                JDITIndex9(SpaceDataKazu) = -1
            Else
                JDITIndex9(SpaceDataKazu) = Val(DataTable(856, SpaceDataKazu)) + 1
            End If
            DataTable(857, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(857, SpaceDataKazu)) = "" Then
                JDOTIndex9(SpaceDataKazu) = -1
            Else
                JDOTIndex9(SpaceDataKazu) = Val(DataTable(857, SpaceDataKazu)) + 1
            End If
            DataTable(895, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(895, SpaceDataKazu)) = "" Then
                JEITIndex9(SpaceDataKazu) = -1
            Else
                JEITIndex9(SpaceDataKazu) = Val(DataTable(895, SpaceDataKazu)) + 1
            End If
            DataTable(896, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(896, SpaceDataKazu)) = "" Then
                JEOTIndex9(SpaceDataKazu) = -1
            Else
                JEOTIndex9(SpaceDataKazu) = Val(DataTable(896, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 10 Then
            ' For slot 10 the main group is rows 858–864 and the pair is rows 897–898.
            DataTable(858, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(859, SpaceDataKazu) = BuiNumber
            DataTable(860, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(861, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(862, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(863, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(863, SpaceDataKazu)) = "" Then
                JDITIndex10(SpaceDataKazu) = -1
            Else
                JDITIndex10(SpaceDataKazu) = Val(DataTable(863, SpaceDataKazu)) + 1
            End If
            DataTable(864, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(864, SpaceDataKazu)) = "" Then
                JDOTIndex10(SpaceDataKazu) = -1
            Else
                JDOTIndex10(SpaceDataKazu) = Val(DataTable(864, SpaceDataKazu)) + 1
            End If
            DataTable(897, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(897, SpaceDataKazu)) = "" Then
                JEITIndex10(SpaceDataKazu) = -1
            Else
                JEITIndex10(SpaceDataKazu) = Val(DataTable(897, SpaceDataKazu)) + 1
            End If
            DataTable(898, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(898, SpaceDataKazu)) = "" Then
                JEOTIndex10(SpaceDataKazu) = -1
            Else
                JEOTIndex10(SpaceDataKazu) = Val(DataTable(898, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 11 Then
            ' For slot 11 the main group is rows 865–871 and the pair is rows 899–900.
            DataTable(865, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(866, SpaceDataKazu) = BuiNumber
            DataTable(867, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(868, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(869, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(870, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(870, SpaceDataKazu)) = "" Then
                JDITIndex11(SpaceDataKazu) = -1
            Else
                JDITIndex11(SpaceDataKazu) = Val(DataTable(870, SpaceDataKazu)) + 1
            End If
            DataTable(871, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(871, SpaceDataKazu)) = "" Then
                JDOTIndex11(SpaceDataKazu) = -1
            Else
                JDOTIndex11(SpaceDataKazu) = Val(DataTable(871, SpaceDataKazu)) + 1
            End If
            DataTable(899, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(899, SpaceDataKazu)) = "" Then
                JEITIndex11(SpaceDataKazu) = -1
            Else
                JEITIndex11(SpaceDataKazu) = Val(DataTable(899, SpaceDataKazu)) + 1
            End If
            DataTable(900, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(900, SpaceDataKazu)) = "" Then
                JEOTIndex11(SpaceDataKazu) = -1
            Else
                JEOTIndex11(SpaceDataKazu) = Val(DataTable(900, SpaceDataKazu)) + 1
            End If

        ElseIf JintaiKazu(SpaceDataKazu) = 12 Then
            ' Slot 12 is the last one handled. Its main group, rows 872–878, ends just before the
            ' first pair row, 879. Adding a thirteenth slot would therefore clash with the pair
            ' rows unless the row numbering changes.
            DataTable(872, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(873, SpaceDataKazu) = BuiNumber
            DataTable(874, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(875, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(876, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(877, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(877, SpaceDataKazu)) = "" Then
                JDITIndex12(SpaceDataKazu) = -1
            Else
                JDITIndex12(SpaceDataKazu) = Val(DataTable(877, SpaceDataKazu)) + 1
            End If
            DataTable(878, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(878, SpaceDataKazu)) = "" Then
                JDOTIndex12(SpaceDataKazu) = -1
            Else
                JDOTIndex12(SpaceDataKazu) = Val(DataTable(878, SpaceDataKazu)) + 1
            End If
            ' The pair for slot 12 takes rows 901 and 902, the top of the range from 879 to 902.
            DataTable(901, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(901, SpaceDataKazu)) = "" Then
                JEITIndex12(SpaceDataKazu) = -1
            Else
                JEITIndex12(SpaceDataKazu) = Val(DataTable(901, SpaceDataKazu)) + 1
            End If
            ' When this branch ends, the method returns with no value and reports nothing. A count
            ' of 0 or below, or above 12, matches no branch and writes no fields.
            DataTable(902, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(902, SpaceDataKazu)) = "" Then
                JEOTIndex12(SpaceDataKazu) = -1
            Else
                JEOTIndex12(SpaceDataKazu) = Val(DataTable(902, SpaceDataKazu)) + 1
            End If
        End If
    End Sub
#End Region
End Class
