' Turns cells of DataTable into a block of twelve fixed-width text rows and writes them to file
' number 1, but does nothing unless DataTable(1101, BCHG) is "12". Each value is first
' right-aligned with RSet into the same row and BCHG column of DataTableCHG. The width is 10, 2 or
' 9, taken from the length of a placeholder string assigned just before. Pairs of two-character
' cells are then joined with a colon and widened to nine characters, and the result replaces the
' pair's first cell. Only after every cell is prepared do the PrintLine calls place them at fixed
' TAB columns, so the last text written to a cell is the text that prints.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Module Module1

    '2750-799)
    Public Sub TypeJintaiHozon2()
        ' Scratch text for one joined pair at a time. Each pair step fills it from two width-2
        ' cells and reads it back on the next lines, so nothing carries over from one pair to the
        ' next. What it holds before the first pair is never read.
        Dim htaisaku As String
        ' The whole routine depends on this one cell. For any other value no cell of DataTableCHG
        ' changes and no row is written, so a caller expecting output must have set it first. BCHG
        ' selects one column in both tables, and every read and write below uses that same column.
        ' Other columns of DataTableCHG keep whatever they held.
        If DataTable(1101, BCHG) = "12" Then
            ' The digit string is never printed. It only sets the width for the next line, which
            ' takes Len of this same cell. Ten characters make the row's first field ten wide,
            ' filling print columns 1 to 10, so TAB(11) starts the next field with no overlap. The
            ' placeholder must be assigned before the RSet; in the other order Len would measure
            ' the cell's old contents.
            DataTableCHG(795, BCHG) = "0123456789"
            ' RSet pads on the left with spaces up to exactly the measured width, or keeps only
            ' the leftmost characters when the source is longer. For example, DataTable(795) =
            ' "4521" becomes six spaces followed by "4521", and an eleven-character value loses
            ' its last character. Either way the cell ends up ten characters wide, which keeps
            ' every later TAB column in line.
            DataTableCHG(795, BCHG) = RSet(DataTable(795, BCHG), Len(DataTableCHG(795, BCHG)))
            ' Width 2 for the row's second field, which fills print columns 11 and 12 before the
            ' jump to TAB(18).
            DataTableCHG(796, BCHG) = "01"
            ' The second field takes the literal 17 instead of a DataTable cell, so all twelve
            ' rows show "17" in columns 11-12. Passing an Integer where RSet expects a string
            ' compiles only because Option Strict is Off. The number becomes "17", already two
            ' characters long, so RSet neither pads nor cuts it.
            DataTableCHG(796, BCHG) = RSet(17, Len(DataTableCHG(796, BCHG)))
            ' Nine characters wide. Each of the three fields printed at TAB(18), TAB(27) and
            ' TAB(36) fills exactly the nine columns before the next stop: 18-26, 27-35 and 36-44.
            DataTableCHG(797, BCHG) = "012345678"
            ' Example: DataTable(797) = "350" is padded with six spaces to "      350", and a
            ' ten-character value keeps only its first nine characters.
            DataTableCHG(797, BCHG) = RSet(DataTable(797, BCHG), Len(DataTableCHG(797, BCHG)))
            DataTableCHG(798, BCHG) = "012345678"
            DataTableCHG(798, BCHG) = RSet(DataTable(798, BCHG), Len(DataTableCHG(798, BCHG)))
            DataTableCHG(799, BCHG) = "012345678"
            ' This nine-wide field is the last of the row's left-hand group and ends at column 44.
            ' Everything from column 45 to 81 stays blank until the pairs begin at TAB(82).
            DataTableCHG(799, BCHG) = RSet(DataTable(799, BCHG), Len(DataTableCHG(799, BCHG)))
            '2880-895)
            DataTableCHG(800, BCHG) = "01"
            ' Colon pairs start with width-2 halves. A one-character value such as "9" becomes "
            ' 9", and a three-character value such as "123" is cut to "12". So each half is
            ' exactly two characters, however long or short the source cell is.
            DataTableCHG(800, BCHG) = RSet(DataTable(800, BCHG), Len(DataTableCHG(800, BCHG)))
            DataTableCHG(801, BCHG) = "01"
            DataTableCHG(801, BCHG) = RSet(DataTable(801, BCHG), Len(DataTableCHG(801, BCHG)))
            ' The halves are read back from DataTableCHG, not from DataTable, so both RSet steps
            ' above must run first. The joined text is therefore always five characters. For
            ' example, DataTable(800) = "9" and DataTable(801) = "05" give " 9:05".
            htaisaku = DataTableCHG(800, BCHG) & ":" & DataTableCHG(801, BCHG)


            ' The first cell of the pair is reused to hold the joined result. The nine-character
            ' placeholder briefly replaces its two-character half only so that Len reports the new
            ' width. The next line overwrites it.
            DataTableCHG(800, BCHG) = "012345678"
            ' Because the joined text is always five characters, RSet to nine always adds exactly
            ' four leading spaces and never truncates: " 9:05" becomes "     9:05". Cell 801 keeps
            ' its two-character half. The first row prints only cell 800, at TAB(82).
            DataTableCHG(800, BCHG) = RSet((htaisaku), Len(DataTableCHG(800, BCHG)))
            '2960-975)
            DataTableCHG(879, BCHG) = "01"
            ' Second pair of the first row, printed at TAB(91). Cells 879 and 880 go through the
            ' same width-2, join and width-9 steps as 800 and 801. Each row's TAB(91) pair comes
            ' from this range, two cells further on per row: 879, 881 and so on up to 901.
            DataTableCHG(879, BCHG) = RSet(DataTable(879, BCHG), Len(DataTableCHG(879, BCHG)))
            '0           3.F9.F9
            DataTableCHG(880, BCHG) = "01"
            DataTableCHG(880, BCHG) = RSet(DataTable(880, BCHG), Len(DataTableCHG(880, BCHG)))

            ' Reusing htaisaku is safe here because the 800 pair's text has already been stored
            ' into DataTableCHG(800, BCHG) before this assignment replaces it.
            htaisaku = DataTableCHG(879, BCHG) & ":" & DataTableCHG(880, BCHG)
            DataTableCHG(879, BCHG) = "012345678"
            DataTableCHG(879, BCHG) = RSet((htaisaku), Len(DataTableCHG(879, BCHG)))
            '1038-1047)
            DataTableCHG(802, BCHG) = "0123456789"
            ' The second row begins here. A row's first five fields come from five consecutive
            ' cells whose first index is seven higher than the previous row's: 795, 802, 809 and
            ' so on up to 872 across the twelve rows. The next two cells, N+5 and N+6, form the
            ' pair printed at TAB(82).
            DataTableCHG(802, BCHG) = RSet(DataTable(802, BCHG), Len(DataTableCHG(802, BCHG)))
            '1048-1054)
            DataTableCHG(803, BCHG) = "01"
            ' As in every row, the second field is the fixed "17", not a copy of DataTable(803,
            ' BCHG).
            DataTableCHG(803, BCHG) = RSet(17, Len(DataTableCHG(803, BCHG)))
            '1055-1063)
            DataTableCHG(804, BCHG) = "012345678"
            DataTableCHG(804, BCHG) = RSet(DataTable(804, BCHG), Len(DataTableCHG(804, BCHG)))
            '1064-1072)
            DataTableCHG(805, BCHG) = "012345678"
            DataTableCHG(805, BCHG) = RSet(DataTable(805, BCHG), Len(DataTableCHG(805, BCHG)))
            '1073-1081)
            DataTableCHG(806, BCHG) = "012345678"
            DataTableCHG(806, BCHG) = RSet(DataTable(806, BCHG), Len(DataTableCHG(806, BCHG)))
            '1098-1107)
            DataTableCHG(809, BCHG) = "0123456789"
            ' The third row starts at 809, seven cells after 802. Its fields at TAB(18), TAB(27)
            ' and TAB(36) come from 811, 812 and 813.
            DataTableCHG(809, BCHG) = RSet(DataTable(809, BCHG), Len(DataTableCHG(809, BCHG)))
            '1108-1114)
            DataTableCHG(810, BCHG) = "01"
            DataTableCHG(810, BCHG) = RSet(17, Len(DataTableCHG(810, BCHG)))
            '1115-1123)
            DataTableCHG(811, BCHG) = "012345678"
            DataTableCHG(811, BCHG) = RSet(DataTable(811, BCHG), Len(DataTableCHG(811, BCHG)))
            '1124-1132)
            DataTableCHG(812, BCHG) = "012345678"
            DataTableCHG(812, BCHG) = RSet(DataTable(812, BCHG), Len(DataTableCHG(812, BCHG)))
            '1133-1141)
            DataTableCHG(813, BCHG) = "012345678"
            DataTableCHG(813, BCHG) = RSet(DataTable(813, BCHG), Len(DataTableCHG(813, BCHG)))
            '1142-1150)
            DataTableCHG(814, BCHG) = "012345678"
            ' Cells 814 and 815 get width 9 here, but further down they are rebuilt from DataTable
            ' as a width-2 pair, and 814 receives the joined text. DataTableCHG keeps only the
            ' last assignment, so row 3 prints the joined pair at TAB(82). That holds only while
            ' the pair block stays after this one.
            DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
            '1151-1159)
            DataTableCHG(815, BCHG) = "012345678"
            DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))
            ' Cells 883 and 884 follow the same pattern. They get width 9 now and are later
            ' rebuilt as the pair printed in row 3 at TAB(91).
            DataTableCHG(883, BCHG) = "012345678"
            DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
            '1160-1168)
            DataTableCHG(884, BCHG) = "012345678"
            DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))
            '1169-1178)
            DataTableCHG(816, BCHG) = "0123456789"
            ' The fourth row starts at 816. Its cells 821 and 822 below, like 814 and 815 in the
            ' row above, receive width 9 first and are turned into a pair later.
            DataTableCHG(816, BCHG) = RSet(DataTable(816, BCHG), Len(DataTableCHG(816, BCHG)))
            '1179-1185)
            DataTableCHG(817, BCHG) = "01"
            DataTableCHG(817, BCHG) = RSet(17, Len(DataTableCHG(817, BCHG)))
            '1186-1194)
            DataTableCHG(818, BCHG) = "012345678"
            DataTableCHG(818, BCHG) = RSet(DataTable(818, BCHG), Len(DataTableCHG(818, BCHG)))
            '1195-1203)
            DataTableCHG(819, BCHG) = "012345678"
            DataTableCHG(819, BCHG) = RSet(DataTable(819, BCHG), Len(DataTableCHG(819, BCHG)))
            '1204-1212)
            DataTableCHG(820, BCHG) = "012345678"
            DataTableCHG(820, BCHG) = RSet(DataTable(820, BCHG), Len(DataTableCHG(820, BCHG)))
            '1213-1221)
            DataTableCHG(821, BCHG) = "012345678"
            DataTableCHG(821, BCHG) = RSet(DataTable(821, BCHG), Len(DataTableCHG(821, BCHG)))
            '1222-1230)
            DataTableCHG(822, BCHG) = "012345678"
            DataTableCHG(822, BCHG) = RSet(DataTable(822, BCHG), Len(DataTableCHG(822, BCHG)))
            ' Cells 885 and 886 are likewise redone further down as row 4's TAB(91) pair, so the
            ' width-9 text set here is replaced before printing.
            DataTableCHG(885, BCHG) = "012345678"
            DataTableCHG(885, BCHG) = RSet(DataTable(885, BCHG), Len(DataTableCHG(885, BCHG)))
            '1231-1239)
            DataTableCHG(886, BCHG) = "012345678"
            DataTableCHG(886, BCHG) = RSet(DataTable(886, BCHG), Len(DataTableCHG(886, BCHG)))
            '1240-1250)
            DataTableCHG(823, BCHG) = "0123456789"
            ' The fifth row starts at 823. Cells 828 and 829 play the N+5 and N+6 role and are
            ' rebuilt as a pair later.
            DataTableCHG(823, BCHG) = RSet(DataTable(823, BCHG), Len(DataTableCHG(823, BCHG)))
            '1251-1257)
            DataTableCHG(824, BCHG) = "01"
            DataTableCHG(824, BCHG) = RSet(17, Len(DataTableCHG(824, BCHG)))
            '1258-1266)
            DataTableCHG(825, BCHG) = "012345678"
            DataTableCHG(825, BCHG) = RSet(DataTable(825, BCHG), Len(DataTableCHG(825, BCHG)))
            '1267-1275)
            DataTableCHG(826, BCHG) = "012345678"
            DataTableCHG(826, BCHG) = RSet(DataTable(826, BCHG), Len(DataTableCHG(826, BCHG)))
            '1276-1284)
            DataTableCHG(827, BCHG) = "012345678"
            DataTableCHG(827, BCHG) = RSet(DataTable(827, BCHG), Len(DataTableCHG(827, BCHG)))
            '1285-1293)
            DataTableCHG(828, BCHG) = "012345678"
            DataTableCHG(828, BCHG) = RSet(DataTable(828, BCHG), Len(DataTableCHG(828, BCHG)))
            '1294-1302)
            DataTableCHG(829, BCHG) = "012345678"
            DataTableCHG(829, BCHG) = RSet(DataTable(829, BCHG), Len(DataTableCHG(829, BCHG)))
            ' Cells 887 and 888 are rebuilt later as row 5's TAB(91) pair, so this width-9 value
            ' is replaced before any output happens.
            DataTableCHG(887, BCHG) = "012345678"
            DataTableCHG(887, BCHG) = RSet(DataTable(887, BCHG), Len(DataTableCHG(887, BCHG)))
            '1303-1311)
            DataTableCHG(888, BCHG) = "012345678"
            DataTableCHG(888, BCHG) = RSet(DataTable(888, BCHG), Len(DataTableCHG(888, BCHG)))
            '1312-1431)
            '1318-119"
            'C005 ½ÀÆ²À²ý 2750 1312-33
            '0003202721×1, C001Aý¹Ý 2751 1334-35
            DataTableCHG(3778, BCHG) = "01"
            ' From here on, the cells in the 3778-3873 range are all handled as colon pairs. In
            ' the first row, 3778:3779 prints at TAB(100) and 3780:3781 at TAB(118). The pairs
            ' starting at 3825 and 3827 fill TAB(109) and TAB(127).
            DataTableCHG(3778, BCHG) = RSet(DataTable(3778, BCHG), Len(DataTableCHG(3778, BCHG)))
            DataTableCHG(3779, BCHG) = "01"
            DataTableCHG(3779, BCHG) = RSet(DataTable(3779, BCHG), Len(DataTableCHG(3779, BCHG)))

            ' The same five-then-nine rule applies. DataTable(3778) = "10" and DataTable(3779) =
            ' "45" give "10:45", stored as four spaces followed by "10:45".
            htaisaku = DataTableCHG(3778, BCHG) & ":" & DataTableCHG(3779, BCHG)
            DataTableCHG(3778, BCHG) = "012345678"
            DataTableCHG(3778, BCHG) = RSet((htaisaku), Len(DataTableCHG(3778, BCHG)))
            'C006 Ô¼ª¾Ù Ô¼ª¾Ù 2752 1336-37
            DataTableCHG(3780, BCHG) = "01"
            DataTableCHG(3780, BCHG) = RSet(DataTable(3780, BCHG), Len(DataTableCHG(3780, BCHG)))
            DataTableCHG(3781, BCHG) = "01"
            DataTableCHG(3781, BCHG) = RSet(DataTable(3781, BCHG), Len(DataTableCHG(3781, BCHG)))

            htaisaku = DataTableCHG(3780, BCHG) & ":" & DataTableCHG(3781, BCHG)
            DataTableCHG(3780, BCHG) = "012345678"
            DataTableCHG(3780, BCHG) = RSet((htaisaku), Len(DataTableCHG(3780, BCHG)))
            'C007 ޲ÏÜº³º°²× ©ÙÌ«Ø 2753 1338-39
            DataTableCHG(3825, BCHG) = "01"
            ' The cells from 3825 upward supply each row's TAB(109) and TAB(127) pairs through row
            ' 10. This one goes to row 1 at TAB(109).
            DataTableCHG(3825, BCHG) = RSet(DataTable(3825, BCHG), Len(DataTableCHG(3825, BCHG)))
            DataTableCHG(3826, BCHG) = "01"
            DataTableCHG(3826, BCHG) = RSet(DataTable(3826, BCHG), Len(DataTableCHG(3826, BCHG)))

            htaisaku = DataTableCHG(3825, BCHG) & ":" & DataTableCHG(3826, BCHG)
            DataTableCHG(3825, BCHG) = "012345678"
            DataTableCHG(3825, BCHG) = RSet((htaisaku), Len(DataTableCHG(3825, BCHG)))
            'C008 ³Ñµ³ 2754 1340-41
            DataTableCHG(3827, BCHG) = "01"
            ' Row 1, TAB(127): the last field of the first line, ending at column 135.
            DataTableCHG(3827, BCHG) = RSet(DataTable(3827, BCHG), Len(DataTableCHG(3827, BCHG)))
            DataTableCHG(3828, BCHG) = "01"
            DataTableCHG(3828, BCHG) = RSet(DataTable(3828, BCHG), Len(DataTableCHG(3828, BCHG)))

            htaisaku = DataTableCHG(3827, BCHG) & ":" & DataTableCHG(3828, BCHG)
            DataTableCHG(3827, BCHG) = "012345678"
            DataTableCHG(3827, BCHG) = RSet((htaisaku), Len(DataTableCHG(3827, BCHG)))

            '0006810601×1, C001Aý¹Ý 2755 1342-43
            DataTableCHG(807, BCHG) = "01"
            ' Cells 807 and 808 are the sixth and seventh cells of the run that starts at 802, so
            ' this pair is row 2's TAB(82) field.
            DataTableCHG(807, BCHG) = RSet(DataTable(807, BCHG), Len(DataTableCHG(807, BCHG)))
            DataTableCHG(808, BCHG) = "01"
            DataTableCHG(808, BCHG) = RSet(DataTable(808, BCHG), Len(DataTableCHG(808, BCHG)))

            htaisaku = DataTableCHG(807, BCHG) & ":" & DataTableCHG(808, BCHG)
            DataTableCHG(807, BCHG) = "012345678"
            DataTableCHG(807, BCHG) = RSet((htaisaku), Len(DataTableCHG(807, BCHG)))

            '0006870704×1, C001Aý¹Ý 2756 1344-45
            DataTableCHG(881, BCHG) = "01"
            ' Row 2, TAB(91): the 881:882 pair, two cells after row 1's 879.
            DataTableCHG(881, BCHG) = RSet(DataTable(881, BCHG), Len(DataTableCHG(881, BCHG)))
            DataTableCHG(882, BCHG) = "01"
            DataTableCHG(882, BCHG) = RSet(DataTable(882, BCHG), Len(DataTableCHG(882, BCHG)))

            htaisaku = DataTableCHG(881, BCHG) & ":" & DataTableCHG(882, BCHG)
            DataTableCHG(881, BCHG) = "012345678"
            DataTableCHG(881, BCHG) = RSet((htaisaku), Len(DataTableCHG(881, BCHG)))
            '0006900707×1
            DataTableCHG(3782, BCHG) = "01"
            ' Row 2, TAB(100). Its second half, 3783, stays two characters wide after the join.
            DataTableCHG(3782, BCHG) = RSet(DataTable(3782, BCHG), Len(DataTableCHG(3782, BCHG)))
            DataTableCHG(3783, BCHG) = "01"
            DataTableCHG(3783, BCHG) = RSet(DataTable(3783, BCHG), Len(DataTableCHG(3783, BCHG)))

            htaisaku = DataTableCHG(3782, BCHG) & ":" & DataTableCHG(3783, BCHG)
            DataTableCHG(3782, BCHG) = "012345678"
            DataTableCHG(3782, BCHG) = RSet((htaisaku), Len(DataTableCHG(3782, BCHG)))
            'C011 ×Ñ¼Ï 2757 1346-47
            DataTableCHG(3784, BCHG) = "01"
            ' Cell 3784 is joined with 3873, formatted just below, not with 3785, so row 2's
            ' TAB(118) field is 3784:3873. Cell 3785 therefore opens row 3's TAB(100) pair, three
            ' cells after row 2's 3782 rather than four.
            DataTableCHG(3784, BCHG) = RSet(DataTable(3784, BCHG), Len(DataTableCHG(3784, BCHG)))
            'C012 ÎßŸØ-3 2758 1348-52
            DataTableCHG(3873, BCHG) = "01"
            DataTableCHG(3873, BCHG) = RSet(DataTable(3873, BCHG), Len(DataTableCHG(3873, BCHG)))

            ' Example: DataTable(3784) = "8" and DataTable(3873) = "30" join as " 8:30", which
            ' becomes "     8:30" after the width-9 step.
            htaisaku = DataTableCHG(3784, BCHG) & ":" & DataTableCHG(3873, BCHG)
            DataTableCHG(3784, BCHG) = "012345678"
            DataTableCHG(3784, BCHG) = RSet((htaisaku), Len(DataTableCHG(3784, BCHG)))
            'C010 Ù—Ò¼Þ 2759 1353-54
            DataTableCHG(3829, BCHG) = "01"
            ' Row 2, TAB(109), from the upper range that began at 3825 in row 1.
            DataTableCHG(3829, BCHG) = RSet(DataTable(3829, BCHG), Len(DataTableCHG(3829, BCHG)))
            DataTableCHG(3830, BCHG) = "01"
            DataTableCHG(3830, BCHG) = RSet(DataTable(3830, BCHG), Len(DataTableCHG(3830, BCHG)))

            htaisaku = DataTableCHG(3829, BCHG) & ":" & DataTableCHG(3830, BCHG)
            DataTableCHG(3829, BCHG) = "012345678"
            DataTableCHG(3829, BCHG) = RSet((htaisaku), Len(DataTableCHG(3829, BCHG)))
            'C014 ÕÌØÓÞ 2760 1355-56
            DataTableCHG(3831, BCHG) = "01"
            ' Row 2, TAB(127).
            DataTableCHG(3831, BCHG) = RSet(DataTable(3831, BCHG), Len(DataTableCHG(3831, BCHG)))
            DataTableCHG(3832, BCHG) = "01"
            DataTableCHG(3832, BCHG) = RSet(DataTable(3832, BCHG), Len(DataTableCHG(3832, BCHG)))

            htaisaku = DataTableCHG(3831, BCHG) & ":" & DataTableCHG(3832, BCHG)
            DataTableCHG(3831, BCHG) = "012345678"
            DataTableCHG(3831, BCHG) = RSet((htaisaku), Len(DataTableCHG(3831, BCHG)))

            ' Pair step for row 3's TAB(82) field. It reads DataTable(814) and DataTable(815)
            ' directly, so the width-9 text these cells got earlier neither feeds into this step
            ' nor survives it.
            DataTableCHG(814, BCHG) = "01"
            DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
            DataTableCHG(815, BCHG) = "01"
            DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))

            htaisaku = DataTableCHG(814, BCHG) & ":" & DataTableCHG(815, BCHG)
            DataTableCHG(814, BCHG) = "012345678"
            DataTableCHG(814, BCHG) = RSet((htaisaku), Len(DataTableCHG(814, BCHG)))

            ' Same for row 3's TAB(91) field. Cells 883 and 884 are read again from DataTable,
            ' replacing their earlier width-9 values.
            DataTableCHG(883, BCHG) = "01"
            DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
            DataTableCHG(884, BCHG) = "01"
            DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))

            htaisaku = DataTableCHG(883, BCHG) & ":" & DataTableCHG(884, BCHG)
            DataTableCHG(883, BCHG) = "012345678"
            DataTableCHG(883, BCHG) = RSet((htaisaku), Len(DataTableCHG(883, BCHG)))

            'C015 ¶Ù ¶Ù 2761 1357-58
            DataTableCHG(3785, BCHG) = "01"
            ' Row 3, TAB(100). The pairs for this row's TAB(118), TAB(109) and TAB(127) follow in
            ' the order 3787, 3833, 3835.
            DataTableCHG(3785, BCHG) = RSet(DataTable(3785, BCHG), Len(DataTableCHG(3785, BCHG)))
            DataTableCHG(3786, BCHG) = "01"
            DataTableCHG(3786, BCHG) = RSet(DataTable(3786, BCHG), Len(DataTableCHG(3786, BCHG)))

            htaisaku = DataTableCHG(3785, BCHG) & ":" & DataTableCHG(3786, BCHG)
            DataTableCHG(3785, BCHG) = "012345678"
            DataTableCHG(3785, BCHG) = RSet((htaisaku), Len(DataTableCHG(3785, BCHG)))
            'UBa ÊÞ·Þ±Ù 2762 1359-60
            DataTableCHG(3787, BCHG) = "01"
            DataTableCHG(3787, BCHG) = RSet(DataTable(3787, BCHG), Len(DataTableCHG(3787, BCHG)))
            DataTableCHG(3788, BCHG) = "01"
            DataTableCHG(3788, BCHG) = RSet(DataTable(3788, BCHG), Len(DataTableCHG(3788, BCHG)))

            htaisaku = DataTableCHG(3787, BCHG) & ":" & DataTableCHG(3788, BCHG)
            DataTableCHG(3787, BCHG) = "012345678"
            DataTableCHG(3787, BCHG) = RSet((htaisaku), Len(DataTableCHG(3787, BCHG)))
            'UBb ÊÞ·Þ±Ù 2763 1361-62
            DataTableCHG(3833, BCHG) = "01"
            DataTableCHG(3833, BCHG) = RSet(DataTable(3833, BCHG), Len(DataTableCHG(3833, BCHG)))
            DataTableCHG(3834, BCHG) = "01"
            DataTableCHG(3834, BCHG) = RSet(DataTable(3834, BCHG), Len(DataTableCHG(3834, BCHG)))

            htaisaku = DataTableCHG(3833, BCHG) & ":" & DataTableCHG(3834, BCHG)
            DataTableCHG(3833, BCHG) = "012345678"
            DataTableCHG(3833, BCHG) = RSet((htaisaku), Len(DataTableCHG(3833, BCHG)))
            'UBc ÊÞ·Þ±Ù 2764 1363-64
            DataTableCHG(3835, BCHG) = "01"
            DataTableCHG(3835, BCHG) = RSet(DataTable(3835, BCHG), Len(DataTableCHG(3835, BCHG)))
            DataTableCHG(3836, BCHG) = "01"
            DataTableCHG(3836, BCHG) = RSet(DataTable(3836, BCHG), Len(DataTableCHG(3836, BCHG)))

            htaisaku = DataTableCHG(3835, BCHG) & ":" & DataTableCHG(3836, BCHG)
            DataTableCHG(3835, BCHG) = "012345678"
            DataTableCHG(3835, BCHG) = RSet((htaisaku), Len(DataTableCHG(3835, BCHG)))

            ' Row 4's TAB(82) pair, 821:822, overwrites the width-9 values these cells received
            ' where the row's fixed fields were set.
            DataTableCHG(821, BCHG) = "01"
            DataTableCHG(821, BCHG) = RSet(DataTable(821, BCHG), Len(DataTableCHG(821, BCHG)))
            DataTableCHG(822, BCHG) = "01"
            DataTableCHG(822, BCHG) = RSet(DataTable(822, BCHG), Len(DataTableCHG(822, BCHG)))

            htaisaku = DataTableCHG(821, BCHG) & ":" & DataTableCHG(822, BCHG)
            DataTableCHG(821, BCHG) = "012345678"
            DataTableCHG(821, BCHG) = RSet((htaisaku), Len(DataTableCHG(821, BCHG)))

            ' Row 4, TAB(91). Cell 886 keeps its two-character half after the join.
            DataTableCHG(885, BCHG) = "01"
            DataTableCHG(885, BCHG) = RSet(DataTable(885, BCHG), Len(DataTableCHG(885, BCHG)))
            DataTableCHG(886, BCHG) = "01"
            DataTableCHG(886, BCHG) = RSet(DataTable(886, BCHG), Len(DataTableCHG(886, BCHG)))

            htaisaku = DataTableCHG(885, BCHG) & ":" & DataTableCHG(886, BCHG)
            DataTableCHG(885, BCHG) = "012345678"
            DataTableCHG(885, BCHG) = RSet((htaisaku), Len(DataTableCHG(885, BCHG)))

            'UNo1 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2765 1365-66
            DataTableCHG(3789, BCHG) = "01"
            ' Row 4's TAB(100) pair. Cell 3791 fills TAB(118), and 3837 and 3839 fill TAB(109) and
            ' TAB(127).
            DataTableCHG(3789, BCHG) = RSet(DataTable(3789, BCHG), Len(DataTableCHG(3789, BCHG)))
            DataTableCHG(3790, BCHG) = "01"
            DataTableCHG(3790, BCHG) = RSet(DataTable(3790, BCHG), Len(DataTableCHG(3790, BCHG)))

            htaisaku = DataTableCHG(3789, BCHG) & ":" & DataTableCHG(3790, BCHG)
            DataTableCHG(3789, BCHG) = "012345678"
            DataTableCHG(3789, BCHG) = RSet((htaisaku), Len(DataTableCHG(3789, BCHG)))
            'UNo2 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2766 1367-68
            DataTableCHG(3791, BCHG) = "01"
            DataTableCHG(3791, BCHG) = RSet(DataTable(3791, BCHG), Len(DataTableCHG(3791, BCHG)))
            DataTableCHG(3792, BCHG) = "01"
            DataTableCHG(3792, BCHG) = RSet(DataTable(3792, BCHG), Len(DataTableCHG(3792, BCHG)))

            htaisaku = DataTableCHG(3791, BCHG) & ":" & DataTableCHG(3792, BCHG)
            DataTableCHG(3791, BCHG) = "012345678"
            DataTableCHG(3791, BCHG) = RSet((htaisaku), Len(DataTableCHG(3791, BCHG)))
            'UNo3 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2767 1369-70
            DataTableCHG(3837, BCHG) = "01"
            DataTableCHG(3837, BCHG) = RSet(DataTable(3837, BCHG), Len(DataTableCHG(3837, BCHG)))
            DataTableCHG(3838, BCHG) = "01"
            DataTableCHG(3838, BCHG) = RSet(DataTable(3838, BCHG), Len(DataTableCHG(3838, BCHG)))

            htaisaku = DataTableCHG(3837, BCHG) & ":" & DataTableCHG(3838, BCHG)
            DataTableCHG(3837, BCHG) = "012345678"
            DataTableCHG(3837, BCHG) = RSet((htaisaku), Len(DataTableCHG(3837, BCHG)))
            'UNo4 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2768 1371-72
            DataTableCHG(3839, BCHG) = "01"
            DataTableCHG(3839, BCHG) = RSet(DataTable(3839, BCHG), Len(DataTableCHG(3839, BCHG)))
            DataTableCHG(3840, BCHG) = "01"
            DataTableCHG(3840, BCHG) = RSet(DataTable(3840, BCHG), Len(DataTableCHG(3840, BCHG)))

            htaisaku = DataTableCHG(3839, BCHG) & ":" & DataTableCHG(3840, BCHG)
            DataTableCHG(3839, BCHG) = "012345678"
            DataTableCHG(3839, BCHG) = RSet((htaisaku), Len(DataTableCHG(3839, BCHG)))

            ' Row 5's TAB(82) pair, followed by 887:888 for TAB(91). Both pairs replace width-9
            ' values set in the row's first block.
            DataTableCHG(828, BCHG) = "01"
            DataTableCHG(828, BCHG) = RSet(DataTable(828, BCHG), Len(DataTableCHG(828, BCHG)))
            DataTableCHG(829, BCHG) = "01"
            DataTableCHG(829, BCHG) = RSet(DataTable(829, BCHG), Len(DataTableCHG(829, BCHG)))

            htaisaku = DataTableCHG(828, BCHG) & ":" & DataTableCHG(829, BCHG)
            DataTableCHG(828, BCHG) = "012345678"
            DataTableCHG(828, BCHG) = RSet((htaisaku), Len(DataTableCHG(828, BCHG)))

            DataTableCHG(887, BCHG) = "01"
            DataTableCHG(887, BCHG) = RSet(DataTable(887, BCHG), Len(DataTableCHG(887, BCHG)))
            DataTableCHG(888, BCHG) = "01"
            DataTableCHG(888, BCHG) = RSet(DataTable(888, BCHG), Len(DataTableCHG(888, BCHG)))

            htaisaku = DataTableCHG(887, BCHG) & ":" & DataTableCHG(888, BCHG)
            DataTableCHG(887, BCHG) = "012345678"
            DataTableCHG(887, BCHG) = RSet((htaisaku), Len(DataTableCHG(887, BCHG)))

            'UNo5 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2769 1373-74
            DataTableCHG(3793, BCHG) = "01"
            ' Row 5's TAB(100) pair, followed by 3795 for TAB(118) and by 3841 and 3843 for
            ' TAB(109) and TAB(127).
            DataTableCHG(3793, BCHG) = RSet(DataTable(3793, BCHG), Len(DataTableCHG(3793, BCHG)))
            DataTableCHG(3794, BCHG) = "01"
            DataTableCHG(3794, BCHG) = RSet(DataTable(3794, BCHG), Len(DataTableCHG(3794, BCHG)))

            htaisaku = DataTableCHG(3793, BCHG) & ":" & DataTableCHG(3794, BCHG)
            DataTableCHG(3793, BCHG) = "012345678"
            DataTableCHG(3793, BCHG) = RSet((htaisaku), Len(DataTableCHG(3793, BCHG)))
            'UNo6 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2770 1375-76
            DataTableCHG(3795, BCHG) = "01"
            DataTableCHG(3795, BCHG) = RSet(DataTable(3795, BCHG), Len(DataTableCHG(3795, BCHG)))
            DataTableCHG(3796, BCHG) = "01"
            DataTableCHG(3796, BCHG) = RSet(DataTable(3796, BCHG), Len(DataTableCHG(3796, BCHG)))

            htaisaku = DataTableCHG(3795, BCHG) & ":" & DataTableCHG(3796, BCHG)
            DataTableCHG(3795, BCHG) = "012345678"
            DataTableCHG(3795, BCHG) = RSet((htaisaku), Len(DataTableCHG(3795, BCHG)))
            'UNo7 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2771 1377-78
            DataTableCHG(3841, BCHG) = "01"
            DataTableCHG(3841, BCHG) = RSet(DataTable(3841, BCHG), Len(DataTableCHG(3841, BCHG)))
            DataTableCHG(3842, BCHG) = "01"
            DataTableCHG(3842, BCHG) = RSet(DataTable(3842, BCHG), Len(DataTableCHG(3842, BCHG)))

            htaisaku = DataTableCHG(3841, BCHG) & ":" & DataTableCHG(3842, BCHG)
            DataTableCHG(3841, BCHG) = "012345678"
            DataTableCHG(3841, BCHG) = RSet((htaisaku), Len(DataTableCHG(3841, BCHG)))
            'UNo8 ÈÙ¶ ½ÏÀÞ×¸Ø°Ñ¼Þ 2772 1379-80
            DataTableCHG(3843, BCHG) = "01"
            DataTableCHG(3843, BCHG) = RSet(DataTable(3843, BCHG), Len(DataTableCHG(3843, BCHG)))
            DataTableCHG(3844, BCHG) = "01"
            DataTableCHG(3844, BCHG) = RSet(DataTable(3844, BCHG), Len(DataTableCHG(3844, BCHG)))

            htaisaku = DataTableCHG(3843, BCHG) & ":" & DataTableCHG(3844, BCHG)
            DataTableCHG(3843, BCHG) = "012345678"
            DataTableCHG(3843, BCHG) = RSet((htaisaku), Len(DataTableCHG(3843, BCHG)))

            '1425-1432)
            DataTableCHG(830, BCHG) = "0123456789"
            ' The sixth row starts at 830, seven after 823. Its second field is again the fixed
            ' "17".
            DataTableCHG(830, BCHG) = RSet(DataTable(830, BCHG), Len(DataTableCHG(830, BCHG)))
            '1433-1439)
            DataTableCHG(831, BCHG) = "01"
            DataTableCHG(831, BCHG) = RSet(17, Len(DataTableCHG(831, BCHG)))
            '1440-1448)
            DataTableCHG(832, BCHG) = "012345678"
            DataTableCHG(832, BCHG) = RSet(DataTable(832, BCHG), Len(DataTableCHG(832, BCHG)))
            '1449-1457)
            DataTableCHG(833, BCHG) = "012345678"
            DataTableCHG(833, BCHG) = RSet(DataTable(833, BCHG), Len(DataTableCHG(833, BCHG)))
            '1458-1466)
            DataTableCHG(834, BCHG) = "012345678"
            DataTableCHG(834, BCHG) = RSet(DataTable(834, BCHG), Len(DataTableCHG(834, BCHG)))
            '1467-1475)
            DataTableCHG(835, BCHG) = "012345678"
            DataTableCHG(835, BCHG) = RSet(DataTable(835, BCHG), Len(DataTableCHG(835, BCHG)))
            '1476-1484)
            DataTableCHG(836, BCHG) = "012345678"
            DataTableCHG(836, BCHG) = RSet(DataTable(836, BCHG), Len(DataTableCHG(836, BCHG)))

            DataTableCHG(889, BCHG) = "012345678"
            ' Cells 889 and 890 get width 9 here but are rebuilt below as row 6's TAB(91) pair.
            DataTableCHG(889, BCHG) = RSet(DataTable(889, BCHG), Len(DataTableCHG(889, BCHG)))
            '1485-1493)
            DataTableCHG(890, BCHG) = "012345678"
            DataTableCHG(890, BCHG) = RSet(DataTable(890, BCHG), Len(DataTableCHG(890, BCHG)))
            '1494-1504)
            DataTableCHG(835, BCHG) = "01"
            ' Row 6's TAB(82) pair. The width-9 text given to 835 and 836 a few lines up is
            ' discarded, because these lines read DataTable again.
            DataTableCHG(835, BCHG) = RSet(DataTable(835, BCHG), Len(DataTableCHG(835, BCHG)))
            DataTableCHG(836, BCHG) = "01"
            ' The pair printed at TAB(82) of the sixth row joins DataTable(835) and
            ' DataTable(836). For example, DataTable(835) = "7" and DataTable(836) = "17" give
            ' " 7:17", printed after four spaces.
            DataTableCHG(836, BCHG) = RSet(DataTable(836, BCHG), Len(DataTableCHG(836, BCHG)))

            ' After this, 835 holds nine characters and 836 keeps its two-character half. Only 835
            ' appears in row 6.
            htaisaku = DataTableCHG(835, BCHG) & ":" & DataTableCHG(836, BCHG)
            DataTableCHG(835, BCHG) = "012345678"
            DataTableCHG(835, BCHG) = RSet((htaisaku), Len(DataTableCHG(835, BCHG)))

            DataTableCHG(889, BCHG) = "01"
            DataTableCHG(889, BCHG) = RSet(DataTable(889, BCHG), Len(DataTableCHG(889, BCHG)))
            DataTableCHG(890, BCHG) = "01"
            DataTableCHG(890, BCHG) = RSet(DataTable(890, BCHG), Len(DataTableCHG(890, BCHG)))

            htaisaku = DataTableCHG(889, BCHG) & ":" & DataTableCHG(890, BCHG)
            DataTableCHG(889, BCHG) = "012345678"
            DataTableCHG(889, BCHG) = RSet((htaisaku), Len(DataTableCHG(889, BCHG)))

            'phSg Ù¸Ò ÊÞ×ÝºÝ (ËÈ¸ÓÌ×²Ò)
            DataTableCHG(3797, BCHG) = "01"
            ' Row 6's TAB(100) pair. Cells 3799, 3845 and 3847 complete the row at TAB(118),
            ' TAB(109) and TAB(127).
            DataTableCHG(3797, BCHG) = RSet(DataTable(3797, BCHG), Len(DataTableCHG(3797, BCHG)))
            DataTableCHG(3798, BCHG) = "01"
            DataTableCHG(3798, BCHG) = RSet(DataTable(3798, BCHG), Len(DataTableCHG(3798, BCHG)))

            htaisaku = DataTableCHG(3797, BCHG) & ":" & DataTableCHG(3798, BCHG)
            DataTableCHG(3797, BCHG) = "012345678"
            DataTableCHG(3797, BCHG) = RSet((htaisaku), Len(DataTableCHG(3797, BCHG)))
            'Ù¸Ò Ì×²Ò »ÓÞ²¸ÆÑ°¹
            DataTableCHG(3799, BCHG) = "01"
            DataTableCHG(3799, BCHG) = RSet(DataTable(3799, BCHG), Len(DataTableCHG(3799, BCHG)))
            DataTableCHG(3800, BCHG) = "01"
            DataTableCHG(3800, BCHG) = RSet(DataTable(3800, BCHG), Len(DataTableCHG(3800, BCHG)))

            htaisaku = DataTableCHG(3799, BCHG) & ":" & DataTableCHG(3800, BCHG)
            DataTableCHG(3799, BCHG) = "012345678"
            DataTableCHG(3799, BCHG) = RSet((htaisaku), Len(DataTableCHG(3799, BCHG)))
            '×ÝºÝ¸×» É®³¼Þ
            DataTableCHG(3845, BCHG) = "01"
            DataTableCHG(3845, BCHG) = RSet(DataTable(3845, BCHG), Len(DataTableCHG(3845, BCHG)))
            DataTableCHG(3846, BCHG) = "01"
            DataTableCHG(3846, BCHG) = RSet(DataTable(3846, BCHG), Len(DataTableCHG(3846, BCHG)))

            htaisaku = DataTableCHG(3845, BCHG) & ":" & DataTableCHG(3846, BCHG)
            DataTableCHG(3845, BCHG) = "012345678"
            DataTableCHG(3845, BCHG) = RSet((htaisaku), Len(DataTableCHG(3845, BCHG)))
            '°¸ÙÓ¼
            DataTableCHG(3847, BCHG) = "01"
            DataTableCHG(3847, BCHG) = RSet(DataTable(3847, BCHG), Len(DataTableCHG(3847, BCHG)))
            DataTableCHG(3848, BCHG) = "01"
            DataTableCHG(3848, BCHG) = RSet(DataTable(3848, BCHG), Len(DataTableCHG(3848, BCHG)))

            htaisaku = DataTableCHG(3847, BCHG) & ":" & DataTableCHG(3848, BCHG)
            DataTableCHG(3847, BCHG) = "012345678"
            DataTableCHG(3847, BCHG) = RSet((htaisaku), Len(DataTableCHG(3847, BCHG)))
            'øÀÞ°ÄØÔÌ°Ù¼Þ-32
            DataTableCHG(837, BCHG) = "0123456789"
            ' Row 7 repeats the row pattern without per-field notes: 837 ten wide, the fixed "17",
            ' and 839 to 841 nine wide for TAB(18), TAB(27) and TAB(36).
            DataTableCHG(837, BCHG) = RSet(DataTable(837, BCHG), Len(DataTableCHG(837, BCHG)))
            DataTableCHG(838, BCHG) = "01"
            DataTableCHG(838, BCHG) = RSet(17, Len(DataTableCHG(838, BCHG)))
            DataTableCHG(839, BCHG) = "012345678"
            DataTableCHG(839, BCHG) = RSet(DataTable(839, BCHG), Len(DataTableCHG(839, BCHG)))
            DataTableCHG(840, BCHG) = "012345678"
            DataTableCHG(840, BCHG) = RSet(DataTable(840, BCHG), Len(DataTableCHG(840, BCHG)))
            DataTableCHG(841, BCHG) = "012345678"
            DataTableCHG(841, BCHG) = RSet(DataTable(841, BCHG), Len(DataTableCHG(841, BCHG)))
            DataTableCHG(842, BCHG) = "012345678"
            DataTableCHG(842, BCHG) = RSet(DataTable(842, BCHG), Len(DataTableCHG(842, BCHG)))
            DataTableCHG(843, BCHG) = "012345678"
            DataTableCHG(843, BCHG) = RSet(DataTable(843, BCHG), Len(DataTableCHG(843, BCHG)))
            DataTableCHG(891, BCHG) = "012345678"
            DataTableCHG(891, BCHG) = RSet(DataTable(891, BCHG), Len(DataTableCHG(891, BCHG)))
            DataTableCHG(892, BCHG) = "012345678"
            DataTableCHG(892, BCHG) = RSet(DataTable(892, BCHG), Len(DataTableCHG(892, BCHG)))
            ' Cells 842:843 and then 891:892 become row 7's TAB(82) and TAB(91) pairs. They
            ' overwrite the width-9 values just given to those four cells.
            DataTableCHG(842, BCHG) = "01"
            DataTableCHG(842, BCHG) = RSet(DataTable(842, BCHG), Len(DataTableCHG(842, BCHG)))
            DataTableCHG(843, BCHG) = "01"
            DataTableCHG(843, BCHG) = RSet(DataTable(843, BCHG), Len(DataTableCHG(843, BCHG)))

            htaisaku = DataTableCHG(842, BCHG) & ":" & DataTableCHG(843, BCHG)
            DataTableCHG(842, BCHG) = "012345678"
            DataTableCHG(842, BCHG) = RSet((htaisaku), Len(DataTableCHG(842, BCHG)))

            DataTableCHG(891, BCHG) = "01"
            DataTableCHG(891, BCHG) = RSet(DataTable(891, BCHG), Len(DataTableCHG(891, BCHG)))
            DataTableCHG(892, BCHG) = "01"
            DataTableCHG(892, BCHG) = RSet(DataTable(892, BCHG), Len(DataTableCHG(892, BCHG)))

            htaisaku = DataTableCHG(891, BCHG) & ":" & DataTableCHG(892, BCHG)
            DataTableCHG(891, BCHG) = "012345678"
            DataTableCHG(891, BCHG) = RSet((htaisaku), Len(DataTableCHG(891, BCHG)))
            'øÀÞ°ÄØÁüÞ²Ä °Ù¼Þ-20
            DataTableCHG(3801, BCHG) = "01"
            ' Row 7's TAB(100) pair. Cells 3803, 3849 and 3851 complete the row.
            DataTableCHG(3801, BCHG) = RSet(DataTable(3801, BCHG), Len(DataTableCHG(3801, BCHG)))
            DataTableCHG(3802, BCHG) = "01"
            DataTableCHG(3802, BCHG) = RSet(DataTable(3802, BCHG), Len(DataTableCHG(3802, BCHG)))

            htaisaku = DataTableCHG(3801, BCHG) & ":" & DataTableCHG(3802, BCHG)
            DataTableCHG(3801, BCHG) = "012345678"
            DataTableCHG(3801, BCHG) = RSet((htaisaku), Len(DataTableCHG(3801, BCHG)))
            'Ð•¹ ÊÞ×ÝÀ¸»ÂÞÔÐ»ÞÜ
            DataTableCHG(3803, BCHG) = "01"
            DataTableCHG(3803, BCHG) = RSet(DataTable(3803, BCHG), Len(DataTableCHG(3803, BCHG)))
            DataTableCHG(3804, BCHG) = "01"
            DataTableCHG(3804, BCHG) = RSet(DataTable(3804, BCHG), Len(DataTableCHG(3804, BCHG)))

            htaisaku = DataTableCHG(3803, BCHG) & ":" & DataTableCHG(3804, BCHG)
            DataTableCHG(3803, BCHG) = "012345678"
            DataTableCHG(3803, BCHG) = RSet((htaisaku), Len(DataTableCHG(3803, BCHG)))
            'Ù¼ÊÞºÝÏ«Ý
            DataTableCHG(3849, BCHG) = "01"
            DataTableCHG(3849, BCHG) = RSet(DataTable(3849, BCHG), Len(DataTableCHG(3849, BCHG)))
            DataTableCHG(3850, BCHG) = "01"
            DataTableCHG(3850, BCHG) = RSet(DataTable(3850, BCHG), Len(DataTableCHG(3850, BCHG)))

            htaisaku = DataTableCHG(3849, BCHG) & ":" & DataTableCHG(3850, BCHG)
            DataTableCHG(3849, BCHG) = "012345678"
            DataTableCHG(3849, BCHG) = RSet((htaisaku), Len(DataTableCHG(3849, BCHG)))
            'øÀÞ°ÄØÌÒÝÉÞâÝ °Ù¼Þ-17
            DataTableCHG(3851, BCHG) = "01"
            DataTableCHG(3851, BCHG) = RSet(DataTable(3851, BCHG), Len(DataTableCHG(3851, BCHG)))
            DataTableCHG(3852, BCHG) = "01"
            DataTableCHG(3852, BCHG) = RSet(DataTable(3852, BCHG), Len(DataTableCHG(3852, BCHG)))

            htaisaku = DataTableCHG(3851, BCHG) & ":" & DataTableCHG(3852, BCHG)
            DataTableCHG(3851, BCHG) = "012345678"
            DataTableCHG(3851, BCHG) = RSet((htaisaku), Len(DataTableCHG(3851, BCHG)))
            '1521-1529)
            DataTableCHG(844, BCHG) = "0123456789"
            ' The eighth row starts at 844. Cells 849, 850, 893 and 894 are set to width 9 and
            ' then redone as the pairs at TAB(82) and TAB(91).
            DataTableCHG(844, BCHG) = RSet(DataTable(844, BCHG), Len(DataTableCHG(844, BCHG)))
            '1533-1535)
            DataTableCHG(845, BCHG) = "01"
            DataTableCHG(845, BCHG) = RSet(17, Len(DataTableCHG(845, BCHG)))
            DataTableCHG(846, BCHG) = "012345678"
            DataTableCHG(846, BCHG) = RSet(DataTable(846, BCHG), Len(DataTableCHG(846, BCHG)))
            DataTableCHG(847, BCHG) = "012345678"
            DataTableCHG(847, BCHG) = RSet(DataTable(847, BCHG), Len(DataTableCHG(847, BCHG)))
            DataTableCHG(848, BCHG) = "012345678"
            DataTableCHG(848, BCHG) = RSet(DataTable(848, BCHG), Len(DataTableCHG(848, BCHG)))
            DataTableCHG(849, BCHG) = "012345678"
            DataTableCHG(849, BCHG) = RSet(DataTable(849, BCHG), Len(DataTableCHG(849, BCHG)))
            DataTableCHG(850, BCHG) = "012345678"
            DataTableCHG(850, BCHG) = RSet(DataTable(850, BCHG), Len(DataTableCHG(850, BCHG)))
            DataTableCHG(893, BCHG) = "012345678"
            DataTableCHG(893, BCHG) = RSet(DataTable(893, BCHG), Len(DataTableCHG(893, BCHG)))
            DataTableCHG(894, BCHG) = "012345678"
            DataTableCHG(894, BCHG) = RSet(DataTable(894, BCHG), Len(DataTableCHG(894, BCHG)))
            DataTableCHG(849, BCHG) = "01"
            DataTableCHG(849, BCHG) = RSet(DataTable(849, BCHG), Len(DataTableCHG(849, BCHG)))
            DataTableCHG(850, BCHG) = "01"
            DataTableCHG(850, BCHG) = RSet(DataTable(850, BCHG), Len(DataTableCHG(850, BCHG)))

            htaisaku = DataTableCHG(849, BCHG) & ":" & DataTableCHG(850, BCHG)
            DataTableCHG(849, BCHG) = "012345678"
            DataTableCHG(849, BCHG) = RSet((htaisaku), Len(DataTableCHG(849, BCHG)))

            DataTableCHG(893, BCHG) = "01"
            DataTableCHG(893, BCHG) = RSet(DataTable(893, BCHG), Len(DataTableCHG(893, BCHG)))
            DataTableCHG(894, BCHG) = "01"
            DataTableCHG(894, BCHG) = RSet(DataTable(894, BCHG), Len(DataTableCHG(894, BCHG)))

            htaisaku = DataTableCHG(893, BCHG) & ":" & DataTableCHG(894, BCHG)
            DataTableCHG(893, BCHG) = "012345678"
            DataTableCHG(893, BCHG) = RSet((htaisaku), Len(DataTableCHG(893, BCHG)))

            ' Row 8's last four pairs are built in the order 3805, 3807, 3853, 3855. They print at
            ' TAB(100), TAB(118), TAB(109) and TAB(127).
            DataTableCHG(3805, BCHG) = "01"
            DataTableCHG(3805, BCHG) = RSet(DataTable(3805, BCHG), Len(DataTableCHG(3805, BCHG)))
            DataTableCHG(3806, BCHG) = "01"
            DataTableCHG(3806, BCHG) = RSet(DataTable(3806, BCHG), Len(DataTableCHG(3806, BCHG)))

            htaisaku = DataTableCHG(3805, BCHG) & ":" & DataTableCHG(3806, BCHG)
            DataTableCHG(3805, BCHG) = "012345678"
            DataTableCHG(3805, BCHG) = RSet((htaisaku), Len(DataTableCHG(3805, BCHG)))

            DataTableCHG(3807, BCHG) = "01"
            DataTableCHG(3807, BCHG) = RSet(DataTable(3807, BCHG), Len(DataTableCHG(3807, BCHG)))
            DataTableCHG(3808, BCHG) = "01"
            DataTableCHG(3808, BCHG) = RSet(DataTable(3808, BCHG), Len(DataTableCHG(3808, BCHG)))

            htaisaku = DataTableCHG(3807, BCHG) & ":" & DataTableCHG(3808, BCHG)
            DataTableCHG(3807, BCHG) = "012345678"
            DataTableCHG(3807, BCHG) = RSet((htaisaku), Len(DataTableCHG(3807, BCHG)))

            DataTableCHG(3853, BCHG) = "01"
            DataTableCHG(3853, BCHG) = RSet(DataTable(3853, BCHG), Len(DataTableCHG(3853, BCHG)))
            DataTableCHG(3854, BCHG) = "01"
            DataTableCHG(3854, BCHG) = RSet(DataTable(3854, BCHG), Len(DataTableCHG(3854, BCHG)))

            htaisaku = DataTableCHG(3853, BCHG) & ":" & DataTableCHG(3854, BCHG)
            DataTableCHG(3853, BCHG) = "012345678"
            DataTableCHG(3853, BCHG) = RSet((htaisaku), Len(DataTableCHG(3853, BCHG)))
            'øÀÞ°ÄØÏÝÁÒÛ °Ù¼Þ-23 (192BASE)
            DataTableCHG(3855, BCHG) = "01"
            DataTableCHG(3855, BCHG) = RSet(DataTable(3855, BCHG), Len(DataTableCHG(3855, BCHG)))
            DataTableCHG(3856, BCHG) = "01"
            DataTableCHG(3856, BCHG) = RSet(DataTable(3856, BCHG), Len(DataTableCHG(3856, BCHG)))

            htaisaku = DataTableCHG(3855, BCHG) & ":" & DataTableCHG(3856, BCHG)
            DataTableCHG(3855, BCHG) = "012345678"
            DataTableCHG(3855, BCHG) = RSet((htaisaku), Len(DataTableCHG(3855, BCHG)))
            '1577-1635)
            DataTableCHG(851, BCHG) = "0123456789"
            ' The ninth row starts at 851. As in every row, cell 852 is filled with "17" rather
            ' than from DataTable.
            DataTableCHG(851, BCHG) = RSet(DataTable(851, BCHG), Len(DataTableCHG(851, BCHG)))
            'UX3 °ÄØÔÌ°Ù¼Þ-48
            DataTableCHG(852, BCHG) = "01"
            DataTableCHG(852, BCHG) = RSet(17, Len(DataTableCHG(852, BCHG)))
            DataTableCHG(853, BCHG) = "012345678"
            DataTableCHG(853, BCHG) = RSet(DataTable(853, BCHG), Len(DataTableCHG(853, BCHG)))
            DataTableCHG(854, BCHG) = "012345678"
            DataTableCHG(854, BCHG) = RSet(DataTable(854, BCHG), Len(DataTableCHG(854, BCHG)))
            DataTableCHG(855, BCHG) = "012345678"
            DataTableCHG(855, BCHG) = RSet(DataTable(855, BCHG), Len(DataTableCHG(855, BCHG)))
            DataTableCHG(856, BCHG) = "012345678"
            DataTableCHG(856, BCHG) = RSet(DataTable(856, BCHG), Len(DataTableCHG(856, BCHG)))
            DataTableCHG(857, BCHG) = "012345678"
            DataTableCHG(857, BCHG) = RSet(DataTable(857, BCHG), Len(DataTableCHG(857, BCHG)))
            'UX2 Ô¼ª¾Ù
            DataTableCHG(895, BCHG) = "012345678"
            ' The width-9 value for 895 and 896 is replaced below, when these cells become row 9's
            ' TAB(91) pair.
            DataTableCHG(895, BCHG) = RSet(DataTable(895, BCHG), Len(DataTableCHG(895, BCHG)))
            'UX3 °ÄØÔÌ°Ù¼Þ-48
            DataTableCHG(896, BCHG) = "012345678"
            DataTableCHG(896, BCHG) = RSet(DataTable(896, BCHG), Len(DataTableCHG(896, BCHG)))
            ' Row 9's TAB(82) pair, from cells 856 and 857.
            DataTableCHG(856, BCHG) = "01"
            DataTableCHG(856, BCHG) = RSet(DataTable(856, BCHG), Len(DataTableCHG(856, BCHG)))
            DataTableCHG(857, BCHG) = "01"
            DataTableCHG(857, BCHG) = RSet(DataTable(857, BCHG), Len(DataTableCHG(857, BCHG)))

            htaisaku = DataTableCHG(856, BCHG) & ":" & DataTableCHG(857, BCHG)
            DataTableCHG(856, BCHG) = "012345678"
            DataTableCHG(856, BCHG) = RSet((htaisaku), Len(DataTableCHG(856, BCHG)))

            DataTableCHG(895, BCHG) = "01"
            DataTableCHG(895, BCHG) = RSet(DataTable(895, BCHG), Len(DataTableCHG(895, BCHG)))
            DataTableCHG(896, BCHG) = "01"
            DataTableCHG(896, BCHG) = RSet(DataTable(896, BCHG), Len(DataTableCHG(896, BCHG)))

            htaisaku = DataTableCHG(895, BCHG) & ":" & DataTableCHG(896, BCHG)
            DataTableCHG(895, BCHG) = "012345678"
            DataTableCHG(895, BCHG) = RSet((htaisaku), Len(DataTableCHG(895, BCHG)))

            ' Row 9's TAB(100) and TAB(118) pairs, from 3809 and 3811.
            DataTableCHG(3809, BCHG) = "01"
            DataTableCHG(3809, BCHG) = RSet(DataTable(3809, BCHG), Len(DataTableCHG(3809, BCHG)))
            DataTableCHG(3810, BCHG) = "01"
            DataTableCHG(3810, BCHG) = RSet(DataTable(3810, BCHG), Len(DataTableCHG(3810, BCHG)))

            htaisaku = DataTableCHG(3809, BCHG) & ":" & DataTableCHG(3810, BCHG)
            DataTableCHG(3809, BCHG) = "012345678"
            DataTableCHG(3809, BCHG) = RSet((htaisaku), Len(DataTableCHG(3809, BCHG)))

            DataTableCHG(3811, BCHG) = "01"
            DataTableCHG(3811, BCHG) = RSet(DataTable(3811, BCHG), Len(DataTableCHG(3811, BCHG)))
            DataTableCHG(3812, BCHG) = "01"
            DataTableCHG(3812, BCHG) = RSet(DataTable(3812, BCHG), Len(DataTableCHG(3812, BCHG)))

            htaisaku = DataTableCHG(3811, BCHG) & ":" & DataTableCHG(3812, BCHG)
            DataTableCHG(3811, BCHG) = "012345678"
            DataTableCHG(3811, BCHG) = RSet((htaisaku), Len(DataTableCHG(3811, BCHG)))

            'JD2 Ï¶³ÄøÀÞ°ÄØÔÌ°Ù¼Þ-48 (á¬Û°ÜÌÞ¸ÜÎßÆÞØ
            DataTableCHG(3857, BCHG) = "01"
            ' Row 9's TAB(109) and TAB(127) pairs, from 3857 and 3859.
            DataTableCHG(3857, BCHG) = RSet(DataTable(3857, BCHG), Len(DataTableCHG(3857, BCHG)))
            DataTableCHG(3858, BCHG) = "01"
            DataTableCHG(3858, BCHG) = RSet(DataTable(3858, BCHG), Len(DataTableCHG(3858, BCHG)))

            htaisaku = DataTableCHG(3857, BCHG) & ":" & DataTableCHG(3858, BCHG)
            DataTableCHG(3857, BCHG) = "012345678"
            DataTableCHG(3857, BCHG) = RSet((htaisaku), Len(DataTableCHG(3857, BCHG)))
            'JD3 Ï¶³ÄÔ¼ª¾Ù
            DataTableCHG(3859, BCHG) = "01"
            DataTableCHG(3859, BCHG) = RSet(DataTable(3859, BCHG), Len(DataTableCHG(3859, BCHG)))
            DataTableCHG(3860, BCHG) = "01"
            DataTableCHG(3860, BCHG) = RSet(DataTable(3860, BCHG), Len(DataTableCHG(3860, BCHG)))

            htaisaku = DataTableCHG(3859, BCHG) & ":" & DataTableCHG(3860, BCHG)
            DataTableCHG(3859, BCHG) = "012345678"
            DataTableCHG(3859, BCHG) = RSet((htaisaku), Len(DataTableCHG(3859, BCHG)))
            '1682-1690)
            DataTableCHG(858, BCHG) = "0123456789"
            ' The tenth row starts at 858. As before, 863, 864, 897 and 898 first get width 9 and
            ' are then rebuilt as the TAB(82) and TAB(91) pairs.
            DataTableCHG(858, BCHG) = RSet(DataTable(858, BCHG), Len(DataTableCHG(858, BCHG)))
            DataTableCHG(859, BCHG) = "01"
            DataTableCHG(859, BCHG) = RSet(17, Len(DataTableCHG(859, BCHG)))
            DataTableCHG(860, BCHG) = "012345678"
            DataTableCHG(860, BCHG) = RSet(DataTable(860, BCHG), Len(DataTableCHG(860, BCHG)))
            DataTableCHG(861, BCHG) = "012345678"
            DataTableCHG(861, BCHG) = RSet(DataTable(861, BCHG), Len(DataTableCHG(861, BCHG)))
            DataTableCHG(862, BCHG) = "012345678"
            DataTableCHG(862, BCHG) = RSet(DataTable(862, BCHG), Len(DataTableCHG(862, BCHG)))
            DataTableCHG(863, BCHG) = "012345678"
            DataTableCHG(863, BCHG) = RSet(DataTable(863, BCHG), Len(DataTableCHG(863, BCHG)))
            DataTableCHG(864, BCHG) = "012345678"
            DataTableCHG(864, BCHG) = RSet(DataTable(864, BCHG), Len(DataTableCHG(864, BCHG)))
            '1727-729"
            DataTableCHG(897, BCHG) = "012345678"
            DataTableCHG(897, BCHG) = RSet(DataTable(897, BCHG), Len(DataTableCHG(897, BCHG)))
            '1730-732"
            DataTableCHG(898, BCHG) = "012345678"
            DataTableCHG(898, BCHG) = RSet(DataTable(898, BCHG), Len(DataTableCHG(898, BCHG)))
            '1733-735)
            DataTableCHG(863, BCHG) = "01"
            DataTableCHG(863, BCHG) = RSet(DataTable(863, BCHG), Len(DataTableCHG(863, BCHG)))
            DataTableCHG(864, BCHG) = "01"
            DataTableCHG(864, BCHG) = RSet(DataTable(864, BCHG), Len(DataTableCHG(864, BCHG)))

            htaisaku = DataTableCHG(863, BCHG) & ":" & DataTableCHG(864, BCHG)
            DataTableCHG(863, BCHG) = "012345678"
            DataTableCHG(863, BCHG) = RSet((htaisaku), Len(DataTableCHG(863, BCHG)))

            DataTableCHG(897, BCHG) = "01"
            DataTableCHG(897, BCHG) = RSet(DataTable(897, BCHG), Len(DataTableCHG(897, BCHG)))
            DataTableCHG(898, BCHG) = "01"
            DataTableCHG(898, BCHG) = RSet(DataTable(898, BCHG), Len(DataTableCHG(898, BCHG)))

            htaisaku = DataTableCHG(897, BCHG) & ":" & DataTableCHG(898, BCHG)
            DataTableCHG(897, BCHG) = "012345678"
            DataTableCHG(897, BCHG) = RSet((htaisaku), Len(DataTableCHG(897, BCHG)))

            ' Row 10's TAB(100) pair. Cell 3815 follows for TAB(118).
            DataTableCHG(3813, BCHG) = "01"
            DataTableCHG(3813, BCHG) = RSet(DataTable(3813, BCHG), Len(DataTableCHG(3813, BCHG)))
            DataTableCHG(3814, BCHG) = "01"
            DataTableCHG(3814, BCHG) = RSet(DataTable(3814, BCHG), Len(DataTableCHG(3814, BCHG)))

            htaisaku = DataTableCHG(3813, BCHG) & ":" & DataTableCHG(3814, BCHG)
            DataTableCHG(3813, BCHG) = "012345678"
            DataTableCHG(3813, BCHG) = RSet((htaisaku), Len(DataTableCHG(3813, BCHG)))

            DataTableCHG(3815, BCHG) = "01"
            DataTableCHG(3815, BCHG) = RSet(DataTable(3815, BCHG), Len(DataTableCHG(3815, BCHG)))
            DataTableCHG(3816, BCHG) = "01"
            DataTableCHG(3816, BCHG) = RSet(DataTable(3816, BCHG), Len(DataTableCHG(3816, BCHG)))

            htaisaku = DataTableCHG(3815, BCHG) & ":" & DataTableCHG(3816, BCHG)
            DataTableCHG(3815, BCHG) = "012345678"
            DataTableCHG(3815, BCHG) = RSet((htaisaku), Len(DataTableCHG(3815, BCHG)))

            ' Row 10's TAB(109) and TAB(127) pairs come from 3861 and 3863, the last use of the
            ' upper range in alternating order.
            DataTableCHG(3861, BCHG) = "01"
            DataTableCHG(3861, BCHG) = RSet(DataTable(3861, BCHG), Len(DataTableCHG(3861, BCHG)))
            DataTableCHG(3862, BCHG) = "01"
            DataTableCHG(3862, BCHG) = RSet(DataTable(3862, BCHG), Len(DataTableCHG(3862, BCHG)))

            htaisaku = DataTableCHG(3861, BCHG) & ":" & DataTableCHG(3862, BCHG)
            DataTableCHG(3861, BCHG) = "012345678"
            DataTableCHG(3861, BCHG) = RSet((htaisaku), Len(DataTableCHG(3861, BCHG)))

            DataTableCHG(3863, BCHG) = "01"
            DataTableCHG(3863, BCHG) = RSet(DataTable(3863, BCHG), Len(DataTableCHG(3863, BCHG)))
            DataTableCHG(3864, BCHG) = "01"
            DataTableCHG(3864, BCHG) = RSet(DataTable(3864, BCHG), Len(DataTableCHG(3864, BCHG)))

            htaisaku = DataTableCHG(3863, BCHG) & ":" & DataTableCHG(3864, BCHG)
            DataTableCHG(3863, BCHG) = "012345678"
            DataTableCHG(3863, BCHG) = RSet((htaisaku), Len(DataTableCHG(3863, BCHG)))

            '1736-742)
            DataTableCHG(865, BCHG) = "0123456789"
            ' The eleventh row starts at 865. Cells 870, 871, 899 and 900 go through width 9 and
            ' then the pair step, like the rows above.
            DataTableCHG(865, BCHG) = RSet(DataTable(865, BCHG), Len(DataTableCHG(865, BCHG)))
            DataTableCHG(866, BCHG) = "01"
            DataTableCHG(866, BCHG) = RSet(17, Len(DataTableCHG(866, BCHG)))
            DataTableCHG(867, BCHG) = "012345678"
            DataTableCHG(867, BCHG) = RSet(DataTable(867, BCHG), Len(DataTableCHG(867, BCHG)))
            DataTableCHG(868, BCHG) = "012345678"
            DataTableCHG(868, BCHG) = RSet(DataTable(868, BCHG), Len(DataTableCHG(868, BCHG)))
            DataTableCHG(869, BCHG) = "012345678"
            DataTableCHG(869, BCHG) = RSet(DataTable(869, BCHG), Len(DataTableCHG(869, BCHG)))
            DataTableCHG(870, BCHG) = "012345678"
            DataTableCHG(870, BCHG) = RSet(DataTable(870, BCHG), Len(DataTableCHG(870, BCHG)))
            DataTableCHG(871, BCHG) = "012345678"
            DataTableCHG(871, BCHG) = RSet(DataTable(871, BCHG), Len(DataTableCHG(871, BCHG)))
            DataTableCHG(899, BCHG) = "012345678"
            DataTableCHG(899, BCHG) = RSet(DataTable(899, BCHG), Len(DataTableCHG(899, BCHG)))
            '1765-1773)
            DataTableCHG(900, BCHG) = "012345678"
            DataTableCHG(900, BCHG) = RSet(DataTable(900, BCHG), Len(DataTableCHG(900, BCHG)))
            DataTableCHG(870, BCHG) = "01"
            DataTableCHG(870, BCHG) = RSet(DataTable(870, BCHG), Len(DataTableCHG(870, BCHG)))
            DataTableCHG(871, BCHG) = "01"
            DataTableCHG(871, BCHG) = RSet(DataTable(871, BCHG), Len(DataTableCHG(871, BCHG)))

            htaisaku = DataTableCHG(870, BCHG) & ":" & DataTableCHG(871, BCHG)
            DataTableCHG(870, BCHG) = "012345678"
            DataTableCHG(870, BCHG) = RSet((htaisaku), Len(DataTableCHG(870, BCHG)))

            DataTableCHG(899, BCHG) = "01"
            DataTableCHG(899, BCHG) = RSet(DataTable(899, BCHG), Len(DataTableCHG(899, BCHG)))
            DataTableCHG(900, BCHG) = "01"
            DataTableCHG(900, BCHG) = RSet(DataTable(900, BCHG), Len(DataTableCHG(900, BCHG)))

            htaisaku = DataTableCHG(899, BCHG) & ":" & DataTableCHG(900, BCHG)
            DataTableCHG(899, BCHG) = "012345678"
            DataTableCHG(899, BCHG) = RSet((htaisaku), Len(DataTableCHG(899, BCHG)))

            'SDAÓŸ ¶ÝÀÞÍÞÝÁÒÛ
            DataTableCHG(3817, BCHG) = "01"
            ' Row 11 places its pairs differently from earlier rows. Cell 3817 prints at TAB(100)
            ' and 3819 at TAB(109), then 3865 at TAB(118) and 3867 at TAB(127). So both pairs
            ' built from cells 3817 to 3820 sit side by side.
            DataTableCHG(3817, BCHG) = RSet(DataTable(3817, BCHG), Len(DataTableCHG(3817, BCHG)))
            DataTableCHG(3818, BCHG) = "01"
            DataTableCHG(3818, BCHG) = RSet(DataTable(3818, BCHG), Len(DataTableCHG(3818, BCHG)))

            htaisaku = DataTableCHG(3817, BCHG) & ":" & DataTableCHG(3818, BCHG)
            DataTableCHG(3817, BCHG) = "012345678"
            DataTableCHG(3817, BCHG) = RSet((htaisaku), Len(DataTableCHG(3817, BCHG)))
            '¸×²Ò
            DataTableCHG(3819, BCHG) = "01"
            DataTableCHG(3819, BCHG) = RSet(DataTable(3819, BCHG), Len(DataTableCHG(3819, BCHG)))
            DataTableCHG(3820, BCHG) = "01"
            DataTableCHG(3820, BCHG) = RSet(DataTable(3820, BCHG), Len(DataTableCHG(3820, BCHG)))

            htaisaku = DataTableCHG(3819, BCHG) & ":" & DataTableCHG(3820, BCHG)
            DataTableCHG(3819, BCHG) = "012345678"
            DataTableCHG(3819, BCHG) = RSet((htaisaku), Len(DataTableCHG(3819, BCHG)))
            'SDC×ÑÏÂÝÃªÄÞ
            DataTableCHG(3865, BCHG) = "01"
            ' Row 11's TAB(118) pair, then 3867 for TAB(127).
            DataTableCHG(3865, BCHG) = RSet(DataTable(3865, BCHG), Len(DataTableCHG(3865, BCHG)))
            DataTableCHG(3866, BCHG) = "01"
            DataTableCHG(3866, BCHG) = RSet(DataTable(3866, BCHG), Len(DataTableCHG(3866, BCHG)))

            htaisaku = DataTableCHG(3865, BCHG) & ":" & DataTableCHG(3866, BCHG)
            DataTableCHG(3865, BCHG) = "012345678"
            DataTableCHG(3865, BCHG) = RSet((htaisaku), Len(DataTableCHG(3865, BCHG)))

            DataTableCHG(3867, BCHG) = "01"
            DataTableCHG(3867, BCHG) = RSet(DataTable(3867, BCHG), Len(DataTableCHG(3867, BCHG)))
            DataTableCHG(3868, BCHG) = "01"
            DataTableCHG(3868, BCHG) = RSet(DataTable(3868, BCHG), Len(DataTableCHG(3868, BCHG)))

            htaisaku = DataTableCHG(3867, BCHG) & ":" & DataTableCHG(3868, BCHG)
            DataTableCHG(3867, BCHG) = "012345678"
            DataTableCHG(3867, BCHG) = RSet((htaisaku), Len(DataTableCHG(3867, BCHG)))

            '1851-1859)
            DataTableCHG(872, BCHG) = "0123456789"
            ' Row 12, the last, starts at 872, seven after 865.
            DataTableCHG(872, BCHG) = RSet(DataTable(872, BCHG), Len(DataTableCHG(872, BCHG)))
            DataTableCHG(873, BCHG) = "01"
            DataTableCHG(873, BCHG) = RSet(17, Len(DataTableCHG(873, BCHG)))
            DataTableCHG(874, BCHG) = "012345678"
            DataTableCHG(874, BCHG) = RSet(DataTable(874, BCHG), Len(DataTableCHG(874, BCHG)))
            DataTableCHG(875, BCHG) = "012345678"
            DataTableCHG(875, BCHG) = RSet(DataTable(875, BCHG), Len(DataTableCHG(875, BCHG)))
            DataTableCHG(876, BCHG) = "012345678"
            DataTableCHG(876, BCHG) = RSet(DataTable(876, BCHG), Len(DataTableCHG(876, BCHG)))
            DataTableCHG(877, BCHG) = "012345678"
            DataTableCHG(877, BCHG) = RSet(DataTable(877, BCHG), Len(DataTableCHG(877, BCHG)))
            DataTableCHG(878, BCHG) = "012345678"
            DataTableCHG(878, BCHG) = RSet(DataTable(878, BCHG), Len(DataTableCHG(878, BCHG)))
            DataTableCHG(901, BCHG) = "012345678"
            DataTableCHG(901, BCHG) = RSet(DataTable(901, BCHG), Len(DataTableCHG(901, BCHG)))
            DataTableCHG(902, BCHG) = "012345678"
            DataTableCHG(902, BCHG) = RSet(DataTable(902, BCHG), Len(DataTableCHG(902, BCHG)))
            DataTableCHG(877, BCHG) = "01"
            DataTableCHG(877, BCHG) = RSet(DataTable(877, BCHG), Len(DataTableCHG(877, BCHG)))
            DataTableCHG(878, BCHG) = "01"
            DataTableCHG(878, BCHG) = RSet(DataTable(878, BCHG), Len(DataTableCHG(878, BCHG)))

            htaisaku = DataTableCHG(877, BCHG) & ":" & DataTableCHG(878, BCHG)
            DataTableCHG(877, BCHG) = "012345678"
            DataTableCHG(877, BCHG) = RSet((htaisaku), Len(DataTableCHG(877, BCHG)))

            DataTableCHG(901, BCHG) = "01"
            DataTableCHG(901, BCHG) = RSet(DataTable(901, BCHG), Len(DataTableCHG(901, BCHG)))
            DataTableCHG(902, BCHG) = "01"
            DataTableCHG(902, BCHG) = RSet(DataTable(902, BCHG), Len(DataTableCHG(902, BCHG)))

            htaisaku = DataTableCHG(901, BCHG) & ":" & DataTableCHG(902, BCHG)
            DataTableCHG(901, BCHG) = "012345678"
            DataTableCHG(901, BCHG) = RSet((htaisaku), Len(DataTableCHG(901, BCHG)))
            'PBAÓŸ ¶ÝÀÞÍÞÝÁÒÛ (PB1)
            DataTableCHG(3821, BCHG) = "01"
            ' Row 12 follows row 11's placement: 3821 at TAB(100), 3823 at TAB(109), then 3869 and
            ' 3871 at TAB(118) and TAB(127).
            DataTableCHG(3821, BCHG) = RSet(DataTable(3821, BCHG), Len(DataTableCHG(3821, BCHG)))
            DataTableCHG(3822, BCHG) = "01"
            DataTableCHG(3822, BCHG) = RSet(DataTable(3822, BCHG), Len(DataTableCHG(3822, BCHG)))

            htaisaku = DataTableCHG(3821, BCHG) & ":" & DataTableCHG(3822, BCHG)
            DataTableCHG(3821, BCHG) = "012345678"
            DataTableCHG(3821, BCHG) = RSet((htaisaku), Len(DataTableCHG(3821, BCHG)))
            'PBB
            DataTableCHG(3823, BCHG) = "01"
            DataTableCHG(3823, BCHG) = RSet(DataTable(3823, BCHG), Len(DataTableCHG(3823, BCHG)))
            DataTableCHG(3824, BCHG) = "01"
            DataTableCHG(3824, BCHG) = RSet(DataTable(3824, BCHG), Len(DataTableCHG(3824, BCHG)))

            htaisaku = DataTableCHG(3823, BCHG) & ":" & DataTableCHG(3824, BCHG)
            DataTableCHG(3823, BCHG) = "012345678"
            DataTableCHG(3823, BCHG) = RSet((htaisaku), Len(DataTableCHG(3823, BCHG)))

            'UYAÓŸ ¶ÝÀÞÍÞÝÁÒÛ
            DataTableCHG(3869, BCHG) = "01"
            ' These two pairs finish the preparation. Every cell the twelve PrintLine calls read
            ' has now received its final text.
            DataTableCHG(3869, BCHG) = RSet(DataTable(3869, BCHG), Len(DataTableCHG(3869, BCHG)))
            DataTableCHG(3870, BCHG) = "01"
            DataTableCHG(3870, BCHG) = RSet(DataTable(3870, BCHG), Len(DataTableCHG(3870, BCHG)))

            htaisaku = DataTableCHG(3869, BCHG) & ":" & DataTableCHG(3870, BCHG)
            DataTableCHG(3869, BCHG) = "012345678"
            DataTableCHG(3869, BCHG) = RSet((htaisaku), Len(DataTableCHG(3869, BCHG)))
            'UYB
            DataTableCHG(3871, BCHG) = "01"
            DataTableCHG(3871, BCHG) = RSet(DataTable(3871, BCHG), Len(DataTableCHG(3871, BCHG)))
            DataTableCHG(3872, BCHG) = "01"
            DataTableCHG(3872, BCHG) = RSet(DataTable(3872, BCHG), Len(DataTableCHG(3872, BCHG)))

            htaisaku = DataTableCHG(3871, BCHG) & ":" & DataTableCHG(3872, BCHG)
            DataTableCHG(3871, BCHG) = "012345678"
            DataTableCHG(3871, BCHG) = RSet((htaisaku), Len(DataTableCHG(3871, BCHG)))

            'SDA»ÊÞÚÝ»Ä
            PrintLine(1, DataTableCHG(795, BCHG), TAB(11), DataTableCHG(796, BCHG), TAB(18), DataTableCHG(797, BCHG), TAB(27), DataTableCHG(798, BCHG), TAB(36), DataTableCHG(799, BCHG), TAB(82), DataTableCHG(800, BCHG), TAB(91), DataTableCHG(879, BCHG), TAB(100), DataTableCHG(3778, BCHG), TAB(109), DataTableCHG(3825, BCHG), TAB(118), DataTableCHG(3780, BCHG), TAB(127), DataTableCHG(3827, BCHG))
            ' Each PrintLine, including the first-row call just above, writes one line to file
            ' number 1. That file must already be open for output, or the runtime raises an error.
            ' TAB(n) moves to print column n, counting from 1, so the fields land at 1-10, 11-12,
            ' 18-26, 27-35 and 36-44. Six nine-wide pairs follow from 82-90 to 127-135, giving 135
            ' characters before the line break.
            PrintLine(1, DataTableCHG(802, BCHG), TAB(11), DataTableCHG(803, BCHG), TAB(18), DataTableCHG(804, BCHG), TAB(27), DataTableCHG(805, BCHG), TAB(36), DataTableCHG(806, BCHG), TAB(82), DataTableCHG(807, BCHG), TAB(91), DataTableCHG(881, BCHG), TAB(100), DataTableCHG(3782, BCHG), TAB(109), DataTableCHG(3829, BCHG), TAB(118), DataTableCHG(3784, BCHG), TAB(127), DataTableCHG(3831, BCHG))
            ' The fixed widths matter here. If a field ran past the next stop, TAB would continue
            ' on a new line instead of padding, splitting the row. RSet cuts every field to its
            ' width, so each one ends just before the next TAB column.
            PrintLine(1, DataTableCHG(809, BCHG), TAB(11), DataTableCHG(810, BCHG), TAB(18), DataTableCHG(811, BCHG), TAB(27), DataTableCHG(812, BCHG), TAB(36), DataTableCHG(813, BCHG), TAB(82), DataTableCHG(814, BCHG), TAB(91), DataTableCHG(883, BCHG), TAB(100), DataTableCHG(3785, BCHG), TAB(109), DataTableCHG(3833, BCHG), TAB(118), DataTableCHG(3787, BCHG), TAB(127), DataTableCHG(3835, BCHG))
            ' TAB(18) after the two-character field adds five spaces. TAB(82) after column 44 adds
            ' thirty-seven, leaving columns 45 to 81 blank in every row.
            PrintLine(1, DataTableCHG(816, BCHG), TAB(11), DataTableCHG(817, BCHG), TAB(18), DataTableCHG(818, BCHG), TAB(27), DataTableCHG(819, BCHG), TAB(36), DataTableCHG(820, BCHG), TAB(82), DataTableCHG(821, BCHG), TAB(91), DataTableCHG(885, BCHG), TAB(100), DataTableCHG(3789, BCHG), TAB(109), DataTableCHG(3837, BCHG), TAB(118), DataTableCHG(3791, BCHG), TAB(127), DataTableCHG(3839, BCHG))
            PrintLine(1, DataTableCHG(823, BCHG), TAB(11), DataTableCHG(824, BCHG), TAB(18), DataTableCHG(825, BCHG), TAB(27), DataTableCHG(826, BCHG), TAB(36), DataTableCHG(827, BCHG), TAB(82), DataTableCHG(828, BCHG), TAB(91), DataTableCHG(887, BCHG), TAB(100), DataTableCHG(3793, BCHG), TAB(109), DataTableCHG(3841, BCHG), TAB(118), DataTableCHG(3795, BCHG), TAB(127), DataTableCHG(3843, BCHG))
            ' Row 6 prints 835 at TAB(82), which by now holds the joined text built from
            ' DataTable(835) and DataTable(836), not the width-9 value assigned first.
            PrintLine(1, DataTableCHG(830, BCHG), TAB(11), DataTableCHG(831, BCHG), TAB(18), DataTableCHG(832, BCHG), TAB(27), DataTableCHG(833, BCHG), TAB(36), DataTableCHG(834, BCHG), TAB(82), DataTableCHG(835, BCHG), TAB(91), DataTableCHG(889, BCHG), TAB(100), DataTableCHG(3797, BCHG), TAB(109), DataTableCHG(3845, BCHG), TAB(118), DataTableCHG(3799, BCHG), TAB(127), DataTableCHG(3847, BCHG))
            PrintLine(1, DataTableCHG(837, BCHG), TAB(11), DataTableCHG(838, BCHG), TAB(18), DataTableCHG(839, BCHG), TAB(27), DataTableCHG(840, BCHG), TAB(36), DataTableCHG(841, BCHG), TAB(82), DataTableCHG(842, BCHG), TAB(91), DataTableCHG(891, BCHG), TAB(100), DataTableCHG(3801, BCHG), TAB(109), DataTableCHG(3849, BCHG), TAB(118), DataTableCHG(3803, BCHG), TAB(127), DataTableCHG(3851, BCHG))
            PrintLine(1, DataTableCHG(844, BCHG), TAB(11), DataTableCHG(845, BCHG), TAB(18), DataTableCHG(846, BCHG), TAB(27), DataTableCHG(847, BCHG), TAB(36), DataTableCHG(848, BCHG), TAB(82), DataTableCHG(849, BCHG), TAB(91), DataTableCHG(893, BCHG), TAB(100), DataTableCHG(3805, BCHG), TAB(109), DataTableCHG(3853, BCHG), TAB(118), DataTableCHG(3807, BCHG), TAB(127), DataTableCHG(3855, BCHG))
            ' Row 9: the first five fields read 851 to 855, and the pairs read 856, 895, 3809,
            ' 3857, 3811 and 3859.
            PrintLine(1, DataTableCHG(851, BCHG), TAB(11), DataTableCHG(852, BCHG), TAB(18), DataTableCHG(853, BCHG), TAB(27), DataTableCHG(854, BCHG), TAB(36), DataTableCHG(855, BCHG), TAB(82), DataTableCHG(856, BCHG), TAB(91), DataTableCHG(895, BCHG), TAB(100), DataTableCHG(3809, BCHG), TAB(109), DataTableCHG(3857, BCHG), TAB(118), DataTableCHG(3811, BCHG), TAB(127), DataTableCHG(3859, BCHG))
            PrintLine(1, DataTableCHG(858, BCHG), TAB(11), DataTableCHG(859, BCHG), TAB(18), DataTableCHG(860, BCHG), TAB(27), DataTableCHG(861, BCHG), TAB(36), DataTableCHG(862, BCHG), TAB(82), DataTableCHG(863, BCHG), TAB(91), DataTableCHG(897, BCHG), TAB(100), DataTableCHG(3813, BCHG), TAB(109), DataTableCHG(3861, BCHG), TAB(118), DataTableCHG(3815, BCHG), TAB(127), DataTableCHG(3863, BCHG))
            ' Row 11 prints its last four pairs as 3817, 3819, 3865, 3867. Rows 1 to 10 alternate
            ' between the lower and upper cell ranges instead, for example 3813, 3861, 3815, 3863
            ' in row 10.
            PrintLine(1, DataTableCHG(865, BCHG), TAB(11), DataTableCHG(866, BCHG), TAB(18), DataTableCHG(867, BCHG), TAB(27), DataTableCHG(868, BCHG), TAB(36), DataTableCHG(869, BCHG), TAB(82), DataTableCHG(870, BCHG), TAB(91), DataTableCHG(899, BCHG), TAB(100), DataTableCHG(3817, BCHG), TAB(109), DataTableCHG(3819, BCHG), TAB(118), DataTableCHG(3865, BCHG), TAB(127), DataTableCHG(3867, BCHG))
            ' Row 12 ends the block. PrintLine's line break after the TAB(127) field leaves the
            ' next write to file number 1 starting on a fresh line.
            PrintLine(1, DataTableCHG(872, BCHG), TAB(11), DataTableCHG(873, BCHG), TAB(18), DataTableCHG(874, BCHG), TAB(27), DataTableCHG(875, BCHG), TAB(36), DataTableCHG(876, BCHG), TAB(82), DataTableCHG(877, BCHG), TAB(91), DataTableCHG(901, BCHG), TAB(100), DataTableCHG(3821, BCHG), TAB(109), DataTableCHG(3823, BCHG), TAB(118), DataTableCHG(3869, BCHG), TAB(127), DataTableCHG(3871, BCHG))
        End If
    End Sub
End Module
