Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form
#Region "機具SUB "
    '機具
    Public Sub Kigu()

        ' The counter is raised before the branch, so the first call for an area record sees 1 and
        ' fills slot 1. The count is then both the number of entries held and the slot to write.
        KiguKazu(SpaceDataKazu) = KiguKazu(SpaceDataKazu) + 1
        ' The count is copied into row 1103 on every call, even past 12, so this row can exceed
        ' the number of filled slots.
        DataTable(1103, SpaceDataKazu) = KiguKazu(SpaceDataKazu)
        ' The record is marked with "1" on every call, whether or not a slot is written.
        DataTable(1084, SpaceDataKazu) = "1"

        ' Slot n fills DataTable rows 963 + 8 * (n - 1) through that row plus 7. For example, slot
        ' 3 uses 979 to 986 and slot 12 uses 1051 to 1058. A count outside 1 to 12 matches no
        ' branch, so no slot is written, but the count and flag above are still updated.
        If KiguKazu(SpaceDataKazu) = 1 Then
            ' The slot takes these columns of Bui: 1 to 10, 18 to 26, 27 to 35, 45 to 53, 54 to
            ' 62, 63 to 71 and 72 to 80. BuiNumber goes in the second row of the slot. Columns 11
            ' to 17 and 36 to 44 are not copied.
            DataTable(963, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' BuiNumber is stored as it stands, with no width cut, unlike the other fields.
            DataTable(964, SpaceDataKazu) = BuiNumber
            ' Mid counts from 1, so Mid(Bui, 18, 9) takes the nine characters at columns 18 to 26.
            ' If Bui ends inside that range, the stored text holds only the characters that exist,
            ' and it is empty when Bui is 17 characters or fewer.
            DataTable(965, SpaceDataKazu) = Mid(Bui, 18, 9)
            ' This field starts right where the previous one ends, so rows 965 and 966 together
            ' carry the unbroken run of columns 18 to 35, split into two nine-character parts.
            DataTable(966, SpaceDataKazu) = Mid(Bui, 27, 9)
            ' The four time fields begin here and sit nine columns apart, at 45, 54, 63 and 72.
            ' Each one ends one column before the next starts, and the last ends at column 80.
            DataTable(967, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' A field of spaces only counts as blank, also when Bui is shorter than 53 characters
            ' and Mid returns a shorter or empty string without error.
            If Trim(DataTable(967, SpaceDataKazu)) = "" Then
                ' The test and the conversion read the text back from DataTable rather than
                ' calling Mid again, so the index matches what the slot row holds after the
                ' assignment just above.
                KDSTIndex1(SpaceDataKazu) = -1
            Else
                ' Val reads only the leading number, and the stored index is that value plus one.
                ' For example, "        0" gives 1 and "       7 " gives 8, so -1 stays distinct
                ' from every filled field. Text with no leading digits gives Val 0 and so index 1,
                ' not -1.
                KDSTIndex1(SpaceDataKazu) = Val(DataTable(967, SpaceDataKazu)) + 1
            End If
            ' The same blank-or-plus-one rule applies to the field in columns 54 to 62, which
            ' feeds KDETIndex1.
            DataTable(968, SpaceDataKazu) = Mid(Bui, 54, 9)
            ' Each time field is tested on its own, so a record can have some indexes set to -1
            ' and others filled. A blank in one field does not change the other three.
            If Trim(DataTable(968, SpaceDataKazu)) = "" Then
                KDETIndex1(SpaceDataKazu) = -1
            Else
                ' Val also skips blanks between digits, so a field such as "  1 2    " reads as 12
                ' and the index becomes 13. A decimal point is honoured, so "      2.5" reads as
                ' 2.5 before the one is added.
                KDETIndex1(SpaceDataKazu) = Val(DataTable(968, SpaceDataKazu)) + 1
            End If
            ' Columns 63 to 71 follow the same rule and feed KESTIndex1.
            DataTable(969, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(969, SpaceDataKazu)) = "" Then
                ' Like the other three slot 1 indexes, this one is written only when the count is
                ' 1. A later call for the same record therefore leaves slot 1's indexes as they
                ' are.
                KESTIndex1(SpaceDataKazu) = -1
            Else
                ' Val accepts a leading minus sign, so a field holding -2 gives Val -2 and an
                ' index of -1, the same value a blank field produces here.
                KESTIndex1(SpaceDataKazu) = Val(DataTable(969, SpaceDataKazu)) + 1
            End If
            ' Columns 72 to 80 follow the same rule and feed KEETIndex1. Bui therefore needs at
            ' least 80 characters for all four time fields to read as intended.
            DataTable(970, SpaceDataKazu) = Mid(Bui, 72, 9)
            ' Trim removes only spaces, so a field made only of tabs is not blank here. It goes to
            ' Val instead, which reads it as 0, and the index becomes 1.
            If Trim(DataTable(970, SpaceDataKazu)) = "" Then
                KEETIndex1(SpaceDataKazu) = -1
            Else
                ' This is the last write in slot 1. Control then leaves the If chain and the
                ' method ends, so at most one slot branch runs per call.
                KEETIndex1(SpaceDataKazu) = Val(DataTable(970, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 2 Then
            ' Slot 2 uses rows 971 to 978 with the same column layout. Each slot has its own set
            ' of index arrays, indexed by SpaceDataKazu, so slot 2 writes only the arrays ending
            ' in 2.
            DataTable(971, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Row 972 is 963 + 8 + 1, the second row of slot 2. It follows the same offset of one
            ' from the slot's first row that slot 1 uses at 964.
            DataTable(972, SpaceDataKazu) = BuiNumber
            DataTable(973, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(974, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(975, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' Slot 1's index arrays are not touched in this branch. Values set when the count was
            ' 1 stay in place while slot 2 is filled.
            If Trim(DataTable(975, SpaceDataKazu)) = "" Then
                KDSTIndex2(SpaceDataKazu) = -1
            Else
                ' As in slot 1, a non-blank field becomes Val plus one. For example, "        3"
                ' stored in row 975 gives KDSTIndex2 a value of 4.
                KDSTIndex2(SpaceDataKazu) = Val(DataTable(975, SpaceDataKazu)) + 1
            End If
            DataTable(976, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(976, SpaceDataKazu)) = "" Then
                KDETIndex2(SpaceDataKazu) = -1
            Else
                KDETIndex2(SpaceDataKazu) = Val(DataTable(976, SpaceDataKazu)) + 1
            End If
            ' Row 977 takes columns 63 to 71. Because the field reads nine characters from 63, a
            ' Bui of 70 characters leaves this field holding only columns 63 to 70.
            DataTable(977, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(977, SpaceDataKazu)) = "" Then
                KESTIndex2(SpaceDataKazu) = -1
            Else
                KESTIndex2(SpaceDataKazu) = Val(DataTable(977, SpaceDataKazu)) + 1
            End If
            DataTable(978, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(978, SpaceDataKazu)) = "" Then
                KEETIndex2(SpaceDataKazu) = -1
            Else
                KEETIndex2(SpaceDataKazu) = Val(DataTable(978, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 3 Then
            ' Slot 3 uses rows 979 to 986.
            DataTable(979, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Row 980 is 963 + 8 * 2 + 1, the BuiNumber row of slot 3. Each later slot moves all
            ' eight rows down by eight.
            DataTable(980, SpaceDataKazu) = BuiNumber
            DataTable(981, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(982, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(983, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' Row 983 is the fifth row of slot 3 and holds columns 45 to 53. Its offset of four
            ' from the slot start is the same in every slot.
            If Trim(DataTable(983, SpaceDataKazu)) = "" Then
                KDSTIndex3(SpaceDataKazu) = -1
            Else
                KDSTIndex3(SpaceDataKazu) = Val(DataTable(983, SpaceDataKazu)) + 1
            End If
            DataTable(984, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(984, SpaceDataKazu)) = "" Then
                KDETIndex3(SpaceDataKazu) = -1
            Else
                KDETIndex3(SpaceDataKazu) = Val(DataTable(984, SpaceDataKazu)) + 1
            End If
            DataTable(985, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(985, SpaceDataKazu)) = "" Then
                KESTIndex3(SpaceDataKazu) = -1
            Else
                KESTIndex3(SpaceDataKazu) = Val(DataTable(985, SpaceDataKazu)) + 1
            End If
            DataTable(986, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(986, SpaceDataKazu)) = "" Then
                KEETIndex3(SpaceDataKazu) = -1
            Else
                KEETIndex3(SpaceDataKazu) = Val(DataTable(986, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 4 Then
            ' Slot 4 uses rows 987 to 994.
            DataTable(987, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 4 begins at 963 + 8 * 3 = 987, so BuiNumber lands in 988 and the four time
            ' fields in 991 to 994.
            DataTable(988, SpaceDataKazu) = BuiNumber
            DataTable(989, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(990, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(991, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(991, SpaceDataKazu)) = "" Then
                KDSTIndex4(SpaceDataKazu) = -1
            Else
                KDSTIndex4(SpaceDataKazu) = Val(DataTable(991, SpaceDataKazu)) + 1
            End If
            DataTable(992, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(992, SpaceDataKazu)) = "" Then
                KDETIndex4(SpaceDataKazu) = -1
            Else
                KDETIndex4(SpaceDataKazu) = Val(DataTable(992, SpaceDataKazu)) + 1
            End If
            DataTable(993, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(993, SpaceDataKazu)) = "" Then
                KESTIndex4(SpaceDataKazu) = -1
            Else
                KESTIndex4(SpaceDataKazu) = Val(DataTable(993, SpaceDataKazu)) + 1
            End If
            DataTable(994, SpaceDataKazu) = Mid(Bui, 72, 9)
            ' Row 994 is the last row of slot 4. The next slot starts at 995 with no gap, so the
            ' twelve slots cover rows 963 to 1058 as one block of 96 rows.
            If Trim(DataTable(994, SpaceDataKazu)) = "" Then
                KEETIndex4(SpaceDataKazu) = -1
            Else
                KEETIndex4(SpaceDataKazu) = Val(DataTable(994, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 5 Then
            ' Slot 5 uses rows 995 to 1002.
            DataTable(995, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(996, SpaceDataKazu) = BuiNumber
            DataTable(997, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(998, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(999, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' Blank detection uses the same Trim test in every slot, so a slot 5 field of nine
            ' spaces sets KDSTIndex5 to -1 just as in slot 1.
            If Trim(DataTable(999, SpaceDataKazu)) = "" Then
                KDSTIndex5(SpaceDataKazu) = -1
            Else
                KDSTIndex5(SpaceDataKazu) = Val(DataTable(999, SpaceDataKazu)) + 1
            End If
            DataTable(1000, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1000, SpaceDataKazu)) = "" Then
                KDETIndex5(SpaceDataKazu) = -1
            Else
                KDETIndex5(SpaceDataKazu) = Val(DataTable(1000, SpaceDataKazu)) + 1
            End If
            DataTable(1001, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1001, SpaceDataKazu)) = "" Then
                KESTIndex5(SpaceDataKazu) = -1
            Else
                KESTIndex5(SpaceDataKazu) = Val(DataTable(1001, SpaceDataKazu)) + 1
            End If
            DataTable(1002, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1002, SpaceDataKazu)) = "" Then
                KEETIndex5(SpaceDataKazu) = -1
            Else
                KEETIndex5(SpaceDataKazu) = Val(DataTable(1002, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 6 Then
            ' Slot 6 uses rows 1003 to 1010.
            DataTable(1003, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Row 1004 is 963 + 8 * 5 + 1, the BuiNumber row of slot 6.
            DataTable(1004, SpaceDataKazu) = BuiNumber
            DataTable(1005, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1006, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1007, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1007, SpaceDataKazu)) = "" Then
                KDSTIndex6(SpaceDataKazu) = -1
            Else
                KDSTIndex6(SpaceDataKazu) = Val(DataTable(1007, SpaceDataKazu)) + 1
            End If
            DataTable(1008, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1008, SpaceDataKazu)) = "" Then
                KDETIndex6(SpaceDataKazu) = -1
            Else
                KDETIndex6(SpaceDataKazu) = Val(DataTable(1008, SpaceDataKazu)) + 1
            End If
            DataTable(1009, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1009, SpaceDataKazu)) = "" Then
                KESTIndex6(SpaceDataKazu) = -1
            Else
                KESTIndex6(SpaceDataKazu) = Val(DataTable(1009, SpaceDataKazu)) + 1
            End If
            DataTable(1010, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1010, SpaceDataKazu)) = "" Then
                KEETIndex6(SpaceDataKazu) = -1
            Else
                KEETIndex6(SpaceDataKazu) = Val(DataTable(1010, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 7 Then
            ' Slot 7 uses rows 1011 to 1018.
            DataTable(1011, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 7 starts at 963 + 8 * 6 = 1011, making 1012 its BuiNumber row and 1015 to 1018
            ' its time fields.
            DataTable(1012, SpaceDataKazu) = BuiNumber
            DataTable(1013, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1014, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1015, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1015, SpaceDataKazu)) = "" Then
                KDSTIndex7(SpaceDataKazu) = -1
            Else
                KDSTIndex7(SpaceDataKazu) = Val(DataTable(1015, SpaceDataKazu)) + 1
            End If
            DataTable(1016, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1016, SpaceDataKazu)) = "" Then
                KDETIndex7(SpaceDataKazu) = -1
            Else
                KDETIndex7(SpaceDataKazu) = Val(DataTable(1016, SpaceDataKazu)) + 1
            End If
            DataTable(1017, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1017, SpaceDataKazu)) = "" Then
                KESTIndex7(SpaceDataKazu) = -1
            Else
                KESTIndex7(SpaceDataKazu) = Val(DataTable(1017, SpaceDataKazu)) + 1
            End If
            DataTable(1018, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1018, SpaceDataKazu)) = "" Then
                KEETIndex7(SpaceDataKazu) = -1
            Else
                KEETIndex7(SpaceDataKazu) = Val(DataTable(1018, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 8 Then
            ' Slot 8 uses rows 1019 to 1026.
            DataTable(1019, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 8 starts at 963 + 8 * 7 = 1019, so BuiNumber is stored in 1020.
            DataTable(1020, SpaceDataKazu) = BuiNumber
            DataTable(1021, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1022, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1023, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1023, SpaceDataKazu)) = "" Then
                KDSTIndex8(SpaceDataKazu) = -1
            Else
                KDSTIndex8(SpaceDataKazu) = Val(DataTable(1023, SpaceDataKazu)) + 1
            End If
            DataTable(1024, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1024, SpaceDataKazu)) = "" Then
                KDETIndex8(SpaceDataKazu) = -1
            Else
                KDETIndex8(SpaceDataKazu) = Val(DataTable(1024, SpaceDataKazu)) + 1
            End If
            ' For slot 8 the seventh row is 1019 + 6 = 1025. A value such as "      12 " there
            ' gives KESTIndex8 the value 13.
            DataTable(1025, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1025, SpaceDataKazu)) = "" Then
                KESTIndex8(SpaceDataKazu) = -1
            Else
                KESTIndex8(SpaceDataKazu) = Val(DataTable(1025, SpaceDataKazu)) + 1
            End If
            DataTable(1026, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1026, SpaceDataKazu)) = "" Then
                KEETIndex8(SpaceDataKazu) = -1
            Else
                KEETIndex8(SpaceDataKazu) = Val(DataTable(1026, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 9 Then
            ' Slot 9 uses rows 1027 to 1034.
            DataTable(1027, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 9 starts at 963 + 8 * 8 = 1027, so BuiNumber is stored in 1028.
            DataTable(1028, SpaceDataKazu) = BuiNumber
            DataTable(1029, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1030, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1031, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1031, SpaceDataKazu)) = "" Then
                KDSTIndex9(SpaceDataKazu) = -1
            Else
                KDSTIndex9(SpaceDataKazu) = Val(DataTable(1031, SpaceDataKazu)) + 1
            End If
            DataTable(1032, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1032, SpaceDataKazu)) = "" Then
                KDETIndex9(SpaceDataKazu) = -1
            Else
                KDETIndex9(SpaceDataKazu) = Val(DataTable(1032, SpaceDataKazu)) + 1
            End If
            DataTable(1033, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1033, SpaceDataKazu)) = "" Then
                KESTIndex9(SpaceDataKazu) = -1
            Else
                KESTIndex9(SpaceDataKazu) = Val(DataTable(1033, SpaceDataKazu)) + 1
            End If
            DataTable(1034, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1034, SpaceDataKazu)) = "" Then
                KEETIndex9(SpaceDataKazu) = -1
            Else
                KEETIndex9(SpaceDataKazu) = Val(DataTable(1034, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 10 Then
            ' Slot 10 uses rows 1035 to 1042.
            DataTable(1035, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 10 starts at 963 + 8 * 9 = 1035, so BuiNumber is stored in 1036 and the time
            ' fields in 1039 to 1042.
            DataTable(1036, SpaceDataKazu) = BuiNumber
            DataTable(1037, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1038, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1039, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1039, SpaceDataKazu)) = "" Then
                KDSTIndex10(SpaceDataKazu) = -1
            Else
                KDSTIndex10(SpaceDataKazu) = Val(DataTable(1039, SpaceDataKazu)) + 1
            End If
            DataTable(1040, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1040, SpaceDataKazu)) = "" Then
                KDETIndex10(SpaceDataKazu) = -1
            Else
                KDETIndex10(SpaceDataKazu) = Val(DataTable(1040, SpaceDataKazu)) + 1
            End If
            DataTable(1041, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1041, SpaceDataKazu)) = "" Then
                KESTIndex10(SpaceDataKazu) = -1
            Else
                KESTIndex10(SpaceDataKazu) = Val(DataTable(1041, SpaceDataKazu)) + 1
            End If
            DataTable(1042, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1042, SpaceDataKazu)) = "" Then
                KEETIndex10(SpaceDataKazu) = -1
            Else
                KEETIndex10(SpaceDataKazu) = Val(DataTable(1042, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 11 Then
            ' Slot 11 uses rows 1043 to 1050.
            DataTable(1043, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 11 starts at 963 + 8 * 10 = 1043, so BuiNumber is stored in 1044.
            DataTable(1044, SpaceDataKazu) = BuiNumber
            DataTable(1045, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1046, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1047, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1047, SpaceDataKazu)) = "" Then
                KDSTIndex11(SpaceDataKazu) = -1
            Else
                KDSTIndex11(SpaceDataKazu) = Val(DataTable(1047, SpaceDataKazu)) + 1
            End If
            DataTable(1048, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1048, SpaceDataKazu)) = "" Then
                KDETIndex11(SpaceDataKazu) = -1
            Else
                KDETIndex11(SpaceDataKazu) = Val(DataTable(1048, SpaceDataKazu)) + 1
            End If
            DataTable(1049, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1049, SpaceDataKazu)) = "" Then
                KESTIndex11(SpaceDataKazu) = -1
            Else
                KESTIndex11(SpaceDataKazu) = Val(DataTable(1049, SpaceDataKazu)) + 1
            End If
            DataTable(1050, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1050, SpaceDataKazu)) = "" Then
                KEETIndex11(SpaceDataKazu) = -1
            Else
                KEETIndex11(SpaceDataKazu) = Val(DataTable(1050, SpaceDataKazu)) + 1
            End If
        ElseIf KiguKazu(SpaceDataKazu) = 12 Then
            ' Slot 12 is the last and uses rows 1051 to 1058. A thirteenth call still raises the
            ' count but writes none of these rows.
            DataTable(1051, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' Slot 12 starts at 963 + 8 * 11 = 1051, so BuiNumber is stored in 1052.
            DataTable(1052, SpaceDataKazu) = BuiNumber
            DataTable(1053, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1054, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1055, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' If this branch writes -1, nothing else in the call replaces it. Each index array is
            ' written only in the branch whose slot number matches the count.
            If Trim(DataTable(1055, SpaceDataKazu)) = "" Then
                KDSTIndex12(SpaceDataKazu) = -1
            Else
                KDSTIndex12(SpaceDataKazu) = Val(DataTable(1055, SpaceDataKazu)) + 1
            End If
            DataTable(1056, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1056, SpaceDataKazu)) = "" Then
                KDETIndex12(SpaceDataKazu) = -1
            Else
                KDETIndex12(SpaceDataKazu) = Val(DataTable(1056, SpaceDataKazu)) + 1
            End If
            DataTable(1057, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1057, SpaceDataKazu)) = "" Then
                KESTIndex12(SpaceDataKazu) = -1
            Else
                KESTIndex12(SpaceDataKazu) = Val(DataTable(1057, SpaceDataKazu)) + 1
            End If
            ' Row 1058 is 963 + 8 * 11 + 7, the highest slot row this method writes. Rows 1084 and
            ' 1103, set before the branch, lie outside the slot block.
            DataTable(1058, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1058, SpaceDataKazu)) = "" Then
                KEETIndex12(SpaceDataKazu) = -1
            Else
                ' No slot follows this one. A later call with the count at 13 or more skips every
                ' branch, so KEETIndex12 keeps the value set here.
                KEETIndex12(SpaceDataKazu) = Val(DataTable(1058, SpaceDataKazu)) + 1
            End If
        End If

    End Sub
#End Region

End Class
