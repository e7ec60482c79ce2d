' Writes one block of fixed-width text rows to open file number 1, choosing how many rows from the
' value of DataTable(1099, BCHG). Each source value in DataTable is right-aligned into a
' fixed-width string. The result is stored at the same index in DataTableCHG, and then a series of
' PrintLine calls positions the fields at fixed TAB columns, so every row has the same 80-column
' layout. A value of "8" prints 8 rows, "9" prints 9 and "10" prints 10; any other value writes
' nothing. All fields must be formatted before the PrintLine calls that read them, which is why
' each case runs all its formatting first and all its printing last.
Option Strict Off
Option Explicit On
Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Formats and prints the rows for the current BCHG column. File number 1 must already be open
    ''' for output, or PrintLine raises an error. The formatted strings are left in DataTableCHG
    ''' after the call, replacing whatever was held at those indices for this BCHG. Every case
    ''' rebuilds its own fields from DataTable, so results never depend on a previous call.
    ''' </summary>
    Public Sub Hozon15A()

        ' Only the three listed values do anything; for any other value, such as "7", control
        ' falls to End Select without formatting or printing, and the output file gets no rows
        ' from this call. The three cases share their first rows: "9" adds one row to what "8"
        ' prints, and "10" adds one more.
        Select Case DataTable(1099, BCHG)
            ' Eight rows are produced here: six from the blocks starting at 680 through 720, and
            ' two from the blocks at 1302 and 1310. Each row also carries one two-character field
            ' from 1334 to 1341.
            Case "8" 'VH3 シーラ機・台車(ND-280□)で使うとき
                ' Only the length of this literal matters: it sets the field width to 10, and the
                ' next line overwrites the content at once. Changing the number of characters here
                ' changes the column width and shifts every field after it in the printed row.
                DataTableCHG(680, BCHG) = "0123456789"
                ' RSet pads on the left with spaces up to the width read from the previous line,
                ' so a source value of "123" becomes seven spaces followed by "123". A value
                ' longer than 10 characters keeps only its leftmost 10, so the row layout never
                ' grows.
                DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
                ' Second field of each row is two characters wide, so "5" prints as " 5". It is
                ' placed at TAB(11), so it fills columns 11 and 12.
                DataTableCHG(681, BCHG) = "01"
                DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))
                ' Indices 682 to 687 each get a nine-character width. In the printed row they fill
                ' columns 18-26, 27-35, 45-53, 54-62, 63-71 and 72-80.
                DataTableCHG(682, BCHG) = "012345678"
                DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))
                DataTableCHG(683, BCHG) = "012345678"
                DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))
                ' Same nine-character pattern as 682 and 683; a value such as "42" becomes seven
                ' spaces then "42".
                DataTableCHG(684, BCHG) = "012345678"
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "012345678"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                DataTableCHG(686, BCHG) = "012345678"
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                ' Last of the six nine-wide fields in the first row; its column 72 start plus
                ' width 9 gives the row's last column, 80.
                DataTableCHG(687, BCHG) = "012345678"
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))

                ' The next row's block starts eight indices later: base is 10 wide, base+1 is 2
                ' wide, and base+2 to base+7 are 9 wide. Block 688 to 695 therefore mirrors 680 to
                ' 687 exactly.
                DataTableCHG(688, BCHG) = "0123456789"
                DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))
                ' Two-character field of the second row, printed at column 11 like index 681.
                DataTableCHG(689, BCHG) = "01"
                DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))
                ' Nine-wide fields 690 to 695 feed the second printed row, in index order from
                ' column 18 rightward.
                DataTableCHG(690, BCHG) = "012345678"
                DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))
                DataTableCHG(691, BCHG) = "012345678"
                DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "012345678"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "012345678"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))

                ' Third row block, 696 to 703, keeps the same widths so its columns line up under
                ' the first two rows.
                DataTableCHG(696, BCHG) = "0123456789"
                DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))
                ' Two-wide field of the third row.
                DataTableCHG(697, BCHG) = "01"
                DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))
                DataTableCHG(698, BCHG) = "012345678"
                DataTableCHG(698, BCHG) = RSet(DataTable(698, BCHG), Len(DataTableCHG(698, BCHG)))
                DataTableCHG(699, BCHG) = "012345678"
                DataTableCHG(699, BCHG) = RSet(DataTable(699, BCHG), Len(DataTableCHG(699, BCHG)))
                DataTableCHG(700, BCHG) = "012345678"
                DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
                DataTableCHG(701, BCHG) = "012345678"
                DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
                DataTableCHG(702, BCHG) = "012345678"
                DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
                DataTableCHG(703, BCHG) = "012345678"
                DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))

                ' Fourth row block, 704 to 711.
                DataTableCHG(704, BCHG) = "0123456789"
                DataTableCHG(704, BCHG) = RSet(DataTable(704, BCHG), Len(DataTableCHG(704, BCHG)))
                ' Two-wide field of the fourth row.
                DataTableCHG(705, BCHG) = "01"
                DataTableCHG(705, BCHG) = RSet(DataTable(705, BCHG), Len(DataTableCHG(705, BCHG)))
                DataTableCHG(706, BCHG) = "012345678"
                DataTableCHG(706, BCHG) = RSet(DataTable(706, BCHG), Len(DataTableCHG(706, BCHG)))
                DataTableCHG(707, BCHG) = "012345678"
                DataTableCHG(707, BCHG) = RSet(DataTable(707, BCHG), Len(DataTableCHG(707, BCHG)))
                DataTableCHG(708, BCHG) = "012345678"
                DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
                DataTableCHG(709, BCHG) = "012345678"
                DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
                DataTableCHG(710, BCHG) = "012345678"
                DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
                DataTableCHG(711, BCHG) = "012345678"
                DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))

                ' Fifth row block, 712 to 719.
                DataTableCHG(712, BCHG) = "0123456789"
                DataTableCHG(712, BCHG) = RSet(DataTable(712, BCHG), Len(DataTableCHG(712, BCHG)))
                ' Two-wide field of the fifth row.
                DataTableCHG(713, BCHG) = "01"
                DataTableCHG(713, BCHG) = RSet(DataTable(713, BCHG), Len(DataTableCHG(713, BCHG)))
                DataTableCHG(714, BCHG) = "012345678"
                DataTableCHG(714, BCHG) = RSet(DataTable(714, BCHG), Len(DataTableCHG(714, BCHG)))
                DataTableCHG(715, BCHG) = "012345678"
                DataTableCHG(715, BCHG) = RSet(DataTable(715, BCHG), Len(DataTableCHG(715, BCHG)))
                DataTableCHG(716, BCHG) = "012345678"
                DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
                DataTableCHG(717, BCHG) = "012345678"
                DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
                DataTableCHG(718, BCHG) = "012345678"
                DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
                DataTableCHG(719, BCHG) = "012345678"
                DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))

                ' Sixth and last block in the 680 series, 720 to 727; it ends the run of
                ' consecutive indices used for these rows.
                DataTableCHG(720, BCHG) = "0123456789"
                DataTableCHG(720, BCHG) = RSet(DataTable(720, BCHG), Len(DataTableCHG(720, BCHG)))
                ' Two-wide field of the sixth row.
                DataTableCHG(721, BCHG) = "01"
                DataTableCHG(721, BCHG) = RSet(DataTable(721, BCHG), Len(DataTableCHG(721, BCHG)))
                DataTableCHG(722, BCHG) = "012345678"
                DataTableCHG(722, BCHG) = RSet(DataTable(722, BCHG), Len(DataTableCHG(722, BCHG)))
                DataTableCHG(723, BCHG) = "012345678"
                DataTableCHG(723, BCHG) = RSet(DataTable(723, BCHG), Len(DataTableCHG(723, BCHG)))
                DataTableCHG(724, BCHG) = "012345678"
                DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
                DataTableCHG(725, BCHG) = "012345678"
                DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
                DataTableCHG(726, BCHG) = "012345678"
                DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
                DataTableCHG(727, BCHG) = "012345678"
                DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))

                'ｴﾗｰ履歴
                DataTableCHG(1302, BCHG) = "0123456789"
                ' Error-history rows switch to indices from 1302, but keep the same eight-field
                ' block shape and widths, so they print in the same columns as rows 1 to 6.
                DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))
                ' Two-wide field of the first error-history row.
                DataTableCHG(1303, BCHG) = "01"
                DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))
                ' Nine-wide fields 1304 to 1309 complete the first error-history row.
                DataTableCHG(1304, BCHG) = "012345678"
                DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))
                DataTableCHG(1305, BCHG) = "012345678"
                DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))
                DataTableCHG(1306, BCHG) = "012345678"
                DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1307, BCHG) = "012345678"
                DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
                DataTableCHG(1308, BCHG) = "012345678"
                DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
                DataTableCHG(1309, BCHG) = "012345678"
                DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))

                ' Second error-history block, 1310 to 1317. In this case it is the last block, so
                ' the output ends with this row.
                DataTableCHG(1310, BCHG) = "0123456789"
                DataTableCHG(1310, BCHG) = RSet(DataTable(1310, BCHG), Len(DataTableCHG(1310, BCHG)))
                ' Two-wide field of the second error-history row.
                DataTableCHG(1311, BCHG) = "01"
                DataTableCHG(1311, BCHG) = RSet(DataTable(1311, BCHG), Len(DataTableCHG(1311, BCHG)))
                DataTableCHG(1312, BCHG) = "012345678"
                DataTableCHG(1312, BCHG) = RSet(DataTable(1312, BCHG), Len(DataTableCHG(1312, BCHG)))
                DataTableCHG(1313, BCHG) = "012345678"
                DataTableCHG(1313, BCHG) = RSet(DataTable(1313, BCHG), Len(DataTableCHG(1313, BCHG)))
                DataTableCHG(1314, BCHG) = "012345678"
                DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))
                DataTableCHG(1315, BCHG) = "012345678"
                DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))
                DataTableCHG(1316, BCHG) = "012345678"
                DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))
                DataTableCHG(1317, BCHG) = "012345678"
                DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))


                'パラメータ
                DataTableCHG(1334, BCHG) = "01"
                ' Each two-wide value from 1334 onward is printed as the third field of one row,
                ' at column 16. Index 1334 goes with the 680 row, 1335 with 688, and so on one per
                ' row in order.
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))

                DataTableCHG(1335, BCHG) = "01"
                ' Belongs to the second row, the 688 block.
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))

                DataTableCHG(1336, BCHG) = "01"
                ' Belongs to the third row, the 696 block.
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))

                DataTableCHG(1337, BCHG) = "01"
                ' Belongs to the fourth row, the 704 block.
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))

                DataTableCHG(1338, BCHG) = "01"
                ' Belongs to the fifth row, the 712 block.
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))

                DataTableCHG(1339, BCHG) = "01"
                ' Belongs to the sixth row, the 720 block.
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))

                DataTableCHG(1340, BCHG) = "01"
                ' Index 1340 continues the same run of parameter indices, but it is printed in the
                ' first error-history row, the 1302 block, not in the 680 series.
                DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))

                DataTableCHG(1341, BCHG) = "01"
                ' Index 1341 goes with the second error-history row, the 1310 block; it is the
                ' last parameter this case formats.
                DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))


                ' Column trace for one row: the 10-wide field fills 1-10, TAB(11) puts the 2-wide
                ' field at 11-12, and TAB(16) puts the parameter at 16-17. TAB(18) then starts the
                ' nine-wide fields at 18 and 27, leaves 36-44 blank, and continues at 45, 54, 63
                ' and 72, ending at 80. Each field ends before the next tab column. A wider field
                ' would pass a tab column, and TAB would then skip to that column on the next
                ' line.
                PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(45), DataTableCHG(684, BCHG), TAB(54), DataTableCHG(685, BCHG), TAB(63), DataTableCHG(686, BCHG), TAB(72), DataTableCHG(687, BCHG))
                ' Same layout, using the 688 block and parameter 1335.
                PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(45), DataTableCHG(692, BCHG), TAB(54), DataTableCHG(693, BCHG), TAB(63), DataTableCHG(694, BCHG), TAB(72), DataTableCHG(695, BCHG))
                ' Third row: block 696 with parameter 1336.
                PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(45), DataTableCHG(700, BCHG), TAB(54), DataTableCHG(701, BCHG), TAB(63), DataTableCHG(702, BCHG), TAB(72), DataTableCHG(703, BCHG))
                ' Fourth row: block 704 with parameter 1337.
                PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(45), DataTableCHG(708, BCHG), TAB(54), DataTableCHG(709, BCHG), TAB(63), DataTableCHG(710, BCHG), TAB(72), DataTableCHG(711, BCHG))
                ' Fifth row: block 712 with parameter 1338.
                PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(45), DataTableCHG(716, BCHG), TAB(54), DataTableCHG(717, BCHG), TAB(63), DataTableCHG(718, BCHG), TAB(72), DataTableCHG(719, BCHG))
                ' Sixth row: block 720 with parameter 1339.
                PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(45), DataTableCHG(724, BCHG), TAB(54), DataTableCHG(725, BCHG), TAB(63), DataTableCHG(726, BCHG), TAB(72), DataTableCHG(727, BCHG))
                'ｴﾗｰ履歴
                PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(45), DataTableCHG(1306, BCHG), TAB(54), DataTableCHG(1307, BCHG), TAB(63), DataTableCHG(1308, BCHG), TAB(72), DataTableCHG(1309, BCHG))
                ' Second error-history row, with parameter 1341; it is the eighth and final line
                ' written for this case.
                PrintLine(1, DataTableCHG(1310, BCHG), TAB(11), DataTableCHG(1311, BCHG), TAB(16), DataTableCHG(1341, BCHG), TAB(18), DataTableCHG(1312, BCHG), TAB(27), DataTableCHG(1313, BCHG), TAB(45), DataTableCHG(1314, BCHG), TAB(54), DataTableCHG(1315, BCHG), TAB(63), DataTableCHG(1316, BCHG), TAB(72), DataTableCHG(1317, BCHG))

            ' Formats and prints everything the "8" case does, plus a third error-history block at
            ' 1318 and parameter 1342, giving 9 rows.
            Case "9" 'VH3 シーラ機・両面テープ貼り付け機 ND-271
                ' Repeats the "8" formatting unchanged, because each case is self-contained and
                ' the Select runs only one case per call.
                DataTableCHG(680, BCHG) = "0123456789"
                DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
                ' Two-wide field of the first row, as in the "8" case.
                DataTableCHG(681, BCHG) = "01"
                DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))
                DataTableCHG(682, BCHG) = "012345678"
                DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))
                DataTableCHG(683, BCHG) = "012345678"
                DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))
                DataTableCHG(684, BCHG) = "012345678"
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "012345678"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                DataTableCHG(686, BCHG) = "012345678"
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                DataTableCHG(687, BCHG) = "012345678"
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))

                ' Second row block, 688 to 695, identical to the "8" case.
                DataTableCHG(688, BCHG) = "0123456789"
                DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))
                DataTableCHG(689, BCHG) = "01"
                DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))
                DataTableCHG(690, BCHG) = "012345678"
                DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))
                DataTableCHG(691, BCHG) = "012345678"
                DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "012345678"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "012345678"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))

                ' Third row block, 696 to 703.
                DataTableCHG(696, BCHG) = "0123456789"
                DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))
                DataTableCHG(697, BCHG) = "01"
                DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))
                DataTableCHG(698, BCHG) = "012345678"
                DataTableCHG(698, BCHG) = RSet(DataTable(698, BCHG), Len(DataTableCHG(698, BCHG)))
                DataTableCHG(699, BCHG) = "012345678"
                DataTableCHG(699, BCHG) = RSet(DataTable(699, BCHG), Len(DataTableCHG(699, BCHG)))
                DataTableCHG(700, BCHG) = "012345678"
                DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
                DataTableCHG(701, BCHG) = "012345678"
                DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
                DataTableCHG(702, BCHG) = "012345678"
                DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
                DataTableCHG(703, BCHG) = "012345678"
                DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))

                ' Fourth row block, 704 to 711.
                DataTableCHG(704, BCHG) = "0123456789"
                DataTableCHG(704, BCHG) = RSet(DataTable(704, BCHG), Len(DataTableCHG(704, BCHG)))
                DataTableCHG(705, BCHG) = "01"
                DataTableCHG(705, BCHG) = RSet(DataTable(705, BCHG), Len(DataTableCHG(705, BCHG)))
                DataTableCHG(706, BCHG) = "012345678"
                DataTableCHG(706, BCHG) = RSet(DataTable(706, BCHG), Len(DataTableCHG(706, BCHG)))
                DataTableCHG(707, BCHG) = "012345678"
                DataTableCHG(707, BCHG) = RSet(DataTable(707, BCHG), Len(DataTableCHG(707, BCHG)))
                DataTableCHG(708, BCHG) = "012345678"
                DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
                DataTableCHG(709, BCHG) = "012345678"
                DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
                DataTableCHG(710, BCHG) = "012345678"
                DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
                DataTableCHG(711, BCHG) = "012345678"
                DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))

                ' Fifth row block, 712 to 719.
                DataTableCHG(712, BCHG) = "0123456789"
                DataTableCHG(712, BCHG) = RSet(DataTable(712, BCHG), Len(DataTableCHG(712, BCHG)))
                DataTableCHG(713, BCHG) = "01"
                DataTableCHG(713, BCHG) = RSet(DataTable(713, BCHG), Len(DataTableCHG(713, BCHG)))
                DataTableCHG(714, BCHG) = "012345678"
                DataTableCHG(714, BCHG) = RSet(DataTable(714, BCHG), Len(DataTableCHG(714, BCHG)))
                DataTableCHG(715, BCHG) = "012345678"
                DataTableCHG(715, BCHG) = RSet(DataTable(715, BCHG), Len(DataTableCHG(715, BCHG)))
                DataTableCHG(716, BCHG) = "012345678"
                DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
                DataTableCHG(717, BCHG) = "012345678"
                DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
                DataTableCHG(718, BCHG) = "012345678"
                DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
                DataTableCHG(719, BCHG) = "012345678"
                DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))

                ' Sixth row block, 720 to 727.
                DataTableCHG(720, BCHG) = "0123456789"
                DataTableCHG(720, BCHG) = RSet(DataTable(720, BCHG), Len(DataTableCHG(720, BCHG)))
                DataTableCHG(721, BCHG) = "01"
                DataTableCHG(721, BCHG) = RSet(DataTable(721, BCHG), Len(DataTableCHG(721, BCHG)))
                DataTableCHG(722, BCHG) = "012345678"
                DataTableCHG(722, BCHG) = RSet(DataTable(722, BCHG), Len(DataTableCHG(722, BCHG)))
                DataTableCHG(723, BCHG) = "012345678"
                DataTableCHG(723, BCHG) = RSet(DataTable(723, BCHG), Len(DataTableCHG(723, BCHG)))
                DataTableCHG(724, BCHG) = "012345678"
                DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
                DataTableCHG(725, BCHG) = "012345678"
                DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
                DataTableCHG(726, BCHG) = "012345678"
                DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
                DataTableCHG(727, BCHG) = "012345678"
                DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))

                'ｴﾗｰ履歴
                DataTableCHG(1302, BCHG) = "0123456789"
                ' First error-history block, 1302 to 1309, same widths as before.
                DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))
                DataTableCHG(1303, BCHG) = "01"
                DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))
                DataTableCHG(1304, BCHG) = "012345678"
                DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))
                DataTableCHG(1305, BCHG) = "012345678"
                DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))
                DataTableCHG(1306, BCHG) = "012345678"
                DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1307, BCHG) = "012345678"
                DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
                DataTableCHG(1308, BCHG) = "012345678"
                DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
                DataTableCHG(1309, BCHG) = "012345678"
                DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))

                ' Second error-history block, 1310 to 1317.
                DataTableCHG(1310, BCHG) = "0123456789"
                DataTableCHG(1310, BCHG) = RSet(DataTable(1310, BCHG), Len(DataTableCHG(1310, BCHG)))
                DataTableCHG(1311, BCHG) = "01"
                DataTableCHG(1311, BCHG) = RSet(DataTable(1311, BCHG), Len(DataTableCHG(1311, BCHG)))
                DataTableCHG(1312, BCHG) = "012345678"
                DataTableCHG(1312, BCHG) = RSet(DataTable(1312, BCHG), Len(DataTableCHG(1312, BCHG)))
                DataTableCHG(1313, BCHG) = "012345678"
                DataTableCHG(1313, BCHG) = RSet(DataTable(1313, BCHG), Len(DataTableCHG(1313, BCHG)))
                DataTableCHG(1314, BCHG) = "012345678"
                DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))
                DataTableCHG(1315, BCHG) = "012345678"
                DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))
                DataTableCHG(1316, BCHG) = "012345678"
                DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))
                DataTableCHG(1317, BCHG) = "012345678"
                DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))

                ' Extra block, 1318 to 1325, formatted only in this case and the "10" case. It
                ' follows the same ten, two, then six-times-nine width pattern, so it aligns with
                ' the rows above it.
                DataTableCHG(1318, BCHG) = "0123456789"
                DataTableCHG(1318, BCHG) = RSet(DataTable(1318, BCHG), Len(DataTableCHG(1318, BCHG)))
                ' Two-wide field of the extra row, printed at columns 11-12.
                DataTableCHG(1319, BCHG) = "01"
                DataTableCHG(1319, BCHG) = RSet(DataTable(1319, BCHG), Len(DataTableCHG(1319, BCHG)))
                ' Nine-wide fields 1320 to 1325 complete the extra row.
                DataTableCHG(1320, BCHG) = "012345678"
                DataTableCHG(1320, BCHG) = RSet(DataTable(1320, BCHG), Len(DataTableCHG(1320, BCHG)))
                DataTableCHG(1321, BCHG) = "012345678"
                DataTableCHG(1321, BCHG) = RSet(DataTable(1321, BCHG), Len(DataTableCHG(1321, BCHG)))
                DataTableCHG(1322, BCHG) = "012345678"
                DataTableCHG(1322, BCHG) = RSet(DataTable(1322, BCHG), Len(DataTableCHG(1322, BCHG)))
                DataTableCHG(1323, BCHG) = "012345678"
                DataTableCHG(1323, BCHG) = RSet(DataTable(1323, BCHG), Len(DataTableCHG(1323, BCHG)))
                DataTableCHG(1324, BCHG) = "012345678"
                DataTableCHG(1324, BCHG) = RSet(DataTable(1324, BCHG), Len(DataTableCHG(1324, BCHG)))
                DataTableCHG(1325, BCHG) = "012345678"
                DataTableCHG(1325, BCHG) = RSet(DataTable(1325, BCHG), Len(DataTableCHG(1325, BCHG)))

                'パラメータ
                DataTableCHG(1334, BCHG) = "01"
                ' Parameters 1334 to 1341 pair with the same rows as in the "8" case.
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))

                DataTableCHG(1335, BCHG) = "01"
                ' Second-row parameter.
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))

                DataTableCHG(1336, BCHG) = "01"
                ' Third-row parameter.
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))

                DataTableCHG(1337, BCHG) = "01"
                ' Fourth-row parameter.
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))

                DataTableCHG(1338, BCHG) = "01"
                ' Fifth-row parameter.
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))

                DataTableCHG(1339, BCHG) = "01"
                ' Sixth-row parameter.
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))

                DataTableCHG(1340, BCHG) = "01"
                ' Parameter for the first error-history row.
                DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))

                DataTableCHG(1341, BCHG) = "01"
                ' Parameter for the second error-history row.
                DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))

                DataTableCHG(1342, BCHG) = "01"
                ' Index 1342 exists only for the extra 1318 row and is printed at column 16 of
                ' that row.
                DataTableCHG(1342, BCHG) = RSet(DataTable(1342, BCHG), Len(DataTableCHG(1342, BCHG)))
                ' Rows 1 to 6 use the same TAB layout as in the "8" case, so a file holding output
                ' from different cases stays column-aligned.
                PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(45), DataTableCHG(684, BCHG), TAB(54), DataTableCHG(685, BCHG), TAB(63), DataTableCHG(686, BCHG), TAB(72), DataTableCHG(687, BCHG))
                ' Second row: block 688 with parameter 1335.
                PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(45), DataTableCHG(692, BCHG), TAB(54), DataTableCHG(693, BCHG), TAB(63), DataTableCHG(694, BCHG), TAB(72), DataTableCHG(695, BCHG))
                ' Third row: block 696 with parameter 1336.
                PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(45), DataTableCHG(700, BCHG), TAB(54), DataTableCHG(701, BCHG), TAB(63), DataTableCHG(702, BCHG), TAB(72), DataTableCHG(703, BCHG))
                ' Fourth row: block 704 with parameter 1337.
                PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(45), DataTableCHG(708, BCHG), TAB(54), DataTableCHG(709, BCHG), TAB(63), DataTableCHG(710, BCHG), TAB(72), DataTableCHG(711, BCHG))
                ' Fifth row: block 712 with parameter 1338.
                PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(45), DataTableCHG(716, BCHG), TAB(54), DataTableCHG(717, BCHG), TAB(63), DataTableCHG(718, BCHG), TAB(72), DataTableCHG(719, BCHG))
                ' Sixth row: block 720 with parameter 1339.
                PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(45), DataTableCHG(724, BCHG), TAB(54), DataTableCHG(725, BCHG), TAB(63), DataTableCHG(726, BCHG), TAB(72), DataTableCHG(727, BCHG))
                'ｴﾗｰ履歴
                PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(45), DataTableCHG(1306, BCHG), TAB(54), DataTableCHG(1307, BCHG), TAB(63), DataTableCHG(1308, BCHG), TAB(72), DataTableCHG(1309, BCHG))
                ' Second error-history row, with parameter 1341.
                PrintLine(1, DataTableCHG(1310, BCHG), TAB(11), DataTableCHG(1311, BCHG), TAB(16), DataTableCHG(1341, BCHG), TAB(18), DataTableCHG(1312, BCHG), TAB(27), DataTableCHG(1313, BCHG), TAB(45), DataTableCHG(1314, BCHG), TAB(54), DataTableCHG(1315, BCHG), TAB(63), DataTableCHG(1316, BCHG), TAB(72), DataTableCHG(1317, BCHG))
                ' Ninth row, written only when the selector is "9" or "10": block 1318 with
                ' parameter 1342.
                PrintLine(1, DataTableCHG(1318, BCHG), TAB(11), DataTableCHG(1319, BCHG), TAB(16), DataTableCHG(1342, BCHG), TAB(18), DataTableCHG(1320, BCHG), TAB(27), DataTableCHG(1321, BCHG), TAB(45), DataTableCHG(1322, BCHG), TAB(54), DataTableCHG(1323, BCHG), TAB(63), DataTableCHG(1324, BCHG), TAB(72), DataTableCHG(1325, BCHG))

            ' Builds on the "9" case by adding a fourth error-history block at 1326 and parameter
            ' 1343, for 10 rows in total.
            Case "10" 'VH3 シーラ機・治具
                ' Reformats index 680 to width 10, as in the other cases.
                DataTableCHG(680, BCHG) = "0123456789"
                DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
                ' Two-wide field of the first row.
                DataTableCHG(681, BCHG) = "01"
                DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))
                DataTableCHG(682, BCHG) = "012345678"
                DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))
                DataTableCHG(683, BCHG) = "012345678"
                DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))
                DataTableCHG(684, BCHG) = "012345678"
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "012345678"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                DataTableCHG(686, BCHG) = "012345678"
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                DataTableCHG(687, BCHG) = "012345678"
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))

                ' Second row block, 688 to 695.
                DataTableCHG(688, BCHG) = "0123456789"
                DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))
                DataTableCHG(689, BCHG) = "01"
                DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))
                DataTableCHG(690, BCHG) = "012345678"
                DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))
                DataTableCHG(691, BCHG) = "012345678"
                DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "012345678"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "012345678"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))

                ' Third row block, 696 to 703.
                DataTableCHG(696, BCHG) = "0123456789"
                DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))
                DataTableCHG(697, BCHG) = "01"
                DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))
                DataTableCHG(698, BCHG) = "012345678"
                DataTableCHG(698, BCHG) = RSet(DataTable(698, BCHG), Len(DataTableCHG(698, BCHG)))
                DataTableCHG(699, BCHG) = "012345678"
                DataTableCHG(699, BCHG) = RSet(DataTable(699, BCHG), Len(DataTableCHG(699, BCHG)))
                DataTableCHG(700, BCHG) = "012345678"
                DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
                DataTableCHG(701, BCHG) = "012345678"
                DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
                DataTableCHG(702, BCHG) = "012345678"
                DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
                DataTableCHG(703, BCHG) = "012345678"
                DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))

                ' Fourth row block, 704 to 711.
                DataTableCHG(704, BCHG) = "0123456789"
                DataTableCHG(704, BCHG) = RSet(DataTable(704, BCHG), Len(DataTableCHG(704, BCHG)))
                DataTableCHG(705, BCHG) = "01"
                DataTableCHG(705, BCHG) = RSet(DataTable(705, BCHG), Len(DataTableCHG(705, BCHG)))
                DataTableCHG(706, BCHG) = "012345678"
                DataTableCHG(706, BCHG) = RSet(DataTable(706, BCHG), Len(DataTableCHG(706, BCHG)))
                DataTableCHG(707, BCHG) = "012345678"
                DataTableCHG(707, BCHG) = RSet(DataTable(707, BCHG), Len(DataTableCHG(707, BCHG)))
                DataTableCHG(708, BCHG) = "012345678"
                DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
                DataTableCHG(709, BCHG) = "012345678"
                DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
                DataTableCHG(710, BCHG) = "012345678"
                DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
                DataTableCHG(711, BCHG) = "012345678"
                DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))

                ' Fifth row block, 712 to 719.
                DataTableCHG(712, BCHG) = "0123456789"
                DataTableCHG(712, BCHG) = RSet(DataTable(712, BCHG), Len(DataTableCHG(712, BCHG)))
                DataTableCHG(713, BCHG) = "01"
                DataTableCHG(713, BCHG) = RSet(DataTable(713, BCHG), Len(DataTableCHG(713, BCHG)))
                DataTableCHG(714, BCHG) = "012345678"
                DataTableCHG(714, BCHG) = RSet(DataTable(714, BCHG), Len(DataTableCHG(714, BCHG)))
                DataTableCHG(715, BCHG) = "012345678"
                DataTableCHG(715, BCHG) = RSet(DataTable(715, BCHG), Len(DataTableCHG(715, BCHG)))
                DataTableCHG(716, BCHG) = "012345678"
                DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
                DataTableCHG(717, BCHG) = "012345678"
                DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
                DataTableCHG(718, BCHG) = "012345678"
                DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
                DataTableCHG(719, BCHG) = "012345678"
                DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))

                ' Sixth row block, 720 to 727.
                DataTableCHG(720, BCHG) = "0123456789"
                DataTableCHG(720, BCHG) = RSet(DataTable(720, BCHG), Len(DataTableCHG(720, BCHG)))
                DataTableCHG(721, BCHG) = "01"
                DataTableCHG(721, BCHG) = RSet(DataTable(721, BCHG), Len(DataTableCHG(721, BCHG)))
                DataTableCHG(722, BCHG) = "012345678"
                DataTableCHG(722, BCHG) = RSet(DataTable(722, BCHG), Len(DataTableCHG(722, BCHG)))
                DataTableCHG(723, BCHG) = "012345678"
                DataTableCHG(723, BCHG) = RSet(DataTable(723, BCHG), Len(DataTableCHG(723, BCHG)))
                DataTableCHG(724, BCHG) = "012345678"
                DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
                DataTableCHG(725, BCHG) = "012345678"
                DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
                DataTableCHG(726, BCHG) = "012345678"
                DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
                DataTableCHG(727, BCHG) = "012345678"
                DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))

                'ｴﾗｰ履歴
                DataTableCHG(1302, BCHG) = "0123456789"
                ' First error-history block, 1302 to 1309.
                DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))
                DataTableCHG(1303, BCHG) = "01"
                DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))
                DataTableCHG(1304, BCHG) = "012345678"
                DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))
                DataTableCHG(1305, BCHG) = "012345678"
                DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))
                DataTableCHG(1306, BCHG) = "012345678"
                DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1307, BCHG) = "012345678"
                DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
                DataTableCHG(1308, BCHG) = "012345678"
                DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
                DataTableCHG(1309, BCHG) = "012345678"
                DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))

                ' Second error-history block, 1310 to 1317.
                DataTableCHG(1310, BCHG) = "0123456789"
                DataTableCHG(1310, BCHG) = RSet(DataTable(1310, BCHG), Len(DataTableCHG(1310, BCHG)))
                DataTableCHG(1311, BCHG) = "01"
                DataTableCHG(1311, BCHG) = RSet(DataTable(1311, BCHG), Len(DataTableCHG(1311, BCHG)))
                DataTableCHG(1312, BCHG) = "012345678"
                DataTableCHG(1312, BCHG) = RSet(DataTable(1312, BCHG), Len(DataTableCHG(1312, BCHG)))
                DataTableCHG(1313, BCHG) = "012345678"
                DataTableCHG(1313, BCHG) = RSet(DataTable(1313, BCHG), Len(DataTableCHG(1313, BCHG)))
                DataTableCHG(1314, BCHG) = "012345678"
                DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))
                DataTableCHG(1315, BCHG) = "012345678"
                DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))
                DataTableCHG(1316, BCHG) = "012345678"
                DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))
                DataTableCHG(1317, BCHG) = "012345678"
                DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))

                ' Third error-history block, 1318 to 1325, as in the "9" case.
                DataTableCHG(1318, BCHG) = "0123456789"
                DataTableCHG(1318, BCHG) = RSet(DataTable(1318, BCHG), Len(DataTableCHG(1318, BCHG)))
                DataTableCHG(1319, BCHG) = "01"
                DataTableCHG(1319, BCHG) = RSet(DataTable(1319, BCHG), Len(DataTableCHG(1319, BCHG)))
                DataTableCHG(1320, BCHG) = "012345678"
                DataTableCHG(1320, BCHG) = RSet(DataTable(1320, BCHG), Len(DataTableCHG(1320, BCHG)))
                DataTableCHG(1321, BCHG) = "012345678"
                DataTableCHG(1321, BCHG) = RSet(DataTable(1321, BCHG), Len(DataTableCHG(1321, BCHG)))
                DataTableCHG(1322, BCHG) = "012345678"
                DataTableCHG(1322, BCHG) = RSet(DataTable(1322, BCHG), Len(DataTableCHG(1322, BCHG)))
                DataTableCHG(1323, BCHG) = "012345678"
                DataTableCHG(1323, BCHG) = RSet(DataTable(1323, BCHG), Len(DataTableCHG(1323, BCHG)))
                DataTableCHG(1324, BCHG) = "012345678"
                DataTableCHG(1324, BCHG) = RSet(DataTable(1324, BCHG), Len(DataTableCHG(1324, BCHG)))
                DataTableCHG(1325, BCHG) = "012345678"
                DataTableCHG(1325, BCHG) = RSet(DataTable(1325, BCHG), Len(DataTableCHG(1325, BCHG)))

                ' Block 1326 to 1333 is formatted only in this case; it is the last eight
                ' consecutive indices before the parameter run, which starts at 1334.
                DataTableCHG(1326, BCHG) = "0123456789"
                DataTableCHG(1326, BCHG) = RSet(DataTable(1326, BCHG), Len(DataTableCHG(1326, BCHG)))
                ' Two-wide field of the tenth row.
                DataTableCHG(1327, BCHG) = "01"
                DataTableCHG(1327, BCHG) = RSet(DataTable(1327, BCHG), Len(DataTableCHG(1327, BCHG)))
                ' Nine-wide fields 1328 to 1333 complete the tenth row.
                DataTableCHG(1328, BCHG) = "012345678"
                DataTableCHG(1328, BCHG) = RSet(DataTable(1328, BCHG), Len(DataTableCHG(1328, BCHG)))
                DataTableCHG(1329, BCHG) = "012345678"
                DataTableCHG(1329, BCHG) = RSet(DataTable(1329, BCHG), Len(DataTableCHG(1329, BCHG)))
                DataTableCHG(1330, BCHG) = "012345678"
                DataTableCHG(1330, BCHG) = RSet(DataTable(1330, BCHG), Len(DataTableCHG(1330, BCHG)))
                DataTableCHG(1331, BCHG) = "012345678"
                DataTableCHG(1331, BCHG) = RSet(DataTable(1331, BCHG), Len(DataTableCHG(1331, BCHG)))
                DataTableCHG(1332, BCHG) = "012345678"
                DataTableCHG(1332, BCHG) = RSet(DataTable(1332, BCHG), Len(DataTableCHG(1332, BCHG)))
                DataTableCHG(1333, BCHG) = "012345678"
                DataTableCHG(1333, BCHG) = RSet(DataTable(1333, BCHG), Len(DataTableCHG(1333, BCHG)))

                'パラメータ
                DataTableCHG(1334, BCHG) = "01"
                ' Parameters 1334 to 1342 pair with rows 1 to 9 as in the "9" case.
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))

                DataTableCHG(1335, BCHG) = "01"
                ' Second-row parameter.
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))

                DataTableCHG(1336, BCHG) = "01"
                ' Third-row parameter.
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))

                DataTableCHG(1337, BCHG) = "01"
                ' Fourth-row parameter.
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))

                DataTableCHG(1338, BCHG) = "01"
                ' Fifth-row parameter.
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))

                DataTableCHG(1339, BCHG) = "01"
                ' Sixth-row parameter.
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))

                DataTableCHG(1340, BCHG) = "01"
                ' Parameter for the first error-history row.
                DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))

                DataTableCHG(1341, BCHG) = "01"
                ' Parameter for the second error-history row.
                DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))

                DataTableCHG(1342, BCHG) = "01"
                ' Parameter for the third error-history row.
                DataTableCHG(1342, BCHG) = RSet(DataTable(1342, BCHG), Len(DataTableCHG(1342, BCHG)))

                DataTableCHG(1343, BCHG) = "01"
                ' Index 1343 is used only here, for the 1326 row.
                DataTableCHG(1343, BCHG) = RSet(DataTable(1343, BCHG), Len(DataTableCHG(1343, BCHG)))

                ' Printing starts only after all formatting above is done, because every PrintLine
                ' reads the DataTableCHG strings just built.
                PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(45), DataTableCHG(684, BCHG), TAB(54), DataTableCHG(685, BCHG), TAB(63), DataTableCHG(686, BCHG), TAB(72), DataTableCHG(687, BCHG))
                ' Second row: block 688 with parameter 1335.
                PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(45), DataTableCHG(692, BCHG), TAB(54), DataTableCHG(693, BCHG), TAB(63), DataTableCHG(694, BCHG), TAB(72), DataTableCHG(695, BCHG))
                ' Third row: block 696 with parameter 1336.
                PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(45), DataTableCHG(700, BCHG), TAB(54), DataTableCHG(701, BCHG), TAB(63), DataTableCHG(702, BCHG), TAB(72), DataTableCHG(703, BCHG))
                ' Fourth row: block 704 with parameter 1337.
                PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(45), DataTableCHG(708, BCHG), TAB(54), DataTableCHG(709, BCHG), TAB(63), DataTableCHG(710, BCHG), TAB(72), DataTableCHG(711, BCHG))
                ' Fifth row: block 712 with parameter 1338.
                PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(45), DataTableCHG(716, BCHG), TAB(54), DataTableCHG(717, BCHG), TAB(63), DataTableCHG(718, BCHG), TAB(72), DataTableCHG(719, BCHG))
                ' Sixth row: block 720 with parameter 1339.
                PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(45), DataTableCHG(724, BCHG), TAB(54), DataTableCHG(725, BCHG), TAB(63), DataTableCHG(726, BCHG), TAB(72), DataTableCHG(727, BCHG))
                'ｴﾗｰ履歴
                PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(45), DataTableCHG(1306, BCHG), TAB(54), DataTableCHG(1307, BCHG), TAB(63), DataTableCHG(1308, BCHG), TAB(72), DataTableCHG(1309, BCHG))
                ' Second error-history row, with parameter 1341.
                PrintLine(1, DataTableCHG(1310, BCHG), TAB(11), DataTableCHG(1311, BCHG), TAB(16), DataTableCHG(1341, BCHG), TAB(18), DataTableCHG(1312, BCHG), TAB(27), DataTableCHG(1313, BCHG), TAB(45), DataTableCHG(1314, BCHG), TAB(54), DataTableCHG(1315, BCHG), TAB(63), DataTableCHG(1316, BCHG), TAB(72), DataTableCHG(1317, BCHG))
                ' Third error-history row, with parameter 1342.
                PrintLine(1, DataTableCHG(1318, BCHG), TAB(11), DataTableCHG(1319, BCHG), TAB(16), DataTableCHG(1342, BCHG), TAB(18), DataTableCHG(1320, BCHG), TAB(27), DataTableCHG(1321, BCHG), TAB(45), DataTableCHG(1322, BCHG), TAB(54), DataTableCHG(1323, BCHG), TAB(63), DataTableCHG(1324, BCHG), TAB(72), DataTableCHG(1325, BCHG))
                ' Tenth and final row: block 1326 with parameter 1343. It ends the output for this
                ' case with the same 80-column layout as every other row.
                PrintLine(1, DataTableCHG(1326, BCHG), TAB(11), DataTableCHG(1327, BCHG), TAB(16), DataTableCHG(1343, BCHG), TAB(18), DataTableCHG(1328, BCHG), TAB(27), DataTableCHG(1329, BCHG), TAB(45), DataTableCHG(1330, BCHG), TAB(54), DataTableCHG(1331, BCHG), TAB(63), DataTableCHG(1332, BCHG), TAB(72), DataTableCHG(1333, BCHG))

        End Select

    End Sub

End Class
