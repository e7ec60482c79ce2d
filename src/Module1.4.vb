Partial Module Module1
    ''' <summary>
    ''' For the current entry (column BCHG), this routine copies fields from DataTable into
    ''' DataTableCHG and right-aligns each one to a fixed width. It then writes them to file number
    ''' 1 as fixed-column lines. Record type "6" writes six lines and type "7" writes seven.
    ''' DataTableCHG is left holding the formatted text for this column, so anything that reads it
    ''' afterwards sees padded values rather than the raw ones.
    ''' </summary>
    Public Sub TypeSukima2Hozon15A()

        ' SaveNGWord is scratch space for one joined "hh:mm" pair at a time. It is overwritten by
        ' every pair, so it carries nothing between pairs or between calls.
        Dim SaveNGWord As String

        ' Only the values "6" and "7" write anything. Any other value in DataTable(1099, BCHG)
        ' leaves DataTableCHG and the file untouched.
        Select Case DataTable(1099, BCHG)

            ' Each output line is built from one group of eight consecutive fields, one single
            ' field from 1334 upward, and four more pairs from 4042 upward. This first group uses
            ' 680–687 with 1334 and 4042–4049.
            Case "6"
                ' The literal is used only for its length, which fixes this column at 10
                ' characters, and the next line replaces it at once. RSet pads on the left with
                ' spaces and keeps only the leftmost characters of a longer value. For example,
                ' "123" becomes seven spaces then "123", and "12345678901" becomes "1234567890".
                DataTableCHG(680, BCHG) = "0123456789"
                ' Len reads the width back from the cell that the line above has just filled, so
                ' the template and this call have to stay together and in this order. Without the
                ' template, Len would measure whatever the cell held before, such as a padded
                ' value from an earlier call, and the column would drift. RSet returns exactly
                ' that many characters. A source of "4711" becomes six spaces then "4711", which
                ' ends at column 10 of the printed line.
                DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
                ' This template sets a width of 2 characters, which fits the gap between TAB(11)
                ' and TAB(16) in the PrintLine below.
                DataTableCHG(681, BCHG) = "01"
                ' With only two characters, the third and later characters of the source are
                ' dropped without any error, so "123" prints as "12". Values meant for this column
                ' have to fit in two characters before this routine runs. The result sits in
                ' columns 11 and 12. TAB(16) then leaves columns 13 to 15 blank.
                DataTableCHG(681, BCHG) = RSet(DataTable(681, BCHG), Len(DataTableCHG(681, BCHG)))
                ' This template sets a width of 9 characters. It covers the columns printed at
                ' TAB(18) and TAB(27).
                DataTableCHG(682, BCHG) = "012345678"
                ' Right alignment makes values of different lengths end on the same column, 26, on
                ' every line. "12.5" becomes five spaces then "12.5", and "980" becomes six spaces
                ' then "980". Because the result is exactly 9 long, the cursor is already at
                ' column 27 when TAB(27) runs, so that TAB adds no spaces of its own.
                DataTableCHG(682, BCHG) = RSet(DataTable(682, BCHG), Len(DataTableCHG(682, BCHG)))
                DataTableCHG(683, BCHG) = "012345678"
                ' 683 lands in columns 27 to 35. Nothing is printed from column 36 through 81,
                ' because the next item is placed by TAB(82), which fills that whole stretch with
                ' spaces. A value here that is narrower than 9 could not occur after RSet, but TAB
                ' would still pad correctly if it did. Only a wider value could push output onto a
                ' new line.
                DataTableCHG(683, BCHG) = RSet(DataTable(683, BCHG), Len(DataTableCHG(683, BCHG)))
                ' The 9-wide values given to 684–687 here are replaced further down by the hh:mm
                ' pairing. Only 682 and 683 keep their 9-wide form.
                DataTableCHG(684, BCHG) = "012345678"
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "012345678"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                DataTableCHG(686, BCHG) = "012345678"
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                DataTableCHG(687, BCHG) = "012345678"
                ' The joins further down pair these cells: 684 with 685 and 686 with 687. The even
                ' index supplies the text before the colon and the odd index the text after it.
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))
                ' 1334 is the short per-line column printed at TAB(16) on the first line. It is 2
                ' characters wide and is taken straight from DataTable.
                DataTableCHG(1334, BCHG) = "01"
                ' This value is printed at TAB(16) in columns 16 and 17, and TAB(18) follows at
                ' once, so it touches the next field with no space between. A 1334 of "A" followed
                ' by a 682 of "12.5" shows as " A     12.5" across columns 16 to 26.
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                ' The pair is re-read from DataTable, not from the 9-wide DataTableCHG value
                ' above. This keeps the earlier padding out of the joined text.
                DataTableCHG(684, BCHG) = "01"
                ' Padding the hour half to exactly 2 before the join keeps the colon as the third
                ' character of the 5-character pair. Inside the 9-wide field at columns 82 to 90,
                ' the pair then fills columns 86 to 90 and the colon always falls on column 88. As
                ' a result, colons line up down the page however long the hour value is.
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "01"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                ' Both halves are exactly 2 characters wide, so the joined text is always 5
                ' characters. For example, 8 and 30 give " 8:30", and 8 and 5 give " 8: 5". Short
                ' values are padded with spaces, never zeros, and anything past 2 characters is
                ' cut off from the right.
                SaveNGWord = DataTableCHG(684, BCHG) & ":" & DataTableCHG(685, BCHG)
                ' The join above has to run before this line. SaveNGWord reads DataTableCHG(684)
                ' as the 2-wide hour, and once the template is stored the cell no longer holds it.
                ' If this line moved above the join, the join would read the template instead,
                ' giving "012345678: 30" for minutes of "30". RSet to 9 would then keep only
                ' "012345678", and those template digits would be printed.
                DataTableCHG(684, BCHG) = "012345678"
                ' A 5-character pair right-aligned to 9 gets four leading spaces. This exactly
                ' fills the 9 columns between TAB(82) and TAB(91).
                DataTableCHG(684, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(684, BCHG)))
                ' The second pair (686/687) follows the same steps and ends up in 686 for TAB(91).
                DataTableCHG(686, BCHG) = "01"
                ' The second time column repeats the layout one field to the right. Its 9-wide
                ' field covers columns 91 to 99, the pair fills 95 to 99, and its colon falls on
                ' column 97. Its halves come straight from DataTable again, so 686 and 687 do not
                ' depend on the 684/685 pair.
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                DataTableCHG(687, BCHG) = "01"
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))
                ' Overwriting SaveNGWord here loses nothing, because the previous pair's text has
                ' already been stored in 684. Every later pair keeps the same order: pad both
                ' halves, join, then store, all before the next join. Reordering those steps
                ' across pairs would print one pair's text in another pair's column.
                SaveNGWord = DataTableCHG(686, BCHG) & ":" & DataTableCHG(687, BCHG)
                ' 687, like 685, stays at its 2-character form and is never printed. Only the even
                ' member of each pair reaches the file.
                DataTableCHG(686, BCHG) = "012345678"
                ' For a 686 of "17" and a 687 of "0", the join gives "17: 0", and this line stores
                ' four spaces then "17: 0" in 686, ready for TAB(91).
                DataTableCHG(686, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(686, BCHG)))
                ' The four pairs 4042/4043 through 4048/4049 fill the last four time columns of
                ' this line, at TAB(100), TAB(109), TAB(118) and TAB(127).
                DataTableCHG(4042, BCHG) = "01"
                ' The extra time columns use the same hour, colon, minutes steps as 684 to 687,
                ' but they draw on their own block from 4042 upward. On the first line, this
                ' pair's 9-wide field spans columns 100 to 108, so its colon sits on column 106,
                ' nine columns to the right of the colon at 97.
                DataTableCHG(4042, BCHG) = RSet(DataTable(4042, BCHG), Len(DataTableCHG(4042, BCHG)))
                DataTableCHG(4043, BCHG) = "01"
                DataTableCHG(4043, BCHG) = RSet(DataTable(4043, BCHG), Len(DataTableCHG(4043, BCHG)))
                ' For a 4042 of "6" and a 4043 of "45", the halves are " 6" and "45", and the join
                ' is " 6:45", which is five characters as always.
                SaveNGWord = DataTableCHG(4042, BCHG) & ":" & DataTableCHG(4043, BCHG)
                DataTableCHG(4042, BCHG) = "012345678"
                ' Right-aligning " 6:45" to 9 gives five spaces then "6:45", because the pair's
                ' own leading space adds to the four that RSet puts in front.
                DataTableCHG(4042, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4042, BCHG)))
                ' This is the same pairing for 4044/4045. The even index holds the printed 9-wide
                ' text.
                DataTableCHG(4044, BCHG) = "01"
                ' 4044 prints at TAB(109) in columns 109 to 117, and its colon lands on column
                ' 115.
                DataTableCHG(4044, BCHG) = RSet(DataTable(4044, BCHG), Len(DataTableCHG(4044, BCHG)))
                DataTableCHG(4045, BCHG) = "01"
                DataTableCHG(4045, BCHG) = RSet(DataTable(4045, BCHG), Len(DataTableCHG(4045, BCHG)))
                SaveNGWord = DataTableCHG(4044, BCHG) & ":" & DataTableCHG(4045, BCHG)
                DataTableCHG(4044, BCHG) = "012345678"
                DataTableCHG(4044, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4044, BCHG)))
                ' This is the same pairing for 4046/4047.
                DataTableCHG(4046, BCHG) = "01"
                ' 4046 prints at TAB(118) in columns 118 to 126, with its colon on column 124. The
                ' colon columns across one line are therefore 88, 97, 106, 115, 124 and 133, each
                ' nine apart, because every time field is 9 wide and starts right where the
                ' previous one ends.
                DataTableCHG(4046, BCHG) = RSet(DataTable(4046, BCHG), Len(DataTableCHG(4046, BCHG)))
                DataTableCHG(4047, BCHG) = "01"
                DataTableCHG(4047, BCHG) = RSet(DataTable(4047, BCHG), Len(DataTableCHG(4047, BCHG)))
                SaveNGWord = DataTableCHG(4046, BCHG) & ":" & DataTableCHG(4047, BCHG)
                DataTableCHG(4046, BCHG) = "012345678"
                DataTableCHG(4046, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4046, BCHG)))
                ' This is the same pairing for 4048/4049. It is the last column of the first line.
                DataTableCHG(4048, BCHG) = "01"
                ' 4048 fills columns 127 to 135, the rightmost printed columns of every line this
                ' routine writes, and PrintLine ends the line after it. Each line is therefore 135
                ' characters before its line break, provided it starts at column 1. That holds
                ' only when the previous output to file number 1 ended its line.
                DataTableCHG(4048, BCHG) = RSet(DataTable(4048, BCHG), Len(DataTableCHG(4048, BCHG)))
                DataTableCHG(4049, BCHG) = "01"
                DataTableCHG(4049, BCHG) = RSet(DataTable(4049, BCHG), Len(DataTableCHG(4049, BCHG)))
                SaveNGWord = DataTableCHG(4048, BCHG) & ":" & DataTableCHG(4049, BCHG)
                DataTableCHG(4048, BCHG) = "012345678"
                DataTableCHG(4048, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4048, BCHG)))
                ' The second line uses fields 688–695, with 1335 as its short column and pairs
                ' 4050–4057. The widths are the same as in the first group.
                DataTableCHG(688, BCHG) = "0123456789"
                ' Line k of the record takes its group of eight from 680 + 8 × (k − 1), its short
                ' column from 1334 + (k − 1), and its four pairs from 4042 + 8 × (k − 1). For this
                ' second line that gives 688, 1335 and 4050, and for the sixth it gives 720, 1339
                ' and 4082. Each PrintLine below reads exactly the cells that follow this pattern
                ' for its line, so a new or moved field has to keep to the same steps.
                DataTableCHG(688, BCHG) = RSet(DataTable(688, BCHG), Len(DataTableCHG(688, BCHG)))
                DataTableCHG(689, BCHG) = "01"
                ' 689 goes into columns 11 and 12 of the second line, the same place as 681 on the
                ' first, so a value longer than two characters is cut here as well.
                DataTableCHG(689, BCHG) = RSet(DataTable(689, BCHG), Len(DataTableCHG(689, BCHG)))
                DataTableCHG(690, BCHG) = "012345678"
                DataTableCHG(690, BCHG) = RSet(DataTable(690, BCHG), Len(DataTableCHG(690, BCHG)))
                DataTableCHG(691, BCHG) = "012345678"
                ' 690 and 691 are the second line's plain columns at TAB(18) and TAB(27). They are
                ' printed in this 9-wide form taken directly from DataTable and are not part of
                ' any time pair.
                DataTableCHG(691, BCHG) = RSet(DataTable(691, BCHG), Len(DataTableCHG(691, BCHG)))
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "012345678"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "012345678"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))
                ' Each field from 1334 upward is built only from DataTable, so rebuilding it here
                ' gives the same value it already had. This group adds 1335.
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                ' 1335 is read only by the second line's PrintLine, at TAB(16). The rebuild of
                ' 1334 just above does not change what the first line prints.
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                ' 692/693 and 694/695 are paired just as 684–687 are. Their 9-wide values from the
                ' lines above are replaced.
                DataTableCHG(692, BCHG) = "01"
                ' The hour half has to come from DataTable. If it came from the 9-wide cell, RSet
                ' would keep the two leftmost characters, and for a short value such as "8" those
                ' are two spaces, so the hour would disappear from the printed pair.
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "01"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                ' The second line's first pair is joined exactly as on the first line, so its
                ' colon also falls on column 88 and the time columns of the two lines align.
                SaveNGWord = DataTableCHG(692, BCHG) & ":" & DataTableCHG(693, BCHG)
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(692, BCHG)))
                DataTableCHG(694, BCHG) = "01"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "01"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))
                SaveNGWord = DataTableCHG(694, BCHG) & ":" & DataTableCHG(695, BCHG)
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(694, BCHG)))
                ' Pairs 4050/4051 through 4056/4057 feed TAB(100)–TAB(127) on the second line.
                DataTableCHG(4050, BCHG) = "01"
                ' The second line's four extra time columns come from 4050 to 4057. That block
                ' sits eight cells beyond the first line's 4042 to 4049: two cells per column,
                ' times four columns.
                DataTableCHG(4050, BCHG) = RSet(DataTable(4050, BCHG), Len(DataTableCHG(4050, BCHG)))
                DataTableCHG(4051, BCHG) = "01"
                DataTableCHG(4051, BCHG) = RSet(DataTable(4051, BCHG), Len(DataTableCHG(4051, BCHG)))
                SaveNGWord = DataTableCHG(4050, BCHG) & ":" & DataTableCHG(4051, BCHG)
                DataTableCHG(4050, BCHG) = "012345678"
                DataTableCHG(4050, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4050, BCHG)))
                DataTableCHG(4052, BCHG) = "01"
                DataTableCHG(4052, BCHG) = RSet(DataTable(4052, BCHG), Len(DataTableCHG(4052, BCHG)))
                DataTableCHG(4053, BCHG) = "01"
                DataTableCHG(4053, BCHG) = RSet(DataTable(4053, BCHG), Len(DataTableCHG(4053, BCHG)))
                SaveNGWord = DataTableCHG(4052, BCHG) & ":" & DataTableCHG(4053, BCHG)
                DataTableCHG(4052, BCHG) = "012345678"
                DataTableCHG(4052, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4052, BCHG)))
                DataTableCHG(4054, BCHG) = "01"
                DataTableCHG(4054, BCHG) = RSet(DataTable(4054, BCHG), Len(DataTableCHG(4054, BCHG)))
                DataTableCHG(4055, BCHG) = "01"
                DataTableCHG(4055, BCHG) = RSet(DataTable(4055, BCHG), Len(DataTableCHG(4055, BCHG)))
                ' Each join reads only the two cells padded on the lines just above it. A whole
                ' pair block can therefore be moved as a unit, but the pad, join and store steps
                ' inside it cannot change order.
                SaveNGWord = DataTableCHG(4054, BCHG) & ":" & DataTableCHG(4055, BCHG)
                DataTableCHG(4054, BCHG) = "012345678"
                DataTableCHG(4054, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4054, BCHG)))
                DataTableCHG(4056, BCHG) = "01"
                DataTableCHG(4056, BCHG) = RSet(DataTable(4056, BCHG), Len(DataTableCHG(4056, BCHG)))
                DataTableCHG(4057, BCHG) = "01"
                DataTableCHG(4057, BCHG) = RSet(DataTable(4057, BCHG), Len(DataTableCHG(4057, BCHG)))
                SaveNGWord = DataTableCHG(4056, BCHG) & ":" & DataTableCHG(4057, BCHG)
                DataTableCHG(4056, BCHG) = "012345678"
                DataTableCHG(4056, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4056, BCHG)))
                ' The third line uses fields 696–703, with 1336 as its short column and pairs
                ' 4058–4065.
                DataTableCHG(696, BCHG) = "0123456789"
                ' The third line starts at 696, which is 680 plus 16. It keeps the 10-wide first
                ' column, so its values end at column 10 like those on the lines above.
                DataTableCHG(696, BCHG) = RSet(DataTable(696, BCHG), Len(DataTableCHG(696, BCHG)))
                DataTableCHG(697, BCHG) = "01"
                DataTableCHG(697, BCHG) = RSet(DataTable(697, BCHG), Len(DataTableCHG(697, BCHG)))
                DataTableCHG(698, BCHG) = "012345678"
                ' 698 and 699 are the third line's plain 9-wide columns at TAB(18) and TAB(27).
                ' This routine only pads and cuts text. It never rounds or reformats a number, so
                ' any such formatting has to be done before the value reaches DataTable.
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
                ' This rebuilds 1334 and 1335 with unchanged values and adds 1336 for the third
                ' line.
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                ' 1336 is read only by the third line's PrintLine. 1334 and 1335 are rebuilt above
                ' from the same DataTable cells, so their printed values stay the same.
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                ' 700/701 and 702/703 become the two hh:mm columns at TAB(82) and TAB(91) on the
                ' third line.
                DataTableCHG(700, BCHG) = "01"
                ' 700 pairs with 701 for the third line's column at TAB(82). As on the lines
                ' above, the colon lands on column 88.
                DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
                DataTableCHG(701, BCHG) = "01"
                DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
                SaveNGWord = DataTableCHG(700, BCHG) & ":" & DataTableCHG(701, BCHG)
                DataTableCHG(700, BCHG) = "012345678"
                DataTableCHG(700, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(700, BCHG)))
                DataTableCHG(702, BCHG) = "01"
                DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
                DataTableCHG(703, BCHG) = "01"
                DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))
                SaveNGWord = DataTableCHG(702, BCHG) & ":" & DataTableCHG(703, BCHG)
                DataTableCHG(702, BCHG) = "012345678"
                DataTableCHG(702, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(702, BCHG)))
                ' Pairs 4058/4059 through 4064/4065 feed the last four columns of the third line.
                DataTableCHG(4058, BCHG) = "01"
                ' The third line's extra columns come from 4058 to 4065, which is the first line's
                ' block shifted by 16.
                DataTableCHG(4058, BCHG) = RSet(DataTable(4058, BCHG), Len(DataTableCHG(4058, BCHG)))
                DataTableCHG(4059, BCHG) = "01"
                DataTableCHG(4059, BCHG) = RSet(DataTable(4059, BCHG), Len(DataTableCHG(4059, BCHG)))
                SaveNGWord = DataTableCHG(4058, BCHG) & ":" & DataTableCHG(4059, BCHG)
                DataTableCHG(4058, BCHG) = "012345678"
                DataTableCHG(4058, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4058, BCHG)))
                DataTableCHG(4060, BCHG) = "01"
                DataTableCHG(4060, BCHG) = RSet(DataTable(4060, BCHG), Len(DataTableCHG(4060, BCHG)))
                DataTableCHG(4061, BCHG) = "01"
                DataTableCHG(4061, BCHG) = RSet(DataTable(4061, BCHG), Len(DataTableCHG(4061, BCHG)))
                SaveNGWord = DataTableCHG(4060, BCHG) & ":" & DataTableCHG(4061, BCHG)
                DataTableCHG(4060, BCHG) = "012345678"
                DataTableCHG(4060, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4060, BCHG)))
                DataTableCHG(4062, BCHG) = "01"
                DataTableCHG(4062, BCHG) = RSet(DataTable(4062, BCHG), Len(DataTableCHG(4062, BCHG)))
                DataTableCHG(4063, BCHG) = "01"
                DataTableCHG(4063, BCHG) = RSet(DataTable(4063, BCHG), Len(DataTableCHG(4063, BCHG)))
                SaveNGWord = DataTableCHG(4062, BCHG) & ":" & DataTableCHG(4063, BCHG)
                DataTableCHG(4062, BCHG) = "012345678"
                DataTableCHG(4062, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4062, BCHG)))
                DataTableCHG(4064, BCHG) = "01"
                DataTableCHG(4064, BCHG) = RSet(DataTable(4064, BCHG), Len(DataTableCHG(4064, BCHG)))
                DataTableCHG(4065, BCHG) = "01"
                DataTableCHG(4065, BCHG) = RSet(DataTable(4065, BCHG), Len(DataTableCHG(4065, BCHG)))
                SaveNGWord = DataTableCHG(4064, BCHG) & ":" & DataTableCHG(4065, BCHG)
                DataTableCHG(4064, BCHG) = "012345678"
                DataTableCHG(4064, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4064, BCHG)))
                ' The fourth line uses fields 704–711, with 1337 as its short column and pairs
                ' 4066–4073.
                DataTableCHG(704, BCHG) = "0123456789"
                ' The fourth line starts at 704, which is 680 plus 24, with the same 10-wide first
                ' column ending at column 10.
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
                ' This adds 1337. The lower ones are rebuilt with the same values as before.
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(1337, BCHG) = "01"
                ' 1337 is read only by the fourth line's PrintLine, at TAB(16) in columns 16 and
                ' 17.
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
                ' 708/709 and 710/711 become the hh:mm columns of the fourth line.
                DataTableCHG(708, BCHG) = "01"
                DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
                DataTableCHG(709, BCHG) = "01"
                DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
                ' For a 708 of "12" and a 709 of "3", the join is "12: 3", and the stored 9-wide
                ' value is four spaces then "12: 3".
                SaveNGWord = DataTableCHG(708, BCHG) & ":" & DataTableCHG(709, BCHG)
                DataTableCHG(708, BCHG) = "012345678"
                DataTableCHG(708, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(708, BCHG)))
                DataTableCHG(710, BCHG) = "01"
                DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
                DataTableCHG(711, BCHG) = "01"
                DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))
                SaveNGWord = DataTableCHG(710, BCHG) & ":" & DataTableCHG(711, BCHG)
                DataTableCHG(710, BCHG) = "012345678"
                DataTableCHG(710, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(710, BCHG)))
                ' Pairs 4066/4067 through 4072/4073 feed the last four columns of the fourth line.
                DataTableCHG(4066, BCHG) = "01"
                ' The fourth line's extra columns come from 4066 to 4073, which is the first
                ' line's block shifted by 24.
                DataTableCHG(4066, BCHG) = RSet(DataTable(4066, BCHG), Len(DataTableCHG(4066, BCHG)))
                DataTableCHG(4067, BCHG) = "01"
                DataTableCHG(4067, BCHG) = RSet(DataTable(4067, BCHG), Len(DataTableCHG(4067, BCHG)))
                SaveNGWord = DataTableCHG(4066, BCHG) & ":" & DataTableCHG(4067, BCHG)
                DataTableCHG(4066, BCHG) = "012345678"
                DataTableCHG(4066, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4066, BCHG)))
                DataTableCHG(4068, BCHG) = "01"
                DataTableCHG(4068, BCHG) = RSet(DataTable(4068, BCHG), Len(DataTableCHG(4068, BCHG)))
                DataTableCHG(4069, BCHG) = "01"
                DataTableCHG(4069, BCHG) = RSet(DataTable(4069, BCHG), Len(DataTableCHG(4069, BCHG)))
                SaveNGWord = DataTableCHG(4068, BCHG) & ":" & DataTableCHG(4069, BCHG)
                DataTableCHG(4068, BCHG) = "012345678"
                DataTableCHG(4068, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4068, BCHG)))
                DataTableCHG(4070, BCHG) = "01"
                DataTableCHG(4070, BCHG) = RSet(DataTable(4070, BCHG), Len(DataTableCHG(4070, BCHG)))
                DataTableCHG(4071, BCHG) = "01"
                DataTableCHG(4071, BCHG) = RSet(DataTable(4071, BCHG), Len(DataTableCHG(4071, BCHG)))
                SaveNGWord = DataTableCHG(4070, BCHG) & ":" & DataTableCHG(4071, BCHG)
                DataTableCHG(4070, BCHG) = "012345678"
                DataTableCHG(4070, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4070, BCHG)))
                DataTableCHG(4072, BCHG) = "01"
                DataTableCHG(4072, BCHG) = RSet(DataTable(4072, BCHG), Len(DataTableCHG(4072, BCHG)))
                DataTableCHG(4073, BCHG) = "01"
                DataTableCHG(4073, BCHG) = RSet(DataTable(4073, BCHG), Len(DataTableCHG(4073, BCHG)))
                SaveNGWord = DataTableCHG(4072, BCHG) & ":" & DataTableCHG(4073, BCHG)
                DataTableCHG(4072, BCHG) = "012345678"
                DataTableCHG(4072, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4072, BCHG)))
                ' The fifth line uses fields 712–719 and pairs 4074–4081. Its short column 1338 is
                ' not set in this group. It is set in the next group, which still runs before any
                ' PrintLine, so the fifth line gets its value.
                DataTableCHG(712, BCHG) = "0123456789"
                ' The fifth line starts at 712. Its short column 1338 is filled only in the next
                ' group, so the PrintLine calls have to stay after all six groups. Printing the
                ' fifth line straight after this group would write whatever 1338 held before the
                ' call instead of the padded value from DataTable.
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
                ' 716/717 and 718/719 become the hh:mm columns of the fifth line.
                DataTableCHG(716, BCHG) = "01"
                DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
                DataTableCHG(717, BCHG) = "01"
                DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
                ' For a 716 of "23" and a 717 of "59", the pair is "23:59". Both halves are
                ' already two characters wide, so no padding appears inside the pair, only the
                ' four leading spaces added by RSet.
                SaveNGWord = DataTableCHG(716, BCHG) & ":" & DataTableCHG(717, BCHG)
                DataTableCHG(716, BCHG) = "012345678"
                DataTableCHG(716, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(716, BCHG)))
                DataTableCHG(718, BCHG) = "01"
                DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
                DataTableCHG(719, BCHG) = "01"
                DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))
                SaveNGWord = DataTableCHG(718, BCHG) & ":" & DataTableCHG(719, BCHG)
                DataTableCHG(718, BCHG) = "012345678"
                DataTableCHG(718, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(718, BCHG)))
                ' Pairs 4074/4075 through 4080/4081 feed the last four columns of the fifth line.
                DataTableCHG(4074, BCHG) = "01"
                ' The fifth line's extra columns come from 4074 to 4081, which is the first line's
                ' block shifted by 32.
                DataTableCHG(4074, BCHG) = RSet(DataTable(4074, BCHG), Len(DataTableCHG(4074, BCHG)))
                DataTableCHG(4075, BCHG) = "01"
                DataTableCHG(4075, BCHG) = RSet(DataTable(4075, BCHG), Len(DataTableCHG(4075, BCHG)))
                SaveNGWord = DataTableCHG(4074, BCHG) & ":" & DataTableCHG(4075, BCHG)
                DataTableCHG(4074, BCHG) = "012345678"
                DataTableCHG(4074, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4074, BCHG)))
                DataTableCHG(4076, BCHG) = "01"
                DataTableCHG(4076, BCHG) = RSet(DataTable(4076, BCHG), Len(DataTableCHG(4076, BCHG)))
                DataTableCHG(4077, BCHG) = "01"
                DataTableCHG(4077, BCHG) = RSet(DataTable(4077, BCHG), Len(DataTableCHG(4077, BCHG)))
                SaveNGWord = DataTableCHG(4076, BCHG) & ":" & DataTableCHG(4077, BCHG)
                DataTableCHG(4076, BCHG) = "012345678"
                DataTableCHG(4076, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4076, BCHG)))
                DataTableCHG(4078, BCHG) = "01"
                DataTableCHG(4078, BCHG) = RSet(DataTable(4078, BCHG), Len(DataTableCHG(4078, BCHG)))
                DataTableCHG(4079, BCHG) = "01"
                DataTableCHG(4079, BCHG) = RSet(DataTable(4079, BCHG), Len(DataTableCHG(4079, BCHG)))
                SaveNGWord = DataTableCHG(4078, BCHG) & ":" & DataTableCHG(4079, BCHG)
                DataTableCHG(4078, BCHG) = "012345678"
                DataTableCHG(4078, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4078, BCHG)))
                DataTableCHG(4080, BCHG) = "01"
                DataTableCHG(4080, BCHG) = RSet(DataTable(4080, BCHG), Len(DataTableCHG(4080, BCHG)))
                DataTableCHG(4081, BCHG) = "01"
                DataTableCHG(4081, BCHG) = RSet(DataTable(4081, BCHG), Len(DataTableCHG(4081, BCHG)))
                SaveNGWord = DataTableCHG(4080, BCHG) & ":" & DataTableCHG(4081, BCHG)
                DataTableCHG(4080, BCHG) = "012345678"
                DataTableCHG(4080, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4080, BCHG)))
                ' The sixth line uses fields 720–727, with 1339 as its short column and pairs
                ' 4082–4089.
                DataTableCHG(720, BCHG) = "0123456789"
                ' The sixth and last line of type "6" starts at 720, which is 680 plus 40.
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
                ' This sets 1334 through 1339. Every short column printed below is therefore
                ' filled before the first PrintLine runs.
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(1337, BCHG) = "01"
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
                DataTableCHG(1338, BCHG) = "01"
                ' Although the fifth line prints 1338, its only formatting in this branch happens
                ' here, in the sixth group. Trimming this block to just the new field, 1339, would
                ' leave the fifth line's short column unformatted.
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
                DataTableCHG(1339, BCHG) = "01"
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
                ' 724/725 and 726/727 become the hh:mm columns of the sixth line.
                DataTableCHG(724, BCHG) = "01"
                DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
                DataTableCHG(725, BCHG) = "01"
                DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
                ' For a 724 of "0" and a 725 of "0", the halves are " 0" and " 0", giving " 0: 0".
                ' Right-aligned to 9, that is five spaces then "0: 0".
                SaveNGWord = DataTableCHG(724, BCHG) & ":" & DataTableCHG(725, BCHG)
                DataTableCHG(724, BCHG) = "012345678"
                DataTableCHG(724, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(724, BCHG)))
                DataTableCHG(726, BCHG) = "01"
                DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
                DataTableCHG(727, BCHG) = "01"
                DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))
                SaveNGWord = DataTableCHG(726, BCHG) & ":" & DataTableCHG(727, BCHG)
                DataTableCHG(726, BCHG) = "012345678"
                DataTableCHG(726, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(726, BCHG)))
                ' Pairs 4082/4083 through 4088/4089 feed the last four columns of the sixth line.
                DataTableCHG(4082, BCHG) = "01"
                ' The sixth line's extra columns come from 4082 to 4089, the first line's block
                ' shifted by 40. Together with the 4090 to 4097 block used only in case "7", the
                ' pair blocks run without gaps from 4042 to 4097.
                DataTableCHG(4082, BCHG) = RSet(DataTable(4082, BCHG), Len(DataTableCHG(4082, BCHG)))
                DataTableCHG(4083, BCHG) = "01"
                DataTableCHG(4083, BCHG) = RSet(DataTable(4083, BCHG), Len(DataTableCHG(4083, BCHG)))
                SaveNGWord = DataTableCHG(4082, BCHG) & ":" & DataTableCHG(4083, BCHG)
                DataTableCHG(4082, BCHG) = "012345678"
                DataTableCHG(4082, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4082, BCHG)))
                DataTableCHG(4084, BCHG) = "01"
                DataTableCHG(4084, BCHG) = RSet(DataTable(4084, BCHG), Len(DataTableCHG(4084, BCHG)))
                DataTableCHG(4085, BCHG) = "01"
                DataTableCHG(4085, BCHG) = RSet(DataTable(4085, BCHG), Len(DataTableCHG(4085, BCHG)))
                SaveNGWord = DataTableCHG(4084, BCHG) & ":" & DataTableCHG(4085, BCHG)
                DataTableCHG(4084, BCHG) = "012345678"
                DataTableCHG(4084, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4084, BCHG)))
                DataTableCHG(4086, BCHG) = "01"
                DataTableCHG(4086, BCHG) = RSet(DataTable(4086, BCHG), Len(DataTableCHG(4086, BCHG)))
                DataTableCHG(4087, BCHG) = "01"
                DataTableCHG(4087, BCHG) = RSet(DataTable(4087, BCHG), Len(DataTableCHG(4087, BCHG)))
                SaveNGWord = DataTableCHG(4086, BCHG) & ":" & DataTableCHG(4087, BCHG)
                DataTableCHG(4086, BCHG) = "012345678"
                DataTableCHG(4086, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4086, BCHG)))
                DataTableCHG(4088, BCHG) = "01"
                DataTableCHG(4088, BCHG) = RSet(DataTable(4088, BCHG), Len(DataTableCHG(4088, BCHG)))
                DataTableCHG(4089, BCHG) = "01"
                DataTableCHG(4089, BCHG) = RSet(DataTable(4089, BCHG), Len(DataTableCHG(4089, BCHG)))
                SaveNGWord = DataTableCHG(4088, BCHG) & ":" & DataTableCHG(4089, BCHG)
                DataTableCHG(4088, BCHG) = "012345678"
                DataTableCHG(4088, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4088, BCHG)))

                ' File number 1 must already be open for output when this runs. The fixed widths
                ' put the fields in columns 1–10, 11–12, 16–17, 18–26, 27–35, and then six 9-wide
                ' time fields from 82 to 135. If a field ran past the next TAB column, TAB would
                ' move the rest of the entry onto a new line. That is why every width matches its
                ' gap exactly.
                PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(82), DataTableCHG(684, BCHG), TAB(91), DataTableCHG(686, BCHG), TAB(100), DataTableCHG(4042, BCHG), TAB(109), DataTableCHG(4044, BCHG), TAB(118), DataTableCHG(4046, BCHG), TAB(127), DataTableCHG(4048, BCHG))
                ' This is the second line, with the same column layout. Its short column is 1335.
                PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(82), DataTableCHG(692, BCHG), TAB(91), DataTableCHG(694, BCHG), TAB(100), DataTableCHG(4050, BCHG), TAB(109), DataTableCHG(4052, BCHG), TAB(118), DataTableCHG(4054, BCHG), TAB(127), DataTableCHG(4056, BCHG))
                ' This is the third line, with short column 1336.
                PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(82), DataTableCHG(700, BCHG), TAB(91), DataTableCHG(702, BCHG), TAB(100), DataTableCHG(4058, BCHG), TAB(109), DataTableCHG(4060, BCHG), TAB(118), DataTableCHG(4062, BCHG), TAB(127), DataTableCHG(4064, BCHG))
                ' This is the fourth line, with short column 1337.
                PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(82), DataTableCHG(708, BCHG), TAB(91), DataTableCHG(710, BCHG), TAB(100), DataTableCHG(4066, BCHG), TAB(109), DataTableCHG(4068, BCHG), TAB(118), DataTableCHG(4070, BCHG), TAB(127), DataTableCHG(4072, BCHG))
                ' This is the fifth line, with short column 1338. That value was set while
                ' formatting the sixth group.
                PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(82), DataTableCHG(716, BCHG), TAB(91), DataTableCHG(718, BCHG), TAB(100), DataTableCHG(4074, BCHG), TAB(109), DataTableCHG(4076, BCHG), TAB(118), DataTableCHG(4078, BCHG), TAB(127), DataTableCHG(4080, BCHG))
                ' This is the sixth line, with short column 1339. It is the last line for type
                ' "6".
                PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(82), DataTableCHG(724, BCHG), TAB(91), DataTableCHG(726, BCHG), TAB(100), DataTableCHG(4082, BCHG), TAB(109), DataTableCHG(4084, BCHG), TAB(118), DataTableCHG(4086, BCHG), TAB(127), DataTableCHG(4088, BCHG))

            ' Type "7" formats and prints the same six lines as type "6" and then adds a seventh.
            ' A change to the widths or columns of any of the first six lines has to be made in
            ' both cases, or the two record types will stop lining up.
            Case "7"
                ' This repeats the first group of case "6" field for field: 680–687, 1334 and
                ' 4042–4049.
                DataTableCHG(680, BCHG) = "0123456789"
                ' Only one branch of the Select runs per call, so nothing formatted in case "6"
                ' carries over. Every field that the type "7" lines print is formatted again here
                ' from DataTable, with the same templates and therefore the same widths.
                DataTableCHG(680, BCHG) = RSet(DataTable(680, BCHG), Len(DataTableCHG(680, BCHG)))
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
                DataTableCHG(1334, BCHG) = "01"
                ' For this type too, 1334 is printed at TAB(16) on the first line, in columns 16
                ' and 17.
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(684, BCHG) = "01"
                DataTableCHG(684, BCHG) = RSet(DataTable(684, BCHG), Len(DataTableCHG(684, BCHG)))
                DataTableCHG(685, BCHG) = "01"
                DataTableCHG(685, BCHG) = RSet(DataTable(685, BCHG), Len(DataTableCHG(685, BCHG)))
                ' As in case "6", an hour of "7" and minutes of "15" join to " 7:15". The stored
                ' 9-wide value then shows five spaces before "7:15".
                SaveNGWord = DataTableCHG(684, BCHG) & ":" & DataTableCHG(685, BCHG)
                DataTableCHG(684, BCHG) = "012345678"
                DataTableCHG(684, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(684, BCHG)))
                DataTableCHG(686, BCHG) = "01"
                DataTableCHG(686, BCHG) = RSet(DataTable(686, BCHG), Len(DataTableCHG(686, BCHG)))
                DataTableCHG(687, BCHG) = "01"
                DataTableCHG(687, BCHG) = RSet(DataTable(687, BCHG), Len(DataTableCHG(687, BCHG)))
                SaveNGWord = DataTableCHG(686, BCHG) & ":" & DataTableCHG(687, BCHG)
                DataTableCHG(686, BCHG) = "012345678"
                DataTableCHG(686, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(686, BCHG)))
                DataTableCHG(4042, BCHG) = "01"
                DataTableCHG(4042, BCHG) = RSet(DataTable(4042, BCHG), Len(DataTableCHG(4042, BCHG)))
                DataTableCHG(4043, BCHG) = "01"
                DataTableCHG(4043, BCHG) = RSet(DataTable(4043, BCHG), Len(DataTableCHG(4043, BCHG)))
                ' The first type "7" line gets its four extra time columns from the same 4042 to
                ' 4049 block as the first type "6" line, so both types print identical values
                ' there for the same DataTable column.
                SaveNGWord = DataTableCHG(4042, BCHG) & ":" & DataTableCHG(4043, BCHG)
                DataTableCHG(4042, BCHG) = "012345678"
                DataTableCHG(4042, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4042, BCHG)))
                DataTableCHG(4044, BCHG) = "01"
                DataTableCHG(4044, BCHG) = RSet(DataTable(4044, BCHG), Len(DataTableCHG(4044, BCHG)))
                DataTableCHG(4045, BCHG) = "01"
                DataTableCHG(4045, BCHG) = RSet(DataTable(4045, BCHG), Len(DataTableCHG(4045, BCHG)))
                SaveNGWord = DataTableCHG(4044, BCHG) & ":" & DataTableCHG(4045, BCHG)
                DataTableCHG(4044, BCHG) = "012345678"
                DataTableCHG(4044, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4044, BCHG)))
                DataTableCHG(4046, BCHG) = "01"
                DataTableCHG(4046, BCHG) = RSet(DataTable(4046, BCHG), Len(DataTableCHG(4046, BCHG)))
                DataTableCHG(4047, BCHG) = "01"
                DataTableCHG(4047, BCHG) = RSet(DataTable(4047, BCHG), Len(DataTableCHG(4047, BCHG)))
                SaveNGWord = DataTableCHG(4046, BCHG) & ":" & DataTableCHG(4047, BCHG)
                DataTableCHG(4046, BCHG) = "012345678"
                DataTableCHG(4046, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4046, BCHG)))
                DataTableCHG(4048, BCHG) = "01"
                DataTableCHG(4048, BCHG) = RSet(DataTable(4048, BCHG), Len(DataTableCHG(4048, BCHG)))
                DataTableCHG(4049, BCHG) = "01"
                DataTableCHG(4049, BCHG) = RSet(DataTable(4049, BCHG), Len(DataTableCHG(4049, BCHG)))
                SaveNGWord = DataTableCHG(4048, BCHG) & ":" & DataTableCHG(4049, BCHG)
                DataTableCHG(4048, BCHG) = "012345678"
                DataTableCHG(4048, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4048, BCHG)))
                ' This repeats the second group: 688–695, 1335 and 4050–4057.
                DataTableCHG(688, BCHG) = "0123456789"
                ' The second line of this type uses 688 to 695 and 4050 to 4057, exactly as the
                ' second type "6" line does: the first line's indexes plus 8.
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
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                ' 1335 is the second line's short column for this type as well. It is read only by
                ' that line's PrintLine.
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(692, BCHG) = "01"
                DataTableCHG(692, BCHG) = RSet(DataTable(692, BCHG), Len(DataTableCHG(692, BCHG)))
                DataTableCHG(693, BCHG) = "01"
                DataTableCHG(693, BCHG) = RSet(DataTable(693, BCHG), Len(DataTableCHG(693, BCHG)))
                SaveNGWord = DataTableCHG(692, BCHG) & ":" & DataTableCHG(693, BCHG)
                DataTableCHG(692, BCHG) = "012345678"
                DataTableCHG(692, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(692, BCHG)))
                DataTableCHG(694, BCHG) = "01"
                DataTableCHG(694, BCHG) = RSet(DataTable(694, BCHG), Len(DataTableCHG(694, BCHG)))
                DataTableCHG(695, BCHG) = "01"
                DataTableCHG(695, BCHG) = RSet(DataTable(695, BCHG), Len(DataTableCHG(695, BCHG)))
                SaveNGWord = DataTableCHG(694, BCHG) & ":" & DataTableCHG(695, BCHG)
                DataTableCHG(694, BCHG) = "012345678"
                DataTableCHG(694, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(694, BCHG)))
                DataTableCHG(4050, BCHG) = "01"
                DataTableCHG(4050, BCHG) = RSet(DataTable(4050, BCHG), Len(DataTableCHG(4050, BCHG)))
                DataTableCHG(4051, BCHG) = "01"
                DataTableCHG(4051, BCHG) = RSet(DataTable(4051, BCHG), Len(DataTableCHG(4051, BCHG)))
                SaveNGWord = DataTableCHG(4050, BCHG) & ":" & DataTableCHG(4051, BCHG)
                DataTableCHG(4050, BCHG) = "012345678"
                DataTableCHG(4050, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4050, BCHG)))
                DataTableCHG(4052, BCHG) = "01"
                DataTableCHG(4052, BCHG) = RSet(DataTable(4052, BCHG), Len(DataTableCHG(4052, BCHG)))
                DataTableCHG(4053, BCHG) = "01"
                DataTableCHG(4053, BCHG) = RSet(DataTable(4053, BCHG), Len(DataTableCHG(4053, BCHG)))
                SaveNGWord = DataTableCHG(4052, BCHG) & ":" & DataTableCHG(4053, BCHG)
                DataTableCHG(4052, BCHG) = "012345678"
                DataTableCHG(4052, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4052, BCHG)))
                DataTableCHG(4054, BCHG) = "01"
                DataTableCHG(4054, BCHG) = RSet(DataTable(4054, BCHG), Len(DataTableCHG(4054, BCHG)))
                DataTableCHG(4055, BCHG) = "01"
                DataTableCHG(4055, BCHG) = RSet(DataTable(4055, BCHG), Len(DataTableCHG(4055, BCHG)))
                SaveNGWord = DataTableCHG(4054, BCHG) & ":" & DataTableCHG(4055, BCHG)
                DataTableCHG(4054, BCHG) = "012345678"
                DataTableCHG(4054, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4054, BCHG)))
                DataTableCHG(4056, BCHG) = "01"
                DataTableCHG(4056, BCHG) = RSet(DataTable(4056, BCHG), Len(DataTableCHG(4056, BCHG)))
                DataTableCHG(4057, BCHG) = "01"
                DataTableCHG(4057, BCHG) = RSet(DataTable(4057, BCHG), Len(DataTableCHG(4057, BCHG)))
                SaveNGWord = DataTableCHG(4056, BCHG) & ":" & DataTableCHG(4057, BCHG)
                DataTableCHG(4056, BCHG) = "012345678"
                DataTableCHG(4056, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4056, BCHG)))
                ' This repeats the third group: 696–703, 1336 and 4058–4065.
                DataTableCHG(696, BCHG) = "0123456789"
                ' The third line of this type starts at 696 and uses pairs 4058 to 4065, the same
                ' cells as the third type "6" line.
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
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(700, BCHG) = "01"
                DataTableCHG(700, BCHG) = RSet(DataTable(700, BCHG), Len(DataTableCHG(700, BCHG)))
                DataTableCHG(701, BCHG) = "01"
                DataTableCHG(701, BCHG) = RSet(DataTable(701, BCHG), Len(DataTableCHG(701, BCHG)))
                ' The hour half 700 and minutes half 701 were each re-read from DataTable just
                ' above. This discards their 9-wide forms, so the colon of this column falls on
                ' column 88.
                SaveNGWord = DataTableCHG(700, BCHG) & ":" & DataTableCHG(701, BCHG)
                DataTableCHG(700, BCHG) = "012345678"
                DataTableCHG(700, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(700, BCHG)))
                DataTableCHG(702, BCHG) = "01"
                DataTableCHG(702, BCHG) = RSet(DataTable(702, BCHG), Len(DataTableCHG(702, BCHG)))
                DataTableCHG(703, BCHG) = "01"
                DataTableCHG(703, BCHG) = RSet(DataTable(703, BCHG), Len(DataTableCHG(703, BCHG)))
                SaveNGWord = DataTableCHG(702, BCHG) & ":" & DataTableCHG(703, BCHG)
                DataTableCHG(702, BCHG) = "012345678"
                DataTableCHG(702, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(702, BCHG)))
                DataTableCHG(4058, BCHG) = "01"
                DataTableCHG(4058, BCHG) = RSet(DataTable(4058, BCHG), Len(DataTableCHG(4058, BCHG)))
                DataTableCHG(4059, BCHG) = "01"
                DataTableCHG(4059, BCHG) = RSet(DataTable(4059, BCHG), Len(DataTableCHG(4059, BCHG)))
                SaveNGWord = DataTableCHG(4058, BCHG) & ":" & DataTableCHG(4059, BCHG)
                DataTableCHG(4058, BCHG) = "012345678"
                DataTableCHG(4058, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4058, BCHG)))
                DataTableCHG(4060, BCHG) = "01"
                DataTableCHG(4060, BCHG) = RSet(DataTable(4060, BCHG), Len(DataTableCHG(4060, BCHG)))
                DataTableCHG(4061, BCHG) = "01"
                DataTableCHG(4061, BCHG) = RSet(DataTable(4061, BCHG), Len(DataTableCHG(4061, BCHG)))
                SaveNGWord = DataTableCHG(4060, BCHG) & ":" & DataTableCHG(4061, BCHG)
                DataTableCHG(4060, BCHG) = "012345678"
                DataTableCHG(4060, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4060, BCHG)))
                DataTableCHG(4062, BCHG) = "01"
                DataTableCHG(4062, BCHG) = RSet(DataTable(4062, BCHG), Len(DataTableCHG(4062, BCHG)))
                DataTableCHG(4063, BCHG) = "01"
                DataTableCHG(4063, BCHG) = RSet(DataTable(4063, BCHG), Len(DataTableCHG(4063, BCHG)))
                SaveNGWord = DataTableCHG(4062, BCHG) & ":" & DataTableCHG(4063, BCHG)
                DataTableCHG(4062, BCHG) = "012345678"
                DataTableCHG(4062, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4062, BCHG)))
                DataTableCHG(4064, BCHG) = "01"
                DataTableCHG(4064, BCHG) = RSet(DataTable(4064, BCHG), Len(DataTableCHG(4064, BCHG)))
                DataTableCHG(4065, BCHG) = "01"
                DataTableCHG(4065, BCHG) = RSet(DataTable(4065, BCHG), Len(DataTableCHG(4065, BCHG)))
                SaveNGWord = DataTableCHG(4064, BCHG) & ":" & DataTableCHG(4065, BCHG)
                DataTableCHG(4064, BCHG) = "012345678"
                DataTableCHG(4064, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4064, BCHG)))
                ' This repeats the fourth group: 704–711, 1337 and 4066–4073.
                DataTableCHG(704, BCHG) = "0123456789"
                ' The fourth line of this type starts at 704 and uses short column 1337 and pairs
                ' 4066 to 4073.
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
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(1337, BCHG) = "01"
                ' 1337 feeds only the fourth line. It is formatted again here because nothing from
                ' case "6" runs for type "7".
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
                DataTableCHG(708, BCHG) = "01"
                DataTableCHG(708, BCHG) = RSet(DataTable(708, BCHG), Len(DataTableCHG(708, BCHG)))
                DataTableCHG(709, BCHG) = "01"
                DataTableCHG(709, BCHG) = RSet(DataTable(709, BCHG), Len(DataTableCHG(709, BCHG)))
                SaveNGWord = DataTableCHG(708, BCHG) & ":" & DataTableCHG(709, BCHG)
                DataTableCHG(708, BCHG) = "012345678"
                DataTableCHG(708, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(708, BCHG)))
                DataTableCHG(710, BCHG) = "01"
                DataTableCHG(710, BCHG) = RSet(DataTable(710, BCHG), Len(DataTableCHG(710, BCHG)))
                DataTableCHG(711, BCHG) = "01"
                DataTableCHG(711, BCHG) = RSet(DataTable(711, BCHG), Len(DataTableCHG(711, BCHG)))
                SaveNGWord = DataTableCHG(710, BCHG) & ":" & DataTableCHG(711, BCHG)
                DataTableCHG(710, BCHG) = "012345678"
                DataTableCHG(710, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(710, BCHG)))
                DataTableCHG(4066, BCHG) = "01"
                DataTableCHG(4066, BCHG) = RSet(DataTable(4066, BCHG), Len(DataTableCHG(4066, BCHG)))
                DataTableCHG(4067, BCHG) = "01"
                DataTableCHG(4067, BCHG) = RSet(DataTable(4067, BCHG), Len(DataTableCHG(4067, BCHG)))
                SaveNGWord = DataTableCHG(4066, BCHG) & ":" & DataTableCHG(4067, BCHG)
                DataTableCHG(4066, BCHG) = "012345678"
                DataTableCHG(4066, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4066, BCHG)))
                DataTableCHG(4068, BCHG) = "01"
                DataTableCHG(4068, BCHG) = RSet(DataTable(4068, BCHG), Len(DataTableCHG(4068, BCHG)))
                DataTableCHG(4069, BCHG) = "01"
                DataTableCHG(4069, BCHG) = RSet(DataTable(4069, BCHG), Len(DataTableCHG(4069, BCHG)))
                SaveNGWord = DataTableCHG(4068, BCHG) & ":" & DataTableCHG(4069, BCHG)
                DataTableCHG(4068, BCHG) = "012345678"
                DataTableCHG(4068, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4068, BCHG)))
                DataTableCHG(4070, BCHG) = "01"
                DataTableCHG(4070, BCHG) = RSet(DataTable(4070, BCHG), Len(DataTableCHG(4070, BCHG)))
                DataTableCHG(4071, BCHG) = "01"
                DataTableCHG(4071, BCHG) = RSet(DataTable(4071, BCHG), Len(DataTableCHG(4071, BCHG)))
                SaveNGWord = DataTableCHG(4070, BCHG) & ":" & DataTableCHG(4071, BCHG)
                DataTableCHG(4070, BCHG) = "012345678"
                DataTableCHG(4070, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4070, BCHG)))
                DataTableCHG(4072, BCHG) = "01"
                DataTableCHG(4072, BCHG) = RSet(DataTable(4072, BCHG), Len(DataTableCHG(4072, BCHG)))
                DataTableCHG(4073, BCHG) = "01"
                DataTableCHG(4073, BCHG) = RSet(DataTable(4073, BCHG), Len(DataTableCHG(4073, BCHG)))
                SaveNGWord = DataTableCHG(4072, BCHG) & ":" & DataTableCHG(4073, BCHG)
                DataTableCHG(4072, BCHG) = "012345678"
                DataTableCHG(4072, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4072, BCHG)))
                ' This repeats the fifth group: 712–719 and 4074–4081. As in case "6", 1338 is set
                ' in the following group.
                DataTableCHG(712, BCHG) = "0123456789"
                ' The fifth line of this type starts at 712, and its short column 1338 is again
                ' filled only in the sixth group. All seven PrintLine calls therefore have to stay
                ' after the seventh group, not just after the fifth.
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
                DataTableCHG(716, BCHG) = "01"
                DataTableCHG(716, BCHG) = RSet(DataTable(716, BCHG), Len(DataTableCHG(716, BCHG)))
                DataTableCHG(717, BCHG) = "01"
                DataTableCHG(717, BCHG) = RSet(DataTable(717, BCHG), Len(DataTableCHG(717, BCHG)))
                SaveNGWord = DataTableCHG(716, BCHG) & ":" & DataTableCHG(717, BCHG)
                DataTableCHG(716, BCHG) = "012345678"
                DataTableCHG(716, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(716, BCHG)))
                DataTableCHG(718, BCHG) = "01"
                DataTableCHG(718, BCHG) = RSet(DataTable(718, BCHG), Len(DataTableCHG(718, BCHG)))
                DataTableCHG(719, BCHG) = "01"
                DataTableCHG(719, BCHG) = RSet(DataTable(719, BCHG), Len(DataTableCHG(719, BCHG)))
                SaveNGWord = DataTableCHG(718, BCHG) & ":" & DataTableCHG(719, BCHG)
                DataTableCHG(718, BCHG) = "012345678"
                DataTableCHG(718, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(718, BCHG)))
                DataTableCHG(4074, BCHG) = "01"
                DataTableCHG(4074, BCHG) = RSet(DataTable(4074, BCHG), Len(DataTableCHG(4074, BCHG)))
                DataTableCHG(4075, BCHG) = "01"
                DataTableCHG(4075, BCHG) = RSet(DataTable(4075, BCHG), Len(DataTableCHG(4075, BCHG)))
                SaveNGWord = DataTableCHG(4074, BCHG) & ":" & DataTableCHG(4075, BCHG)
                DataTableCHG(4074, BCHG) = "012345678"
                DataTableCHG(4074, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4074, BCHG)))
                DataTableCHG(4076, BCHG) = "01"
                DataTableCHG(4076, BCHG) = RSet(DataTable(4076, BCHG), Len(DataTableCHG(4076, BCHG)))
                DataTableCHG(4077, BCHG) = "01"
                DataTableCHG(4077, BCHG) = RSet(DataTable(4077, BCHG), Len(DataTableCHG(4077, BCHG)))
                SaveNGWord = DataTableCHG(4076, BCHG) & ":" & DataTableCHG(4077, BCHG)
                DataTableCHG(4076, BCHG) = "012345678"
                DataTableCHG(4076, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4076, BCHG)))
                DataTableCHG(4078, BCHG) = "01"
                DataTableCHG(4078, BCHG) = RSet(DataTable(4078, BCHG), Len(DataTableCHG(4078, BCHG)))
                DataTableCHG(4079, BCHG) = "01"
                DataTableCHG(4079, BCHG) = RSet(DataTable(4079, BCHG), Len(DataTableCHG(4079, BCHG)))
                SaveNGWord = DataTableCHG(4078, BCHG) & ":" & DataTableCHG(4079, BCHG)
                DataTableCHG(4078, BCHG) = "012345678"
                DataTableCHG(4078, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4078, BCHG)))
                DataTableCHG(4080, BCHG) = "01"
                DataTableCHG(4080, BCHG) = RSet(DataTable(4080, BCHG), Len(DataTableCHG(4080, BCHG)))
                DataTableCHG(4081, BCHG) = "01"
                DataTableCHG(4081, BCHG) = RSet(DataTable(4081, BCHG), Len(DataTableCHG(4081, BCHG)))
                SaveNGWord = DataTableCHG(4080, BCHG) & ":" & DataTableCHG(4081, BCHG)
                DataTableCHG(4080, BCHG) = "012345678"
                DataTableCHG(4080, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4080, BCHG)))
                ' This repeats the sixth group: 720–727, 1338–1339 and 4082–4089.
                DataTableCHG(720, BCHG) = "0123456789"
                ' The sixth line of this type starts at 720 and uses pairs 4082 to 4089, as in
                ' case "6".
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
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(1337, BCHG) = "01"
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
                DataTableCHG(1338, BCHG) = "01"
                ' 1338 gets its value here for the fifth line, in the same place as in case "6".
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
                DataTableCHG(1339, BCHG) = "01"
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
                DataTableCHG(724, BCHG) = "01"
                DataTableCHG(724, BCHG) = RSet(DataTable(724, BCHG), Len(DataTableCHG(724, BCHG)))
                DataTableCHG(725, BCHG) = "01"
                DataTableCHG(725, BCHG) = RSet(DataTable(725, BCHG), Len(DataTableCHG(725, BCHG)))
                SaveNGWord = DataTableCHG(724, BCHG) & ":" & DataTableCHG(725, BCHG)
                DataTableCHG(724, BCHG) = "012345678"
                DataTableCHG(724, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(724, BCHG)))
                DataTableCHG(726, BCHG) = "01"
                DataTableCHG(726, BCHG) = RSet(DataTable(726, BCHG), Len(DataTableCHG(726, BCHG)))
                DataTableCHG(727, BCHG) = "01"
                DataTableCHG(727, BCHG) = RSet(DataTable(727, BCHG), Len(DataTableCHG(727, BCHG)))
                SaveNGWord = DataTableCHG(726, BCHG) & ":" & DataTableCHG(727, BCHG)
                DataTableCHG(726, BCHG) = "012345678"
                DataTableCHG(726, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(726, BCHG)))
                DataTableCHG(4082, BCHG) = "01"
                DataTableCHG(4082, BCHG) = RSet(DataTable(4082, BCHG), Len(DataTableCHG(4082, BCHG)))
                DataTableCHG(4083, BCHG) = "01"
                DataTableCHG(4083, BCHG) = RSet(DataTable(4083, BCHG), Len(DataTableCHG(4083, BCHG)))
                SaveNGWord = DataTableCHG(4082, BCHG) & ":" & DataTableCHG(4083, BCHG)
                DataTableCHG(4082, BCHG) = "012345678"
                DataTableCHG(4082, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4082, BCHG)))
                DataTableCHG(4084, BCHG) = "01"
                DataTableCHG(4084, BCHG) = RSet(DataTable(4084, BCHG), Len(DataTableCHG(4084, BCHG)))
                DataTableCHG(4085, BCHG) = "01"
                DataTableCHG(4085, BCHG) = RSet(DataTable(4085, BCHG), Len(DataTableCHG(4085, BCHG)))
                SaveNGWord = DataTableCHG(4084, BCHG) & ":" & DataTableCHG(4085, BCHG)
                DataTableCHG(4084, BCHG) = "012345678"
                DataTableCHG(4084, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4084, BCHG)))
                DataTableCHG(4086, BCHG) = "01"
                DataTableCHG(4086, BCHG) = RSet(DataTable(4086, BCHG), Len(DataTableCHG(4086, BCHG)))
                DataTableCHG(4087, BCHG) = "01"
                DataTableCHG(4087, BCHG) = RSet(DataTable(4087, BCHG), Len(DataTableCHG(4087, BCHG)))
                SaveNGWord = DataTableCHG(4086, BCHG) & ":" & DataTableCHG(4087, BCHG)
                DataTableCHG(4086, BCHG) = "012345678"
                DataTableCHG(4086, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4086, BCHG)))
                DataTableCHG(4088, BCHG) = "01"
                DataTableCHG(4088, BCHG) = RSet(DataTable(4088, BCHG), Len(DataTableCHG(4088, BCHG)))
                DataTableCHG(4089, BCHG) = "01"
                DataTableCHG(4089, BCHG) = RSet(DataTable(4089, BCHG), Len(DataTableCHG(4089, BCHG)))
                SaveNGWord = DataTableCHG(4088, BCHG) & ":" & DataTableCHG(4089, BCHG)
                DataTableCHG(4088, BCHG) = "012345678"
                DataTableCHG(4088, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4088, BCHG)))
                ' The seventh line exists only for type "7". It uses fields 1302–1309 as its group
                ' of eight, 1340 as its short column, and pairs 4090–4097. The widths are the
                ' same: 10, 2, 9 and 9.
                DataTableCHG(1302, BCHG) = "0123456789"
                ' The seventh line breaks the step of eight for its group: it uses 1302 to 1309
                ' rather than the 728 to 735 that 680 + 8 × 6 would give. Its short column 1340
                ' and its pairs 4090 to 4097 do continue the steps of the other six lines. Any
                ' change to this line's fields has to use these indexes, not the ones the pattern
                ' would suggest.
                DataTableCHG(1302, BCHG) = RSet(DataTable(1302, BCHG), Len(DataTableCHG(1302, BCHG)))
                DataTableCHG(1303, BCHG) = "01"
                ' 1303 prints in columns 11 and 12 of the seventh line, so, like 681, it keeps
                ' only its first two characters.
                DataTableCHG(1303, BCHG) = RSet(DataTable(1303, BCHG), Len(DataTableCHG(1303, BCHG)))
                DataTableCHG(1304, BCHG) = "012345678"
                DataTableCHG(1304, BCHG) = RSet(DataTable(1304, BCHG), Len(DataTableCHG(1304, BCHG)))
                DataTableCHG(1305, BCHG) = "012345678"
                ' 1304 and 1305 are the seventh line's plain columns at TAB(18) and TAB(27). They
                ' are printed in their 9-wide form, right-aligned to end at columns 26 and 35.
                DataTableCHG(1305, BCHG) = RSet(DataTable(1305, BCHG), Len(DataTableCHG(1305, BCHG)))
                DataTableCHG(1306, BCHG) = "012345678"
                DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1307, BCHG) = "012345678"
                DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
                DataTableCHG(1308, BCHG) = "012345678"
                DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
                DataTableCHG(1309, BCHG) = "012345678"
                DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))
                ' This rebuilds 1334–1339 with unchanged values and adds 1340, which is the
                ' seventh line's column at TAB(16).
                DataTableCHG(1334, BCHG) = "01"
                DataTableCHG(1334, BCHG) = RSet(DataTable(1334, BCHG), Len(DataTableCHG(1334, BCHG)))
                DataTableCHG(1335, BCHG) = "01"
                DataTableCHG(1335, BCHG) = RSet(DataTable(1335, BCHG), Len(DataTableCHG(1335, BCHG)))
                DataTableCHG(1336, BCHG) = "01"
                DataTableCHG(1336, BCHG) = RSet(DataTable(1336, BCHG), Len(DataTableCHG(1336, BCHG)))
                DataTableCHG(1337, BCHG) = "01"
                DataTableCHG(1337, BCHG) = RSet(DataTable(1337, BCHG), Len(DataTableCHG(1337, BCHG)))
                DataTableCHG(1338, BCHG) = "01"
                DataTableCHG(1338, BCHG) = RSet(DataTable(1338, BCHG), Len(DataTableCHG(1338, BCHG)))
                DataTableCHG(1339, BCHG) = "01"
                DataTableCHG(1339, BCHG) = RSet(DataTable(1339, BCHG), Len(DataTableCHG(1339, BCHG)))
                DataTableCHG(1340, BCHG) = "01"
                ' 1340 is read only by the seventh line's PrintLine, at TAB(16), which is why case
                ' "6" never formats it.
                DataTableCHG(1340, BCHG) = RSet(DataTable(1340, BCHG), Len(DataTableCHG(1340, BCHG)))
                ' 1306/1307 and 1308/1309 become the hh:mm columns at TAB(82) and TAB(91) on the
                ' seventh line. The 9-wide values from above are replaced, and 1307 and 1309 are
                ' left at 2 characters and not printed.
                DataTableCHG(1306, BCHG) = "01"
                ' 1306 is the hour half of the seventh line's first time column. It is re-read
                ' from DataTable so that the 9-wide value set above does not end up inside the
                ' pair.
                DataTableCHG(1306, BCHG) = RSet(DataTable(1306, BCHG), Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1307, BCHG) = "01"
                DataTableCHG(1307, BCHG) = RSet(DataTable(1307, BCHG), Len(DataTableCHG(1307, BCHG)))
                ' For a 1306 of "10" and a 1307 of "5", the join is "10: 5", and the value stored
                ' for TAB(82) is four spaces then "10: 5".
                SaveNGWord = DataTableCHG(1306, BCHG) & ":" & DataTableCHG(1307, BCHG)
                DataTableCHG(1306, BCHG) = "012345678"
                DataTableCHG(1306, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(1306, BCHG)))
                DataTableCHG(1308, BCHG) = "01"
                DataTableCHG(1308, BCHG) = RSet(DataTable(1308, BCHG), Len(DataTableCHG(1308, BCHG)))
                DataTableCHG(1309, BCHG) = "01"
                DataTableCHG(1309, BCHG) = RSet(DataTable(1309, BCHG), Len(DataTableCHG(1309, BCHG)))
                ' The second pair of the seventh line ends up in 1308 for TAB(91). Its colon lands
                ' on column 97, matching the six lines above.
                SaveNGWord = DataTableCHG(1308, BCHG) & ":" & DataTableCHG(1309, BCHG)
                DataTableCHG(1308, BCHG) = "012345678"
                DataTableCHG(1308, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(1308, BCHG)))
                ' Pairs 4090/4091 through 4096/4097 feed TAB(100)–TAB(127) on the seventh line,
                ' built the same way as every other pair.
                DataTableCHG(4090, BCHG) = "01"
                ' 4090 is the first line's 4042 plus 48, following the same step of eight per line
                ' as the other pair blocks. The seventh line's colons therefore fall on columns
                ' 106, 115, 124 and 133, like every other line's.
                DataTableCHG(4090, BCHG) = RSet(DataTable(4090, BCHG), Len(DataTableCHG(4090, BCHG)))
                DataTableCHG(4091, BCHG) = "01"
                DataTableCHG(4091, BCHG) = RSet(DataTable(4091, BCHG), Len(DataTableCHG(4091, BCHG)))
                ' For a 4090 of "9" and a 4091 of "30", the join is " 9:30", stored as five spaces
                ' then "9:30".
                SaveNGWord = DataTableCHG(4090, BCHG) & ":" & DataTableCHG(4091, BCHG)
                DataTableCHG(4090, BCHG) = "012345678"
                DataTableCHG(4090, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4090, BCHG)))
                DataTableCHG(4092, BCHG) = "01"
                DataTableCHG(4092, BCHG) = RSet(DataTable(4092, BCHG), Len(DataTableCHG(4092, BCHG)))
                DataTableCHG(4093, BCHG) = "01"
                DataTableCHG(4093, BCHG) = RSet(DataTable(4093, BCHG), Len(DataTableCHG(4093, BCHG)))
                SaveNGWord = DataTableCHG(4092, BCHG) & ":" & DataTableCHG(4093, BCHG)
                DataTableCHG(4092, BCHG) = "012345678"
                DataTableCHG(4092, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4092, BCHG)))
                DataTableCHG(4094, BCHG) = "01"
                DataTableCHG(4094, BCHG) = RSet(DataTable(4094, BCHG), Len(DataTableCHG(4094, BCHG)))
                DataTableCHG(4095, BCHG) = "01"
                DataTableCHG(4095, BCHG) = RSet(DataTable(4095, BCHG), Len(DataTableCHG(4095, BCHG)))
                SaveNGWord = DataTableCHG(4094, BCHG) & ":" & DataTableCHG(4095, BCHG)
                DataTableCHG(4094, BCHG) = "012345678"
                DataTableCHG(4094, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4094, BCHG)))
                DataTableCHG(4096, BCHG) = "01"
                DataTableCHG(4096, BCHG) = RSet(DataTable(4096, BCHG), Len(DataTableCHG(4096, BCHG)))
                DataTableCHG(4097, BCHG) = "01"
                DataTableCHG(4097, BCHG) = RSet(DataTable(4097, BCHG), Len(DataTableCHG(4097, BCHG)))
                SaveNGWord = DataTableCHG(4096, BCHG) & ":" & DataTableCHG(4097, BCHG)
                DataTableCHG(4096, BCHG) = "012345678"
                DataTableCHG(4096, BCHG) = RSet(SaveNGWord, Len(DataTableCHG(4096, BCHG)))

                ' The first six lines are written exactly as in case "6". File number 1 must
                ' already be open.
                PrintLine(1, DataTableCHG(680, BCHG), TAB(11), DataTableCHG(681, BCHG), TAB(16), DataTableCHG(1334, BCHG), TAB(18), DataTableCHG(682, BCHG), TAB(27), DataTableCHG(683, BCHG), TAB(82), DataTableCHG(684, BCHG), TAB(91), DataTableCHG(686, BCHG), TAB(100), DataTableCHG(4042, BCHG), TAB(109), DataTableCHG(4044, BCHG), TAB(118), DataTableCHG(4046, BCHG), TAB(127), DataTableCHG(4048, BCHG))
                ' The remaining lines are written second through sixth, in the same order as their
                ' field groups. The line order in the file follows the group order, not the order
                ' in which the short columns were filled.
                PrintLine(1, DataTableCHG(688, BCHG), TAB(11), DataTableCHG(689, BCHG), TAB(16), DataTableCHG(1335, BCHG), TAB(18), DataTableCHG(690, BCHG), TAB(27), DataTableCHG(691, BCHG), TAB(82), DataTableCHG(692, BCHG), TAB(91), DataTableCHG(694, BCHG), TAB(100), DataTableCHG(4050, BCHG), TAB(109), DataTableCHG(4052, BCHG), TAB(118), DataTableCHG(4054, BCHG), TAB(127), DataTableCHG(4056, BCHG))
                PrintLine(1, DataTableCHG(696, BCHG), TAB(11), DataTableCHG(697, BCHG), TAB(16), DataTableCHG(1336, BCHG), TAB(18), DataTableCHG(698, BCHG), TAB(27), DataTableCHG(699, BCHG), TAB(82), DataTableCHG(700, BCHG), TAB(91), DataTableCHG(702, BCHG), TAB(100), DataTableCHG(4058, BCHG), TAB(109), DataTableCHG(4060, BCHG), TAB(118), DataTableCHG(4062, BCHG), TAB(127), DataTableCHG(4064, BCHG))
                PrintLine(1, DataTableCHG(704, BCHG), TAB(11), DataTableCHG(705, BCHG), TAB(16), DataTableCHG(1337, BCHG), TAB(18), DataTableCHG(706, BCHG), TAB(27), DataTableCHG(707, BCHG), TAB(82), DataTableCHG(708, BCHG), TAB(91), DataTableCHG(710, BCHG), TAB(100), DataTableCHG(4066, BCHG), TAB(109), DataTableCHG(4068, BCHG), TAB(118), DataTableCHG(4070, BCHG), TAB(127), DataTableCHG(4072, BCHG))
                ' The fifth line reads 1338, which was formatted in the sixth group above, not in
                ' the fifth.
                PrintLine(1, DataTableCHG(712, BCHG), TAB(11), DataTableCHG(713, BCHG), TAB(16), DataTableCHG(1338, BCHG), TAB(18), DataTableCHG(714, BCHG), TAB(27), DataTableCHG(715, BCHG), TAB(82), DataTableCHG(716, BCHG), TAB(91), DataTableCHG(718, BCHG), TAB(100), DataTableCHG(4074, BCHG), TAB(109), DataTableCHG(4076, BCHG), TAB(118), DataTableCHG(4078, BCHG), TAB(127), DataTableCHG(4080, BCHG))
                ' After the sixth line, PrintLine has ended its line, so the seventh line below
                ' also starts at column 1 and its fields land in the same columns as those above.
                PrintLine(1, DataTableCHG(720, BCHG), TAB(11), DataTableCHG(721, BCHG), TAB(16), DataTableCHG(1339, BCHG), TAB(18), DataTableCHG(722, BCHG), TAB(27), DataTableCHG(723, BCHG), TAB(82), DataTableCHG(724, BCHG), TAB(91), DataTableCHG(726, BCHG), TAB(100), DataTableCHG(4082, BCHG), TAB(109), DataTableCHG(4084, BCHG), TAB(118), DataTableCHG(4086, BCHG), TAB(127), DataTableCHG(4088, BCHG))
                ' The seventh line is written only for type "7". It uses the same column layout as
                ' the six lines above, so its fields line up under theirs.
                PrintLine(1, DataTableCHG(1302, BCHG), TAB(11), DataTableCHG(1303, BCHG), TAB(16), DataTableCHG(1340, BCHG), TAB(18), DataTableCHG(1304, BCHG), TAB(27), DataTableCHG(1305, BCHG), TAB(82), DataTableCHG(1306, BCHG), TAB(91), DataTableCHG(1308, BCHG), TAB(100), DataTableCHG(4090, BCHG), TAB(109), DataTableCHG(4092, BCHG), TAB(118), DataTableCHG(4094, BCHG), TAB(127), DataTableCHG(4096, BCHG))

        End Select
    End Sub

End Module
