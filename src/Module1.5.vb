' Writes an eight-line fixed-width text record to file number 1, but only when row 1099 of
' DataTable in column BCHG holds "8". Each source cell in DataTable is right-aligned into the
' DataTableCHG cell with the same row and column. The field width comes from the length of a digit
' template string that is stored in that cell just before. Some neighbouring cells are then joined
' as "aa:bb" into the first cell of their pair, so one printed field holds two values. All
' formatting finishes before the eight PrintLine calls, which read only DataTableCHG and place
' each field at a fixed TAB column.
Partial Module Module1

    ''' <summary>
    ''' Reads DataTable without changing it and overwrites every DataTableCHG cell it touches in
    ''' column BCHG, so whatever those cells held before is lost. File number 1 must already be open
    ''' for output, because the PrintLine calls write to it directly. The eight output lines come
    ''' from eight blocks of rows with the same layout. For a base row b: b is width 10, b+1 is
    ''' width 2, b+2 and b+3 are width 9, and pairs (b+4,b+5) and (b+6,b+7) are merged. Each line
    ''' also has one cell from 1334 to 1341 and four merged pairs from the 4042 range.
    ''' </summary>
    Public Sub TypeSukima2Hozon15B()
        ' Declared as Object so it can take whatever DataTable returns. The comparison with "8"
        ' below decides whether the method does any work at all.
        Dim B As Object
        ' Scratch string reused for every merged pair. It holds "aa:bb" only between the
        ' concatenation and the RSet that stores it, so each pair must finish before the next pair
        ' starts.
        Dim S15BSk_place As String

        ' Row 1099 is read only as a switch; its value is never written anywhere.
        B = DataTable(1099, BCHG) ' 1.5ｻｲｽﾞ型種

        ' For any other value the method returns without touching DataTableCHG or the file, so no
        ' partial record is ever written.
        If B = "8" Then
            ' The ten-character template is never printed. It only fixes the field width through
            ' Len on the next line, so changing its length changes the column width of this field.
            DataTableCHG(680, BCHG) = "0123456789"        '印字開始チェック位置
            ' RSet pads on the left with spaces up to the width and keeps only the leftmost
            ' characters when the source is longer. For width 10, a source of "123" becomes seven
            ' spaces followed by "123". A source of twelve characters keeps its first ten.
            DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))  ' 右詰め
            ' A two-character template gives a width-2 field. A one-digit source such as "5"
            ' becomes " 5", and "123" is cut to "12".
            DataTableCHG(681, BCHG) = "01"                '印字開始状態区分
            DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))  ' 右詰め
            ' A nine-character template gives a width-9 field, the standard width of every field
            ' from TAB(18) onward.
            DataTableCHG(682, BCHG) = "012345678"         '口割れ時善後処理選択
            DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))  ' 右詰め
            DataTableCHG(683, BCHG) = "012345678"         '下表面処理選択
            DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))  ' 右詰め
            ' Rows 684 and 685 are formatted here at width 9, but the pair steps below reformat
            ' them from DataTable at width 2 and then merge them. Only the merged value in 684
            ' reaches the output.
            DataTableCHG(684, BCHG) = "012345678"         '下表面処理残回数
            DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))  ' 右詰め
            DataTableCHG(685, BCHG) = "012345678"         '上表面処理残回数
            DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))  ' 右詰め
            DataTableCHG(686, BCHG) = "012345678"         '表面処理時の押し圧選択
            DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))  ' 右詰め
            DataTableCHG(687, BCHG) = "012345678"         '善後処理時の押し圧選択
            DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))  ' 右詰め
            ' Row 1334 fills the narrow field at TAB(16) on the first output line. The same cell
            ' is reformatted from DataTable in several later blocks, and each pass gives the same
            ' result because the source never changes.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            ' First merged pair. Both halves are first cut or padded to exactly two characters, so
            ' the joined text always has the fixed form "xx:yy" of five characters.
            DataTableCHG(684, BCHG) = "01"                '下表面処理後ベーキング時間
            DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))  ' 右詰め
            ' The second half of the pair, row 685, keeps its width-2 value in DataTableCHG, but
            ' no PrintLine call reads it directly; it only appears inside the merged text in 684.
            DataTableCHG(685, BCHG) = "01"                '善後処理時ベーキング時間
            DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))  ' 右詰め
            ' Both halves must be formatted before this line, because the join reads DataTableCHG
            ' and not DataTable. For example, sources "5" and "30" give " 5" and "30", so the
            ' scratch string becomes " 5:30".
            S15BSk_place = DataTableCHG(684, BCHG) & ":" & DataTableCHG(685, BCHG)
            ' The template is stored over the first half of the pair only to set width 9. This
            ' overwrites the width-2 value already captured in the scratch string, so the join
            ' must come before this line.
            DataTableCHG(684, BCHG) = "012345678"         '下表・上表面処理後ベーキング時間＋善後処理ベーキング時間セット
            ' Width 9 is four more than the five-character join, so a merged field always starts
            ' with at least four padding spaces. " 5:30" is stored as "     5:30".
            DataTableCHG(684, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(684, BCHG)))             ' 右詰め
            ' Second merged pair of the first block, built the same way into row 686. Row 687 is
            ' reformatted from DataTable first, replacing its earlier width-9 value.
            DataTableCHG(686, BCHG) = "01"                '下表面処理後冷却開放時間
            DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))  ' 右詰め
            DataTableCHG(687, BCHG) = "01"                '上表面処理後冷却開放時間
            DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))  ' 右詰め
            ' Joins the two width-2 values of rows 686 and 687. The result lands at TAB(91) on the
            ' first line.
            S15BSk_place = DataTableCHG(686, BCHG) & ":" & DataTableCHG(687, BCHG)
            DataTableCHG(686, BCHG) = "012345678"         '下表面・上表面処理後冷却開放時間セット
            DataTableCHG(686, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(686, BCHG)))            ' 右詰め

            ' Four more merged pairs follow for this line: 4042/4043, 4044/4045, 4046/4047 and
            ' 4048/4049. Each goes through the same steps: two width-2 halves, a join with ":",
            ' and a width-9 store into the even row.
            DataTableCHG(4042, BCHG) = "01"
            DataTableCHG(4042, BCHG) = RSet(DataTable(4042, BCHG), Len(DataTableCHG(4042, BCHG)))  ' 右詰め
            DataTableCHG(4043, BCHG) = "01"
            DataTableCHG(4043, BCHG) = RSet(DataTable(4043, BCHG), Len(DataTableCHG(4043, BCHG)))  ' 右詰め
            ' Both halves of this pair come straight from DataTable. This pair therefore does not
            ' depend on the earlier rows of this block.
            S15BSk_place = DataTableCHG(4042, BCHG) & ":" & DataTableCHG(4043, BCHG)
            DataTableCHG(4042, BCHG) = "012345678"
            ' Stored as a right-aligned width-9 field in 4042, printed at TAB(100). Row 4043 is
            ' left holding only its width-2 half.
            DataTableCHG(4042, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4042, BCHG)))            ' 右詰め

            ' Pair 4044/4045, printed from 4044 at TAB(109) on the first line.
            DataTableCHG(4044, BCHG) = "01"
            DataTableCHG(4044, BCHG) = RSet(DataTable(4044, BCHG), Len(DataTableCHG(4044, BCHG)))  ' 右詰め
            DataTableCHG(4045, BCHG) = "01"
            DataTableCHG(4045, BCHG) = RSet(DataTable(4045, BCHG), Len(DataTableCHG(4045, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4044, BCHG) & ":" & DataTableCHG(4045, BCHG)
            DataTableCHG(4044, BCHG) = "012345678"
            DataTableCHG(4044, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4044, BCHG)))            ' 右詰め

            ' Pair 4046/4047, printed from 4046 at TAB(118).
            DataTableCHG(4046, BCHG) = "01"
            DataTableCHG(4046, BCHG) = RSet(DataTable(4046, BCHG), Len(DataTableCHG(4046, BCHG)))  ' 右詰め
            DataTableCHG(4047, BCHG) = "01"
            DataTableCHG(4047, BCHG) = RSet(DataTable(4047, BCHG), Len(DataTableCHG(4047, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4046, BCHG) & ":" & DataTableCHG(4047, BCHG)
            DataTableCHG(4046, BCHG) = "012345678"
            DataTableCHG(4046, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4046, BCHG)))            ' 右詰め

            ' Pair 4048/4049, the last field of the first line at TAB(127). A width-9 field from
            ' column 127 ends at column 135, the full line length.
            DataTableCHG(4048, BCHG) = "01"
            DataTableCHG(4048, BCHG) = RSet(DataTable(4048, BCHG), Len(DataTableCHG(4048, BCHG)))  ' 右詰め
            DataTableCHG(4049, BCHG) = "01"
            DataTableCHG(4049, BCHG) = RSet(DataTable(4049, BCHG), Len(DataTableCHG(4049, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4048, BCHG) & ":" & DataTableCHG(4049, BCHG)
            DataTableCHG(4048, BCHG) = "012345678"
            DataTableCHG(4048, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4048, BCHG)))            ' 右詰め

            ' Second output line: base row 688 uses the same widths as 680. The merged pairs are
            ' (692,693) and (694,695), and the extra pairs run from 4050 to 4057.
            DataTableCHG(688, BCHG) = "0123456789"
            DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))  ' 右詰め
            DataTableCHG(689, BCHG) = "01"
            DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))  ' 右詰め
            DataTableCHG(690, BCHG) = "012345678"
            DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))  ' 右詰め
            DataTableCHG(691, BCHG) = "012345678"
            DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))  ' 右詰め
            DataTableCHG(692, BCHG) = "012345678"
            DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))  ' 右詰め
            DataTableCHG(693, BCHG) = "012345678"
            DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))  ' 右詰め
            DataTableCHG(694, BCHG) = "012345678"
            DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))  ' 右詰め
            DataTableCHG(695, BCHG) = "012345678"
            DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))  ' 右詰め
            ' Row 1334 belongs to the first line, but it is reformatted here from the same
            ' DataTable cell. Its stored value stays identical, so this repetition has no effect
            ' on the output.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            ' Row 1335 is the narrow TAB(16) field of the second line.
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            ' Rows 692 and 693 were set to width 9 a few lines above. Here they are reformatted to
            ' width 2 from DataTable, which is the width the join needs.
            DataTableCHG(692, BCHG) = "01"
            DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))  ' 右詰め
            DataTableCHG(693, BCHG) = "01"
            DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))  ' 右詰め
            ' Same join as for 684/685. With sources "12" and "7" the scratch string becomes "12:
            ' 7", stored as "    12: 7".
            S15BSk_place = DataTableCHG(692, BCHG) & ":" & DataTableCHG(693, BCHG)
            DataTableCHG(692, BCHG) = "012345678"
            DataTableCHG(692, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(692, BCHG)))             ' 右詰め
            ' Second pair of this block, merged into 694 and printed at TAB(91).
            DataTableCHG(694, BCHG) = "01"
            DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))  ' 右詰め
            DataTableCHG(695, BCHG) = "01"
            DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(694, BCHG) & ":" & DataTableCHG(695, BCHG)
            DataTableCHG(694, BCHG) = "012345678"
            DataTableCHG(694, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(694, BCHG)))             ' 右詰め

            ' Extra pairs for the second line: 4050/4051, 4052/4053, 4054/4055 and 4056/4057, each
            ' ending up as a width-9 field in its even row.
            DataTableCHG(4050, BCHG) = "01"
            DataTableCHG(4050, BCHG) = RSet(DataTable(4050, BCHG), Len(DataTableCHG(4050, BCHG)))  ' 右詰め
            DataTableCHG(4051, BCHG) = "01"
            DataTableCHG(4051, BCHG) = RSet(DataTable(4051, BCHG), Len(DataTableCHG(4051, BCHG)))  ' 右詰め
            ' The join always uses the freshly padded width-2 values, so a source longer than two
            ' characters only contributes its first two characters here.
            S15BSk_place = DataTableCHG(4050, BCHG) & ":" & DataTableCHG(4051, BCHG)
            DataTableCHG(4050, BCHG) = "012345678"
            DataTableCHG(4050, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4050, BCHG)))            ' 右詰め

            DataTableCHG(4052, BCHG) = "01"
            DataTableCHG(4052, BCHG) = RSet(DataTable(4052, BCHG), Len(DataTableCHG(4052, BCHG)))  ' 右詰め
            DataTableCHG(4053, BCHG) = "01"
            DataTableCHG(4053, BCHG) = RSet(DataTable(4053, BCHG), Len(DataTableCHG(4053, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4052, BCHG) & ":" & DataTableCHG(4053, BCHG)
            DataTableCHG(4052, BCHG) = "012345678"
            DataTableCHG(4052, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4052, BCHG)))            ' 右詰め

            ' Pair 4054/4055, printed at TAB(118) of the second line.
            DataTableCHG(4054, BCHG) = "01"
            DataTableCHG(4054, BCHG) = RSet(DataTable(4054, BCHG), Len(DataTableCHG(4054, BCHG)))  ' 右詰め
            DataTableCHG(4055, BCHG) = "01"
            DataTableCHG(4055, BCHG) = RSet(DataTable(4055, BCHG), Len(DataTableCHG(4055, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4054, BCHG) & ":" & DataTableCHG(4055, BCHG)
            DataTableCHG(4054, BCHG) = "012345678"
            DataTableCHG(4054, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4054, BCHG)))            ' 右詰め

            ' Pair 4056/4057, printed last on the second line at TAB(127).
            DataTableCHG(4056, BCHG) = "01"
            DataTableCHG(4056, BCHG) = RSet(DataTable(4056, BCHG), Len(DataTableCHG(4056, BCHG)))  ' 右詰め
            DataTableCHG(4057, BCHG) = "01"
            DataTableCHG(4057, BCHG) = RSet(DataTable(4057, BCHG), Len(DataTableCHG(4057, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4056, BCHG) & ":" & DataTableCHG(4057, BCHG)
            DataTableCHG(4056, BCHG) = "012345678"
            DataTableCHG(4056, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4056, BCHG)))            ' 右詰め

            ' Third output line: base row 696, merged pairs (700,701) and (702,703), and extra
            ' pairs 4058 to 4065.
            DataTableCHG(696, BCHG) = "0123456789"
            DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))  ' 右詰め
            DataTableCHG(697, BCHG) = "01"
            DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))  ' 右詰め
            DataTableCHG(698, BCHG) = "012345678"
            DataTableCHG(698, BCHG) = RSet(DataTable(698, BCHG), Len(DataTableCHG(698, BCHG)))  ' 右詰め
            DataTableCHG(699, BCHG) = "012345678"
            DataTableCHG(699, BCHG) = RSet(DataTable(699, BCHG), Len(DataTableCHG(699, BCHG)))  ' 右詰め
            DataTableCHG(700, BCHG) = "012345678"
            DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))  ' 右詰め
            DataTableCHG(701, BCHG) = "012345678"
            DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))  ' 右詰め
            DataTableCHG(702, BCHG) = "012345678"
            DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))  ' 右詰め
            DataTableCHG(703, BCHG) = "012345678"
            DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))  ' 右詰め
            ' Rows 1334 and 1335 are again refreshed from DataTable with unchanged results. Row
            ' 1336, the narrow field of this third line, is set two lines below.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            ' Row 1336 supplies the TAB(16) field of the third line.
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))  ' 右詰め
            ' Rows 700 and 701 are reduced from width 9 to width 2 before the join, as in the
            ' earlier blocks.
            DataTableCHG(700, BCHG) = "01"
            DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))  ' 右詰め
            DataTableCHG(701, BCHG) = "01"
            DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))  ' 右詰め
            ' Builds the merged value for TAB(82) on the third line.
            S15BSk_place = DataTableCHG(700, BCHG) & ":" & DataTableCHG(701, BCHG)
            DataTableCHG(700, BCHG) = "012345678"
            DataTableCHG(700, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(700, BCHG)))             ' 右詰め
            DataTableCHG(702, BCHG) = "01"
            DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))  ' 右詰め
            DataTableCHG(703, BCHG) = "01"
            DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))  ' 右詰め
            ' Builds the merged value for TAB(91) on the third line from rows 702 and 703.
            S15BSk_place = DataTableCHG(702, BCHG) & ":" & DataTableCHG(703, BCHG)
            DataTableCHG(702, BCHG) = "012345678"
            DataTableCHG(702, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(702, BCHG)))             ' 右詰め

            ' Extra pairs for the third line: 4058/4059, 4060/4061, 4062/4063 and 4064/4065.
            DataTableCHG(4058, BCHG) = "01"
            DataTableCHG(4058, BCHG) = RSet(DataTable(4058, BCHG), Len(DataTableCHG(4058, BCHG)))  ' 右詰め
            DataTableCHG(4059, BCHG) = "01"
            DataTableCHG(4059, BCHG) = RSet(DataTable(4059, BCHG), Len(DataTableCHG(4059, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4058, BCHG) & ":" & DataTableCHG(4059, BCHG)
            DataTableCHG(4058, BCHG) = "012345678"
            DataTableCHG(4058, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4058, BCHG)))             ' 右詰め

            DataTableCHG(4060, BCHG) = "01"
            DataTableCHG(4060, BCHG) = RSet(DataTable(4060, BCHG), Len(DataTableCHG(4060, BCHG)))  ' 右詰め
            DataTableCHG(4061, BCHG) = "01"
            DataTableCHG(4061, BCHG) = RSet(DataTable(4061, BCHG), Len(DataTableCHG(4061, BCHG)))  ' 右詰め
            ' Pair 4060/4061 ends in 4060, printed at TAB(109).
            S15BSk_place = DataTableCHG(4060, BCHG) & ":" & DataTableCHG(4061, BCHG)
            DataTableCHG(4060, BCHG) = "012345678"
            DataTableCHG(4060, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4060, BCHG)))             ' 右詰め

            DataTableCHG(4062, BCHG) = "01"
            DataTableCHG(4062, BCHG) = RSet(DataTable(4062, BCHG), Len(DataTableCHG(4062, BCHG)))  ' 右詰め
            DataTableCHG(4063, BCHG) = "01"
            DataTableCHG(4063, BCHG) = RSet(DataTable(4063, BCHG), Len(DataTableCHG(4063, BCHG)))  ' 右詰め
            ' Pair 4062/4063 ends in 4062, printed at TAB(118).
            S15BSk_place = DataTableCHG(4062, BCHG) & ":" & DataTableCHG(4063, BCHG)
            DataTableCHG(4062, BCHG) = "012345678"
            DataTableCHG(4062, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4062, BCHG)))             ' 右詰め

            DataTableCHG(4064, BCHG) = "01"
            DataTableCHG(4064, BCHG) = RSet(DataTable(4064, BCHG), Len(DataTableCHG(4064, BCHG)))  ' 右詰め
            DataTableCHG(4065, BCHG) = "01"
            DataTableCHG(4065, BCHG) = RSet(DataTable(4065, BCHG), Len(DataTableCHG(4065, BCHG)))  ' 右詰め
            ' Pair 4064/4065 ends in 4064, the last field of the third line.
            S15BSk_place = DataTableCHG(4064, BCHG) & ":" & DataTableCHG(4065, BCHG)
            DataTableCHG(4064, BCHG) = "012345678"
            DataTableCHG(4064, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4064, BCHG)))             ' 右詰め

            '２列目スキマ
            DataTableCHG(704, BCHG) = "0123456789"
            ' Fourth output line: base row 704 at width 10. The merged pairs are (708,709) and
            ' (710,711), and the extra pairs run from 4066 to 4073.
            DataTableCHG(704, BCHG) = RSet(DataTable(704, BCHG), Len(DataTableCHG(704, BCHG)))  ' 右詰め
            DataTableCHG(705, BCHG) = "01"
            DataTableCHG(705, BCHG) = RSet(DataTable(705, BCHG), Len(DataTableCHG(705, BCHG)))  ' 右詰め
            DataTableCHG(706, BCHG) = "012345678"
            DataTableCHG(706, BCHG) = RSet(DataTable(706, BCHG), Len(DataTableCHG(706, BCHG)))  ' 右詰め
            DataTableCHG(707, BCHG) = "012345678"
            DataTableCHG(707, BCHG) = RSet(DataTable(707, BCHG), Len(DataTableCHG(707, BCHG)))  ' 右詰め
            DataTableCHG(708, BCHG) = "012345678"
            DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))  ' 右詰め
            DataTableCHG(709, BCHG) = "012345678"
            DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))  ' 右詰め
            DataTableCHG(710, BCHG) = "012345678"
            DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))  ' 右詰め
            DataTableCHG(711, BCHG) = "012345678"
            DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))  ' 右詰め
            ' This block refreshes rows 1334 to 1337. Only 1337 is new, and it becomes the TAB(16)
            ' field of the fourth line.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))  ' 右詰め
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))  ' 右詰め
            ' Rows 708 and 709 are narrowed to width 2 from DataTable so the join has the fixed
            ' "xx:yy" shape.
            DataTableCHG(708, BCHG) = "01"
            DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))  ' 右詰め
            DataTableCHG(709, BCHG) = "01"
            DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))  ' 右詰め
            ' Merged value for TAB(82) on the fourth line.
            S15BSk_place = DataTableCHG(708, BCHG) & ":" & DataTableCHG(709, BCHG)
            DataTableCHG(708, BCHG) = "012345678"
            DataTableCHG(708, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(708, BCHG)))             ' 右詰め
            DataTableCHG(710, BCHG) = "01"
            DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))  ' 右詰め
            DataTableCHG(711, BCHG) = "01"
            DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))  ' 右詰め
            ' Merged value for TAB(91) on the fourth line.
            S15BSk_place = DataTableCHG(710, BCHG) & ":" & DataTableCHG(711, BCHG)
            DataTableCHG(710, BCHG) = "012345678"
            DataTableCHG(710, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(710, BCHG)))             ' 右詰め

            ' Extra pairs for the fourth line: 4066/4067, 4068/4069, 4070/4071 and 4072/4073.
            DataTableCHG(4066, BCHG) = "01"
            DataTableCHG(4066, BCHG) = RSet(DataTable(4066, BCHG), Len(DataTableCHG(4066, BCHG)))  ' 右詰め
            DataTableCHG(4067, BCHG) = "01"
            DataTableCHG(4067, BCHG) = RSet(DataTable(4067, BCHG), Len(DataTableCHG(4067, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4066, BCHG) & ":" & DataTableCHG(4067, BCHG)
            DataTableCHG(4066, BCHG) = "012345678"
            DataTableCHG(4066, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4066, BCHG)))             ' 右詰め

            DataTableCHG(4068, BCHG) = "01"
            DataTableCHG(4068, BCHG) = RSet(DataTable(4068, BCHG), Len(DataTableCHG(4068, BCHG)))  ' 右詰め
            DataTableCHG(4069, BCHG) = "01"
            DataTableCHG(4069, BCHG) = RSet(DataTable(4069, BCHG), Len(DataTableCHG(4069, BCHG)))  ' 右詰め
            ' Pair 4068/4069 stored into 4068 for TAB(109).
            S15BSk_place = DataTableCHG(4068, BCHG) & ":" & DataTableCHG(4069, BCHG)
            DataTableCHG(4068, BCHG) = "012345678"
            DataTableCHG(4068, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4068, BCHG)))             ' 右詰め

            DataTableCHG(4070, BCHG) = "01"
            DataTableCHG(4070, BCHG) = RSet(DataTable(4070, BCHG), Len(DataTableCHG(4070, BCHG)))  ' 右詰め
            DataTableCHG(4071, BCHG) = "01"
            DataTableCHG(4071, BCHG) = RSet(DataTable(4071, BCHG), Len(DataTableCHG(4071, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4070, BCHG) & ":" & DataTableCHG(4071, BCHG)
            DataTableCHG(4070, BCHG) = "012345678"
            DataTableCHG(4070, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4070, BCHG)))             ' 右詰め

            DataTableCHG(4072, BCHG) = "01"
            DataTableCHG(4072, BCHG) = RSet(DataTable(4072, BCHG), Len(DataTableCHG(4072, BCHG)))  ' 右詰め
            DataTableCHG(4073, BCHG) = "01"
            DataTableCHG(4073, BCHG) = RSet(DataTable(4073, BCHG), Len(DataTableCHG(4073, BCHG)))  ' 右詰め
            ' Pair 4072/4073 stored into 4072, the last field of the fourth line.
            S15BSk_place = DataTableCHG(4072, BCHG) & ":" & DataTableCHG(4073, BCHG)
            DataTableCHG(4072, BCHG) = "012345678"
            DataTableCHG(4072, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4072, BCHG)))             ' 右詰め

            '３列目スキマ
            DataTableCHG(712, BCHG) = "0123456789"
            ' Fifth output line: base row 712, merged pairs (716,717) and (718,719), and extra
            ' pairs 4074 to 4081.
            DataTableCHG(712, BCHG) = RSet(DataTable(712, BCHG), Len(DataTableCHG(712, BCHG)))  ' 右詰め
            DataTableCHG(713, BCHG) = "01"
            DataTableCHG(713, BCHG) = RSet(DataTable(713, BCHG), Len(DataTableCHG(713, BCHG)))  ' 右詰め
            DataTableCHG(714, BCHG) = "012345678"
            DataTableCHG(714, BCHG) = RSet(DataTable(714, BCHG), Len(DataTableCHG(714, BCHG)))  ' 右詰め
            DataTableCHG(715, BCHG) = "012345678"
            DataTableCHG(715, BCHG) = RSet(DataTable(715, BCHG), Len(DataTableCHG(715, BCHG)))  ' 右詰め
            DataTableCHG(716, BCHG) = "012345678"
            DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))  ' 右詰め
            DataTableCHG(717, BCHG) = "012345678"
            DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))  ' 右詰め
            DataTableCHG(718, BCHG) = "012345678"
            DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))  ' 右詰め
            DataTableCHG(719, BCHG) = "012345678"
            DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))  ' 右詰め
            ' Unlike the other blocks, this block does not refresh any of rows 1334 to 1339. Row
            ' 1338, printed on this fifth line, is first set in the next block. This still works
            ' because every PrintLine call runs only after all blocks have finished.
            DataTableCHG(716, BCHG) = "01"
            DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))  ' 右詰め
            DataTableCHG(717, BCHG) = "01"
            DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))  ' 右詰め
            ' Merged value for TAB(82) on the fifth line.
            S15BSk_place = DataTableCHG(716, BCHG) & ":" & DataTableCHG(717, BCHG)
            DataTableCHG(716, BCHG) = "012345678"
            DataTableCHG(716, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(716, BCHG)))             ' 右詰め
            DataTableCHG(718, BCHG) = "01"
            DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))  ' 右詰め
            DataTableCHG(719, BCHG) = "01"
            DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))  ' 右詰め
            ' Merged value for TAB(91) on the fifth line.
            S15BSk_place = DataTableCHG(718, BCHG) & ":" & DataTableCHG(719, BCHG)
            DataTableCHG(718, BCHG) = "012345678"
            DataTableCHG(718, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(718, BCHG)))             ' 右詰め

            ' Extra pairs for the fifth line: 4074/4075, 4076/4077, 4078/4079 and 4080/4081.
            DataTableCHG(4074, BCHG) = "01"
            DataTableCHG(4074, BCHG) = RSet(DataTable(4074, BCHG), Len(DataTableCHG(4074, BCHG)))  ' 右詰め
            DataTableCHG(4075, BCHG) = "01"
            DataTableCHG(4075, BCHG) = RSet(DataTable(4075, BCHG), Len(DataTableCHG(4075, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4074, BCHG) & ":" & DataTableCHG(4075, BCHG)
            DataTableCHG(4074, BCHG) = "012345678"
            DataTableCHG(4074, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4074, BCHG)))             ' 右詰め

            DataTableCHG(4076, BCHG) = "01"
            DataTableCHG(4076, BCHG) = RSet(DataTable(4076, BCHG), Len(DataTableCHG(4076, BCHG)))  ' 右詰め
            DataTableCHG(4077, BCHG) = "01"
            DataTableCHG(4077, BCHG) = RSet(DataTable(4077, BCHG), Len(DataTableCHG(4077, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4076, BCHG) & ":" & DataTableCHG(4077, BCHG)
            DataTableCHG(4076, BCHG) = "012345678"
            DataTableCHG(4076, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4076, BCHG)))             ' 右詰め

            DataTableCHG(4078, BCHG) = "01"
            DataTableCHG(4078, BCHG) = RSet(DataTable(4078, BCHG), Len(DataTableCHG(4078, BCHG)))  ' 右詰め
            DataTableCHG(4079, BCHG) = "01"
            DataTableCHG(4079, BCHG) = RSet(DataTable(4079, BCHG), Len(DataTableCHG(4079, BCHG)))  ' 右詰め
            ' Pair 4078/4079 stored into 4078 for TAB(118).
            S15BSk_place = DataTableCHG(4078, BCHG) & ":" & DataTableCHG(4079, BCHG)
            DataTableCHG(4078, BCHG) = "012345678"
            DataTableCHG(4078, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4078, BCHG)))             ' 右詰め

            DataTableCHG(4080, BCHG) = "01"
            DataTableCHG(4080, BCHG) = RSet(DataTable(4080, BCHG), Len(DataTableCHG(4080, BCHG)))  ' 右詰め
            DataTableCHG(4081, BCHG) = "01"
            DataTableCHG(4081, BCHG) = RSet(DataTable(4081, BCHG), Len(DataTableCHG(4081, BCHG)))  ' 右詰め
            ' Pair 4080/4081 stored into 4080, the last field of the fifth line.
            S15BSk_place = DataTableCHG(4080, BCHG) & ":" & DataTableCHG(4081, BCHG)
            DataTableCHG(4080, BCHG) = "012345678"
            DataTableCHG(4080, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4080, BCHG)))             ' 右詰め

            '４列目スキマ
            DataTableCHG(720, BCHG) = "0123456789"
            ' Sixth output line: base row 720, merged pairs (724,725) and (726,727), and extra
            ' pairs 4082 to 4089.
            DataTableCHG(720, BCHG) = RSet(DataTable(720, BCHG), Len(DataTableCHG(720, BCHG)))  ' 右詰め
            DataTableCHG(721, BCHG) = "01"
            DataTableCHG(721, BCHG) = RSet(DataTable(721, BCHG), Len(DataTableCHG(721, BCHG)))  ' 右詰め
            DataTableCHG(722, BCHG) = "012345678"
            DataTableCHG(722, BCHG) = RSet(DataTable(722, BCHG), Len(DataTableCHG(722, BCHG)))  ' 右詰め
            DataTableCHG(723, BCHG) = "012345678"
            DataTableCHG(723, BCHG) = RSet(DataTable(723, BCHG), Len(DataTableCHG(723, BCHG)))  ' 右詰め
            DataTableCHG(724, BCHG) = "012345678"
            DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))  ' 右詰め
            DataTableCHG(725, BCHG) = "012345678"
            DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))  ' 右詰め
            DataTableCHG(726, BCHG) = "012345678"
            DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))  ' 右詰め
            DataTableCHG(727, BCHG) = "012345678"
            DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))  ' 右詰め
            ' This block refreshes rows 1334 through 1339. Rows 1338 and 1339, for the fifth and
            ' sixth lines, are set here for the first time.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))  ' 右詰め
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))  ' 右詰め
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))  ' 右詰め
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))  ' 右詰め
            ' Rows 724 and 725 are narrowed to width 2 before the join.
            DataTableCHG(724, BCHG) = "01"
            DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))  ' 右詰め
            DataTableCHG(725, BCHG) = "01"
            DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))  ' 右詰め
            ' Merged value for TAB(82) on the sixth line.
            S15BSk_place = DataTableCHG(724, BCHG) & ":" & DataTableCHG(725, BCHG)
            DataTableCHG(724, BCHG) = "012345678"
            DataTableCHG(724, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(724, BCHG)))             ' 右詰め
            DataTableCHG(726, BCHG) = "01"
            DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))  ' 右詰め
            DataTableCHG(727, BCHG) = "01"
            DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))  ' 右詰め
            ' Merged value for TAB(91) on the sixth line.
            S15BSk_place = DataTableCHG(726, BCHG) & ":" & DataTableCHG(727, BCHG)
            DataTableCHG(726, BCHG) = "012345678"
            DataTableCHG(726, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(726, BCHG)))             ' 右詰め

            ' Extra pairs for the sixth line: 4082/4083, 4084/4085, 4086/4087 and 4088/4089.
            DataTableCHG(4082, BCHG) = "01"
            DataTableCHG(4082, BCHG) = RSet(DataTable(4082, BCHG), Len(DataTableCHG(4082, BCHG)))  ' 右詰め
            DataTableCHG(4083, BCHG) = "01"
            DataTableCHG(4083, BCHG) = RSet(DataTable(4083, BCHG), Len(DataTableCHG(4083, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4082, BCHG) & ":" & DataTableCHG(4083, BCHG)
            DataTableCHG(4082, BCHG) = "012345678"
            DataTableCHG(4082, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4082, BCHG)))             ' 右詰め

            DataTableCHG(4084, BCHG) = "01"
            DataTableCHG(4084, BCHG) = RSet(DataTable(4084, BCHG), Len(DataTableCHG(4084, BCHG)))  ' 右詰め
            DataTableCHG(4085, BCHG) = "01"
            DataTableCHG(4085, BCHG) = RSet(DataTable(4085, BCHG), Len(DataTableCHG(4085, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4084, BCHG) & ":" & DataTableCHG(4085, BCHG)
            DataTableCHG(4084, BCHG) = "012345678"
            DataTableCHG(4084, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4084, BCHG)))             ' 右詰め

            DataTableCHG(4086, BCHG) = "01"
            DataTableCHG(4086, BCHG) = RSet(DataTable(4086, BCHG), Len(DataTableCHG(4086, BCHG)))  ' 右詰め
            DataTableCHG(4087, BCHG) = "01"
            DataTableCHG(4087, BCHG) = RSet(DataTable(4087, BCHG), Len(DataTableCHG(4087, BCHG)))  ' 右詰め
            ' Pair 4086/4087 stored into 4086 for TAB(118).
            S15BSk_place = DataTableCHG(4086, BCHG) & ":" & DataTableCHG(4087, BCHG)
            DataTableCHG(4086, BCHG) = "012345678"
            DataTableCHG(4086, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4086, BCHG)))             ' 右詰め

            DataTableCHG(4088, BCHG) = "01"
            DataTableCHG(4088, BCHG) = RSet(DataTable(4088, BCHG), Len(DataTableCHG(4088, BCHG)))  ' 右詰め
            DataTableCHG(4089, BCHG) = "01"
            DataTableCHG(4089, BCHG) = RSet(DataTable(4089, BCHG), Len(DataTableCHG(4089, BCHG)))  ' 右詰め
            ' Pair 4088/4089 stored into 4088, the last field of the sixth line.
            S15BSk_place = DataTableCHG(4088, BCHG) & ":" & DataTableCHG(4089, BCHG)
            DataTableCHG(4088, BCHG) = "012345678"
            DataTableCHG(4088, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4088, BCHG)))             ' 右詰め

            ' Seventh output line: the base row switches to 1302. It follows the same offsets as
            ' the earlier blocks: 1303 at width 2, 1304 and 1305 at width 9, merged pairs
            ' (1306,1307) and (1308,1309).
            DataTableCHG(1302, BCHG) = "0123456789"
            DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))  ' 右詰め
            DataTableCHG(1303, BCHG) = "01"
            DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))  ' 右詰め
            DataTableCHG(1304, BCHG) = "012345678"
            DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))  ' 右詰め
            DataTableCHG(1305, BCHG) = "012345678"
            DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))  ' 右詰め
            DataTableCHG(1306, BCHG) = "012345678"
            DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))  ' 右詰め
            DataTableCHG(1307, BCHG) = "012345678"
            DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))  ' 右詰め
            DataTableCHG(1308, BCHG) = "012345678"
            DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))  ' 右詰め
            DataTableCHG(1309, BCHG) = "012345678"
            DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))  ' 右詰め
            ' This block refreshes rows 1334 through 1340. Only 1340 is new, and it becomes the
            ' TAB(16) field of the seventh line.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))  ' 右詰め
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))  ' 右詰め
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))  ' 右詰め
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))  ' 右詰め
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))  ' 右詰め
            ' Rows 1306 and 1307 are narrowed to width 2 before the join.
            DataTableCHG(1306, BCHG) = "01"
            DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))  ' 右詰め
            DataTableCHG(1307, BCHG) = "01"
            DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))  ' 右詰め
            ' Merged value for TAB(82) on the seventh line.
            S15BSk_place = DataTableCHG(1306, BCHG) & ":" & DataTableCHG(1307, BCHG)
            DataTableCHG(1306, BCHG) = "012345678"
            DataTableCHG(1306, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(1306, BCHG)))             ' 右詰め
            DataTableCHG(1308, BCHG) = "01"
            DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))  ' 右詰め
            DataTableCHG(1309, BCHG) = "01"
            DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))  ' 右詰め
            ' Merged value for TAB(91) on the seventh line.
            S15BSk_place = DataTableCHG(1308, BCHG) & ":" & DataTableCHG(1309, BCHG)
            DataTableCHG(1308, BCHG) = "012345678"
            DataTableCHG(1308, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(1308, BCHG)))             ' 右詰め

            ' Extra pairs for the seventh line: 4090/4091, 4092/4093, 4094/4095 and 4096/4097.
            DataTableCHG(4090, BCHG) = "01"
            DataTableCHG(4090, BCHG) = RSet(DataTable(4090, BCHG), Len(DataTableCHG(4090, BCHG)))  ' 右詰め
            DataTableCHG(4091, BCHG) = "01"
            DataTableCHG(4091, BCHG) = RSet(DataTable(4091, BCHG), Len(DataTableCHG(4091, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4090, BCHG) & ":" & DataTableCHG(4091, BCHG)
            DataTableCHG(4090, BCHG) = "012345678"
            DataTableCHG(4090, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4090, BCHG)))             ' 右詰め

            DataTableCHG(4092, BCHG) = "01"
            DataTableCHG(4092, BCHG) = RSet(DataTable(4092, BCHG), Len(DataTableCHG(4092, BCHG)))  ' 右詰め
            DataTableCHG(4093, BCHG) = "01"
            DataTableCHG(4093, BCHG) = RSet(DataTable(4093, BCHG), Len(DataTableCHG(4093, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4092, BCHG) & ":" & DataTableCHG(4093, BCHG)
            DataTableCHG(4092, BCHG) = "012345678"
            DataTableCHG(4092, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4092, BCHG)))             ' 右詰め

            DataTableCHG(4094, BCHG) = "01"
            DataTableCHG(4094, BCHG) = RSet(DataTable(4094, BCHG), Len(DataTableCHG(4094, BCHG)))  ' 右詰め
            DataTableCHG(4095, BCHG) = "01"
            DataTableCHG(4095, BCHG) = RSet(DataTable(4095, BCHG), Len(DataTableCHG(4095, BCHG)))  ' 右詰め
            ' Pair 4094/4095 stored into 4094 for TAB(118).
            S15BSk_place = DataTableCHG(4094, BCHG) & ":" & DataTableCHG(4095, BCHG)
            DataTableCHG(4094, BCHG) = "012345678"
            DataTableCHG(4094, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4094, BCHG)))             ' 右詰め

            DataTableCHG(4096, BCHG) = "01"
            DataTableCHG(4096, BCHG) = RSet(DataTable(4096, BCHG), Len(DataTableCHG(4096, BCHG)))  ' 右詰め
            DataTableCHG(4097, BCHG) = "01"
            DataTableCHG(4097, BCHG) = RSet(DataTable(4097, BCHG), Len(DataTableCHG(4097, BCHG)))  ' 右詰め
            ' Pair 4096/4097 stored into 4096, the last field of the seventh line.
            S15BSk_place = DataTableCHG(4096, BCHG) & ":" & DataTableCHG(4097, BCHG)
            DataTableCHG(4096, BCHG) = "012345678"
            DataTableCHG(4096, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4096, BCHG)))             ' 右詰め

            ' Eighth and last output line: base row 1310, merged pairs (1314,1315) and
            ' (1316,1317), and extra pairs 4098 to 4105.
            DataTableCHG(1310, BCHG) = "0123456789"
            DataTableCHG(1310, BCHG) = RSet(DataTable(1310, BCHG), Len(DataTableCHG(1310, BCHG)))  ' 右詰め
            DataTableCHG(1311, BCHG) = "01"
            DataTableCHG(1311, BCHG) = RSet(DataTable(1311, BCHG), Len(DataTableCHG(1311, BCHG)))  ' 右詰め
            DataTableCHG(1312, BCHG) = "012345678"
            DataTableCHG(1312, BCHG) = RSet(DataTable(1312, BCHG), Len(DataTableCHG(1312, BCHG)))  ' 右詰め
            DataTableCHG(1313, BCHG) = "012345678"
            DataTableCHG(1313, BCHG) = RSet(DataTable(1313, BCHG), Len(DataTableCHG(1313, BCHG)))  ' 右詰め
            DataTableCHG(1314, BCHG) = "012345678"
            DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))  ' 右詰め
            DataTableCHG(1315, BCHG) = "012345678"
            DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))  ' 右詰め
            DataTableCHG(1316, BCHG) = "012345678"
            DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))  ' 右詰め
            DataTableCHG(1317, BCHG) = "012345678"
            DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))  ' 右詰め
            ' Refreshes rows 1334 through 1341. Row 1341 is set only here and becomes the TAB(16)
            ' field of the eighth line.
            DataTableCHG(1334, BCHG) = "01"
            DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))  ' 右詰め
            DataTableCHG(1335, BCHG) = "01"
            DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))  ' 右詰め
            DataTableCHG(1336, BCHG) = "01"
            DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))  ' 右詰め
            DataTableCHG(1337, BCHG) = "01"
            DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))  ' 右詰め
            DataTableCHG(1338, BCHG) = "01"
            DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))  ' 右詰め
            DataTableCHG(1339, BCHG) = "01"
            DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))  ' 右詰め
            DataTableCHG(1340, BCHG) = "01"
            DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))  ' 右詰め
            DataTableCHG(1341, BCHG) = "01"
            DataTableCHG(1341, BCHG) = RSet(DataTable(1341, BCHG), Len(DataTableCHG(1341, BCHG)))  ' 右詰め
            ' Rows 1314 and 1315 are narrowed to width 2 before the join.
            DataTableCHG(1314, BCHG) = "01"
            DataTableCHG(1314, BCHG) = RSet(DataTable(1314, BCHG), Len(DataTableCHG(1314, BCHG)))  ' 右詰め
            DataTableCHG(1315, BCHG) = "01"
            DataTableCHG(1315, BCHG) = RSet(DataTable(1315, BCHG), Len(DataTableCHG(1315, BCHG)))  ' 右詰め
            ' Merged value for TAB(82) on the eighth line.
            S15BSk_place = DataTableCHG(1314, BCHG) & ":" & DataTableCHG(1315, BCHG)
            DataTableCHG(1314, BCHG) = "012345678"
            DataTableCHG(1314, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(1314, BCHG)))             ' 右詰め
            DataTableCHG(1316, BCHG) = "01"
            DataTableCHG(1316, BCHG) = RSet(DataTable(1316, BCHG), Len(DataTableCHG(1316, BCHG)))  ' 右詰め
            DataTableCHG(1317, BCHG) = "01"
            DataTableCHG(1317, BCHG) = RSet(DataTable(1317, BCHG), Len(DataTableCHG(1317, BCHG)))  ' 右詰め
            ' Merged value for TAB(91) on the eighth line.
            S15BSk_place = DataTableCHG(1316, BCHG) & ":" & DataTableCHG(1317, BCHG)
            DataTableCHG(1316, BCHG) = "012345678"
            DataTableCHG(1316, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(1316, BCHG)))             ' 右詰め

            ' Extra pairs for the eighth line: 4098/4099, 4100/4101, 4102/4103 and 4104/4105.
            ' These are the last cells formatted before printing.
            DataTableCHG(4098, BCHG) = "01"
            DataTableCHG(4098, BCHG) = RSet(DataTable(4098, BCHG), Len(DataTableCHG(4098, BCHG)))  ' 右詰め
            DataTableCHG(4099, BCHG) = "01"
            DataTableCHG(4099, BCHG) = RSet(DataTable(4099, BCHG), Len(DataTableCHG(4099, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4098, BCHG) & ":" & DataTableCHG(4099, BCHG)
            DataTableCHG(4098, BCHG) = "012345678"
            DataTableCHG(4098, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4098, BCHG)))             ' 右詰め

            DataTableCHG(4100, BCHG) = "01"
            DataTableCHG(4100, BCHG) = RSet(DataTable(4100, BCHG), Len(DataTableCHG(4100, BCHG)))  ' 右詰め
            DataTableCHG(4101, BCHG) = "01"
            DataTableCHG(4101, BCHG) = RSet(DataTable(4101, BCHG), Len(DataTableCHG(4101, BCHG)))  ' 右詰め
            S15BSk_place = DataTableCHG(4100, BCHG) & ":" & DataTableCHG(4101, BCHG)
            DataTableCHG(4100, BCHG) = "012345678"
            DataTableCHG(4100, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4100, BCHG)))             ' 右詰め

            DataTableCHG(4102, BCHG) = "01"
            DataTableCHG(4102, BCHG) = RSet(DataTable(4102, BCHG), Len(DataTableCHG(4102, BCHG)))  ' 右詰め
            DataTableCHG(4103, BCHG) = "01"
            DataTableCHG(4103, BCHG) = RSet(DataTable(4103, BCHG), Len(DataTableCHG(4103, BCHG)))  ' 右詰め
            ' Pair 4102/4103 stored into 4102 for TAB(118).
            S15BSk_place = DataTableCHG(4102, BCHG) & ":" & DataTableCHG(4103, BCHG)
            DataTableCHG(4102, BCHG) = "012345678"
            DataTableCHG(4102, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4102, BCHG)))             ' 右詰め

            DataTableCHG(4104, BCHG) = "01"
            DataTableCHG(4104, BCHG) = RSet(DataTable(4104, BCHG), Len(DataTableCHG(4104, BCHG)))  ' 右詰め
            DataTableCHG(4105, BCHG) = "01"
            DataTableCHG(4105, BCHG) = RSet(DataTable(4105, BCHG), Len(DataTableCHG(4105, BCHG)))  ' 右詰め
            ' Pair 4104/4105 stored into 4104, the last field of the whole record.
            S15BSk_place = DataTableCHG(4104, BCHG) & ":" & DataTableCHG(4105, BCHG)
            DataTableCHG(4104, BCHG) = "012345678"
            DataTableCHG(4104, BCHG) = RSet(S15BSk_place, Len(DataTableCHG(4104, BCHG)))             ' 右詰め
            '変数設定終わり===========================================================================================================================================================================================================================

            PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(82), DataTableCHG(684, BCHG), TAB(91), DataTableCHG(686, BCHG), TAB(100), DataTableCHG(4042, BCHG), TAB(109), DataTableCHG(4044, BCHG), TAB(118), DataTableCHG(4046, BCHG), TAB(127), DataTableCHG(4048, BCHG))   ' データを書き込み
            ' Second line, from base row 688, row 1335 and extra pairs 4050 to 4056.
            PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(82), DataTableCHG(692, BCHG), TAB(91), DataTableCHG(694, BCHG), TAB(100), DataTableCHG(4050, BCHG), TAB(109), DataTableCHG(4052, BCHG), TAB(118), DataTableCHG(4054, BCHG), TAB(127), DataTableCHG(4056, BCHG))   ' データを書き込み
            ' Third line, from base row 696, row 1336 and extra pairs 4058 to 4064.
            PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(82), DataTableCHG(700, BCHG), TAB(91), DataTableCHG(702, BCHG), TAB(100), DataTableCHG(4058, BCHG), TAB(109), DataTableCHG(4060, BCHG), TAB(118), DataTableCHG(4062, BCHG), TAB(127), DataTableCHG(4064, BCHG))
            ' Fourth line, from base row 704, row 1337 and extra pairs 4066 to 4072.
            PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(82), DataTableCHG(708, BCHG), TAB(91), DataTableCHG(710, BCHG), TAB(100), DataTableCHG(4066, BCHG), TAB(109), DataTableCHG(4068, BCHG), TAB(118), DataTableCHG(4070, BCHG), TAB(127), DataTableCHG(4072, BCHG))
            ' Fifth line, from base row 712, row 1338 and extra pairs 4074 to 4080.
            PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(82), DataTableCHG(716, BCHG), TAB(91), DataTableCHG(718, BCHG), TAB(100), DataTableCHG(4074, BCHG), TAB(109), DataTableCHG(4076, BCHG), TAB(118), DataTableCHG(4078, BCHG), TAB(127), DataTableCHG(4080, BCHG))
            ' Sixth line, from base row 720, row 1339 and extra pairs 4082 to 4088.
            PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(82), DataTableCHG(724, BCHG), TAB(91), DataTableCHG(726, BCHG), TAB(100), DataTableCHG(4082, BCHG), TAB(109), DataTableCHG(4084, BCHG), TAB(118), DataTableCHG(4086, BCHG), TAB(127), DataTableCHG(4088, BCHG))
            ' Seventh line, from base row 1302, row 1340 and extra pairs 4090 to 4096.
            PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(82), DataTableCHG(1306, BCHG), TAB(91), DataTableCHG(1308, BCHG), TAB(100), DataTableCHG(4090, BCHG), TAB(109), DataTableCHG(4092, BCHG), TAB(118), DataTableCHG(4094, BCHG), TAB(127), DataTableCHG(4096, BCHG))
            ' Eighth line, from base row 1310, row 1341 and extra pairs 4098 to 4104. This ends
            ' the record; nothing is written after it.
            PrintLine(1, DataTableCHG(1310, BCHG), TAB(11), DataTableCHG(1311, BCHG), TAB(16), DataTableCHG(1341, BCHG), TAB(18), DataTableCHG(1312, BCHG), TAB(27), DataTableCHG(1313, BCHG), TAB(82), DataTableCHG(1314, BCHG), TAB(91), DataTableCHG(1316, BCHG), TAB(100), DataTableCHG(4098, BCHG), TAB(109), DataTableCHG(4100, BCHG), TAB(118), DataTableCHG(4102, BCHG), TAB(127), DataTableCHG(4104, BCHG))
        End If

    End Sub

End Module
