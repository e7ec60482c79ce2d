Imports VB = Microsoft.VisualBasic

Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes this section's results for the BCHG column to file number 1, which the caller must
    ''' already have open for output. PrintLine fails if that file is not open. DataTable is only
    ''' read here. The padded strings stay in DataTableCHG afterwards, replacing what those slots
    ''' held from index 640 up to the last row written.
    ''' </summary>
    Public Sub Hozon14()

        ' Only the exact text "0" turns the section off. An empty value or any other value passes
        ' on to the row-count switch.
        If DataTable(1078, BCHG) = "0" Then Exit Sub

        ' The row count is matched as text, exactly "1" to "5". Anything else, such as "0", "6", "
        ' 3" or an empty string, matches no Case, and the method writes nothing and raises no
        ' error.
        Select Case DataTable(1098, BCHG)
            ' Case "1" pads and prints a single row taken from indices 640 to 647. Visual Basic's
            ' Select Case runs only the first matching branch and does not fall through, which is
            ' why each larger case repeats the smaller cases' statements instead of reusing them.
            Case "1"
                ' The string stored first is never kept. It exists only so Len() can read a width
                ' of 10 from it, and RSet then overwrites the slot. Editing the template text
                ' changes the column width, not the value written.
                DataTableCHG(640, BCHG) = "0123456789" : DataTableCHG(640, BCHG) = VB.RSet(DataTable(640, BCHG), Len(DataTableCHG(640, BCHG)))
                ' This template sets a width of 2, so a value of 3 or more characters keeps only
                ' its first two.
                DataTableCHG(641, BCHG) = "01" : DataTableCHG(641, BCHG) = VB.RSet(DataTable(641, BCHG), Len(DataTableCHG(641, BCHG)))
                ' RSet pads on the left to exactly 9 characters, so "42" becomes seven spaces
                ' followed by "42". A value longer than 9 is cut to its leftmost 9 characters.
                ' That keeps the columns aligned but drops the tail of the value without any
                ' error.
                DataTableCHG(642, BCHG) = "012345678" : DataTableCHG(642, BCHG) = VB.RSet(DataTable(642, BCHG), Len(DataTableCHG(642, BCHG)))
                ' Field 4 of the row is 9 wide and lands in columns 27 to 35. Because it is
                ' right-aligned, values from different rows end in the same column: "7" and "1234"
                ' both finish at column 35.
                DataTableCHG(643, BCHG) = "012345678" : DataTableCHG(643, BCHG) = VB.RSet(DataTable(643, BCHG), Len(DataTableCHG(643, BCHG)))
                ' Field 5 fills columns 36 to 44. RSet builds a new string from the DataTable
                ' value, so the source cell keeps its original text and only the DataTableCHG slot
                ' changes.
                DataTableCHG(644, BCHG) = "012345678" : DataTableCHG(644, BCHG) = VB.RSet(DataTable(644, BCHG), Len(DataTableCHG(644, BCHG)))
                ' Field 6 fills columns 45 to 53. An empty source value becomes nine spaces, so
                ' the field still takes its full width and the next TAB lands in the same place.
                DataTableCHG(645, BCHG) = "012345678" : DataTableCHG(645, BCHG) = VB.RSet(DataTable(645, BCHG), Len(DataTableCHG(645, BCHG)))
                ' Field 7 fills columns 54 to 62. It uses the same 9-character template as the
                ' four fields before it, so all six numeric columns share one width.
                DataTableCHG(646, BCHG) = "012345678" : DataTableCHG(646, BCHG) = VB.RSet(DataTable(646, BCHG), Len(DataTableCHG(646, BCHG)))
                ' Field 8 fills columns 63 to 71 and closes the row. RSet returns exactly the
                ' template's length, so each field ends one column before the next tab stop. This
                ' is what keeps TAB from moving anything to a new line.
                DataTableCHG(647, BCHG) = "012345678" : DataTableCHG(647, BCHG) = VB.RSet(DataTable(647, BCHG), Len(DataTableCHG(647, BCHG)))
                ' The layout uses 1-based columns. Field 1 fills columns 1-10, and TAB(11) starts
                ' the next field right after it. Field 2 fills 11-12, and TAB(18) leaves five
                ' spaces. The six 9-wide fields then sit back to back at 18, 27, 36, 45, 54 and
                ' 63, so each row ends at column 71. Widths and tab stops must change together: if
                ' a field ran past the next tab column, TAB would move the rest of the row onto a
                ' new line.
                PrintLine(1, DataTableCHG(640, BCHG), TAB(11), DataTableCHG(641, BCHG), TAB(18), DataTableCHG(642, BCHG), TAB(27), DataTableCHG(643, BCHG), TAB(36), DataTableCHG(644, BCHG), TAB(45), DataTableCHG(645, BCHG), TAB(54), DataTableCHG(646, BCHG), TAB(63), DataTableCHG(647, BCHG))
            ' Each case repeats every row of the smaller cases and then adds one more. Row k reads
            ' indices 640 + 8*(k-1) through 647 + 8*(k-1); for k = 2 that is 648 to 655. A change
            ' to one row's widths or tab stops has to be made in every case that writes that row.
            Case "2"
                ' Case "2" pads row 1 again from the start. Nothing done in Case "1" carries over,
                ' because only one branch runs per call.
                DataTableCHG(640, BCHG) = "0123456789" : DataTableCHG(640, BCHG) = VB.RSet(DataTable(640, BCHG), Len(DataTableCHG(640, BCHG)))
                ' As in Case "1", field 2 is two wide and right-aligned. A value of "5" becomes a
                ' space followed by "5" in columns 11 and 12.
                DataTableCHG(641, BCHG) = "01" : DataTableCHG(641, BCHG) = VB.RSet(DataTable(641, BCHG), Len(DataTableCHG(641, BCHG)))
                DataTableCHG(642, BCHG) = "012345678" : DataTableCHG(642, BCHG) = VB.RSet(DataTable(642, BCHG), Len(DataTableCHG(642, BCHG)))
                DataTableCHG(643, BCHG) = "012345678" : DataTableCHG(643, BCHG) = VB.RSet(DataTable(643, BCHG), Len(DataTableCHG(643, BCHG)))
                DataTableCHG(644, BCHG) = "012345678" : DataTableCHG(644, BCHG) = VB.RSet(DataTable(644, BCHG), Len(DataTableCHG(644, BCHG)))
                DataTableCHG(645, BCHG) = "012345678" : DataTableCHG(645, BCHG) = VB.RSet(DataTable(645, BCHG), Len(DataTableCHG(645, BCHG)))
                DataTableCHG(646, BCHG) = "012345678" : DataTableCHG(646, BCHG) = VB.RSet(DataTable(646, BCHG), Len(DataTableCHG(646, BCHG)))
                ' Row 1's padding ends here. In every case, the padding for all rows finishes
                ' before the first PrintLine. An index out of range or a failure while reading
                ' DataTable therefore stops the call before anything reaches the file.
                DataTableCHG(647, BCHG) = "012345678" : DataTableCHG(647, BCHG) = VB.RSet(DataTable(647, BCHG), Len(DataTableCHG(647, BCHG)))
                ' The second row starts at 648 and uses the same 10/2/9 width pattern as the
                ' first.
                DataTableCHG(648, BCHG) = "0123456789" : DataTableCHG(648, BCHG) = VB.RSet(DataTable(648, BCHG), Len(DataTableCHG(648, BCHG)))
                ' Within a row, field j sits at 640 + 8*(k-1) + (j-1) for row k. Field 2 of row 2
                ' is 640 + 8 + 1 = 649, so it keeps the same 2-wide slot as 641.
                DataTableCHG(649, BCHG) = "01" : DataTableCHG(649, BCHG) = VB.RSet(DataTable(649, BCHG), Len(DataTableCHG(649, BCHG)))
                ' Index 650 is field 3 of row 2. It prints in columns 18 to 26 of the second line,
                ' directly under 642.
                DataTableCHG(650, BCHG) = "012345678" : DataTableCHG(650, BCHG) = VB.RSet(DataTable(650, BCHG), Len(DataTableCHG(650, BCHG)))
                DataTableCHG(651, BCHG) = "012345678" : DataTableCHG(651, BCHG) = VB.RSet(DataTable(651, BCHG), Len(DataTableCHG(651, BCHG)))
                DataTableCHG(652, BCHG) = "012345678" : DataTableCHG(652, BCHG) = VB.RSet(DataTable(652, BCHG), Len(DataTableCHG(652, BCHG)))
                DataTableCHG(653, BCHG) = "012345678" : DataTableCHG(653, BCHG) = VB.RSet(DataTable(653, BCHG), Len(DataTableCHG(653, BCHG)))
                DataTableCHG(654, BCHG) = "012345678" : DataTableCHG(654, BCHG) = VB.RSet(DataTable(654, BCHG), Len(DataTableCHG(654, BCHG)))
                ' Index 655 ends row 2. In this case, slots 656 to 679 are not written and keep
                ' whatever they held before the call.
                DataTableCHG(655, BCHG) = "012345678" : DataTableCHG(655, BCHG) = VB.RSet(DataTable(655, BCHG), Len(DataTableCHG(655, BCHG)))
                ' Rows are written in index order, lowest first, so row 1 always comes before row
                ' 2 in the file.
                PrintLine(1, DataTableCHG(640, BCHG), TAB(11), DataTableCHG(641, BCHG), TAB(18), DataTableCHG(642, BCHG), TAB(27), DataTableCHG(643, BCHG), TAB(36), DataTableCHG(644, BCHG), TAB(45), DataTableCHG(645, BCHG), TAB(54), DataTableCHG(646, BCHG), TAB(63), DataTableCHG(647, BCHG))
                ' PrintLine ends each call with a line terminator, so each row of eight fields
                ' becomes one line of the file. This case therefore adds exactly two lines.
                PrintLine(1, DataTableCHG(648, BCHG), TAB(11), DataTableCHG(649, BCHG), TAB(18), DataTableCHG(650, BCHG), TAB(27), DataTableCHG(651, BCHG), TAB(36), DataTableCHG(652, BCHG), TAB(45), DataTableCHG(653, BCHG), TAB(54), DataTableCHG(654, BCHG), TAB(63), DataTableCHG(655, BCHG))
            ' Three rows: indices 640 to 663, 24 values.
            Case "3"
                ' Case "3" rebuilds rows 1 and 2 exactly as Case "2" does, then pads a third row
                ' before any output starts.
                DataTableCHG(640, BCHG) = "0123456789" : DataTableCHG(640, BCHG) = VB.RSet(DataTable(640, BCHG), Len(DataTableCHG(640, BCHG)))
                DataTableCHG(641, BCHG) = "01" : DataTableCHG(641, BCHG) = VB.RSet(DataTable(641, BCHG), Len(DataTableCHG(641, BCHG)))
                DataTableCHG(642, BCHG) = "012345678" : DataTableCHG(642, BCHG) = VB.RSet(DataTable(642, BCHG), Len(DataTableCHG(642, BCHG)))
                DataTableCHG(643, BCHG) = "012345678" : DataTableCHG(643, BCHG) = VB.RSet(DataTable(643, BCHG), Len(DataTableCHG(643, BCHG)))
                DataTableCHG(644, BCHG) = "012345678" : DataTableCHG(644, BCHG) = VB.RSet(DataTable(644, BCHG), Len(DataTableCHG(644, BCHG)))
                DataTableCHG(645, BCHG) = "012345678" : DataTableCHG(645, BCHG) = VB.RSet(DataTable(645, BCHG), Len(DataTableCHG(645, BCHG)))
                DataTableCHG(646, BCHG) = "012345678" : DataTableCHG(646, BCHG) = VB.RSet(DataTable(646, BCHG), Len(DataTableCHG(646, BCHG)))
                DataTableCHG(647, BCHG) = "012345678" : DataTableCHG(647, BCHG) = VB.RSet(DataTable(647, BCHG), Len(DataTableCHG(647, BCHG)))
                DataTableCHG(648, BCHG) = "0123456789" : DataTableCHG(648, BCHG) = VB.RSet(DataTable(648, BCHG), Len(DataTableCHG(648, BCHG)))
                DataTableCHG(649, BCHG) = "01" : DataTableCHG(649, BCHG) = VB.RSet(DataTable(649, BCHG), Len(DataTableCHG(649, BCHG)))
                DataTableCHG(650, BCHG) = "012345678" : DataTableCHG(650, BCHG) = VB.RSet(DataTable(650, BCHG), Len(DataTableCHG(650, BCHG)))
                DataTableCHG(651, BCHG) = "012345678" : DataTableCHG(651, BCHG) = VB.RSet(DataTable(651, BCHG), Len(DataTableCHG(651, BCHG)))
                DataTableCHG(652, BCHG) = "012345678" : DataTableCHG(652, BCHG) = VB.RSet(DataTable(652, BCHG), Len(DataTableCHG(652, BCHG)))
                DataTableCHG(653, BCHG) = "012345678" : DataTableCHG(653, BCHG) = VB.RSet(DataTable(653, BCHG), Len(DataTableCHG(653, BCHG)))
                DataTableCHG(654, BCHG) = "012345678" : DataTableCHG(654, BCHG) = VB.RSet(DataTable(654, BCHG), Len(DataTableCHG(654, BCHG)))
                ' Row 2 is complete here. The eight values of row 3 are padded next, still before
                ' any PrintLine runs.
                DataTableCHG(655, BCHG) = "012345678" : DataTableCHG(655, BCHG) = VB.RSet(DataTable(655, BCHG), Len(DataTableCHG(655, BCHG)))
                ' The third row begins at 656 = 640 + 2*8.
                DataTableCHG(656, BCHG) = "0123456789" : DataTableCHG(656, BCHG) = VB.RSet(DataTable(656, BCHG), Len(DataTableCHG(656, BCHG)))
                ' Index 657 is 640 + 16 + 1, field 2 of row 3. It fills columns 11 and 12 of the
                ' third line.
                DataTableCHG(657, BCHG) = "01" : DataTableCHG(657, BCHG) = VB.RSet(DataTable(657, BCHG), Len(DataTableCHG(657, BCHG)))
                DataTableCHG(658, BCHG) = "012345678" : DataTableCHG(658, BCHG) = VB.RSet(DataTable(658, BCHG), Len(DataTableCHG(658, BCHG)))
                DataTableCHG(659, BCHG) = "012345678" : DataTableCHG(659, BCHG) = VB.RSet(DataTable(659, BCHG), Len(DataTableCHG(659, BCHG)))
                DataTableCHG(660, BCHG) = "012345678" : DataTableCHG(660, BCHG) = VB.RSet(DataTable(660, BCHG), Len(DataTableCHG(660, BCHG)))
                DataTableCHG(661, BCHG) = "012345678" : DataTableCHG(661, BCHG) = VB.RSet(DataTable(661, BCHG), Len(DataTableCHG(661, BCHG)))
                DataTableCHG(662, BCHG) = "012345678" : DataTableCHG(662, BCHG) = VB.RSet(DataTable(662, BCHG), Len(DataTableCHG(662, BCHG)))
                ' Index 663 closes row 3. In this case, slots 664 to 679 are left as they were
                ' before the call.
                DataTableCHG(663, BCHG) = "012345678" : DataTableCHG(663, BCHG) = VB.RSet(DataTable(663, BCHG), Len(DataTableCHG(663, BCHG)))
                ' Rows are printed in index order, and each PrintLine writes one line. A failure
                ' on a later row does not undo the rows already passed to PrintLine.
                PrintLine(1, DataTableCHG(640, BCHG), TAB(11), DataTableCHG(641, BCHG), TAB(18), DataTableCHG(642, BCHG), TAB(27), DataTableCHG(643, BCHG), TAB(36), DataTableCHG(644, BCHG), TAB(45), DataTableCHG(645, BCHG), TAB(54), DataTableCHG(646, BCHG), TAB(63), DataTableCHG(647, BCHG))
                PrintLine(1, DataTableCHG(648, BCHG), TAB(11), DataTableCHG(649, BCHG), TAB(18), DataTableCHG(650, BCHG), TAB(27), DataTableCHG(651, BCHG), TAB(36), DataTableCHG(652, BCHG), TAB(45), DataTableCHG(653, BCHG), TAB(54), DataTableCHG(654, BCHG), TAB(63), DataTableCHG(655, BCHG))
                ' Row 3 uses the same tab stops as the rows before it (11, 18, 27, 36, 45, 54,
                ' 63), so its fields line up under rows 1 and 2.
                PrintLine(1, DataTableCHG(656, BCHG), TAB(11), DataTableCHG(657, BCHG), TAB(18), DataTableCHG(658, BCHG), TAB(27), DataTableCHG(659, BCHG), TAB(36), DataTableCHG(660, BCHG), TAB(45), DataTableCHG(661, BCHG), TAB(54), DataTableCHG(662, BCHG), TAB(63), DataTableCHG(663, BCHG))
            ' Four rows: indices 640 to 671, 32 values.
            Case "4"
                ' Case "4" pads 32 slots, from 640 to 671, and then issues four PrintLine calls,
                ' one per row.
                DataTableCHG(640, BCHG) = "0123456789" : DataTableCHG(640, BCHG) = VB.RSet(DataTable(640, BCHG), Len(DataTableCHG(640, BCHG)))
                DataTableCHG(641, BCHG) = "01" : DataTableCHG(641, BCHG) = VB.RSet(DataTable(641, BCHG), Len(DataTableCHG(641, BCHG)))
                DataTableCHG(642, BCHG) = "012345678" : DataTableCHG(642, BCHG) = VB.RSet(DataTable(642, BCHG), Len(DataTableCHG(642, BCHG)))
                DataTableCHG(643, BCHG) = "012345678" : DataTableCHG(643, BCHG) = VB.RSet(DataTable(643, BCHG), Len(DataTableCHG(643, BCHG)))
                DataTableCHG(644, BCHG) = "012345678" : DataTableCHG(644, BCHG) = VB.RSet(DataTable(644, BCHG), Len(DataTableCHG(644, BCHG)))
                DataTableCHG(645, BCHG) = "012345678" : DataTableCHG(645, BCHG) = VB.RSet(DataTable(645, BCHG), Len(DataTableCHG(645, BCHG)))
                DataTableCHG(646, BCHG) = "012345678" : DataTableCHG(646, BCHG) = VB.RSet(DataTable(646, BCHG), Len(DataTableCHG(646, BCHG)))
                DataTableCHG(647, BCHG) = "012345678" : DataTableCHG(647, BCHG) = VB.RSet(DataTable(647, BCHG), Len(DataTableCHG(647, BCHG)))
                DataTableCHG(648, BCHG) = "0123456789" : DataTableCHG(648, BCHG) = VB.RSet(DataTable(648, BCHG), Len(DataTableCHG(648, BCHG)))
                DataTableCHG(649, BCHG) = "01" : DataTableCHG(649, BCHG) = VB.RSet(DataTable(649, BCHG), Len(DataTableCHG(649, BCHG)))
                DataTableCHG(650, BCHG) = "012345678" : DataTableCHG(650, BCHG) = VB.RSet(DataTable(650, BCHG), Len(DataTableCHG(650, BCHG)))
                DataTableCHG(651, BCHG) = "012345678" : DataTableCHG(651, BCHG) = VB.RSet(DataTable(651, BCHG), Len(DataTableCHG(651, BCHG)))
                DataTableCHG(652, BCHG) = "012345678" : DataTableCHG(652, BCHG) = VB.RSet(DataTable(652, BCHG), Len(DataTableCHG(652, BCHG)))
                DataTableCHG(653, BCHG) = "012345678" : DataTableCHG(653, BCHG) = VB.RSet(DataTable(653, BCHG), Len(DataTableCHG(653, BCHG)))
                DataTableCHG(654, BCHG) = "012345678" : DataTableCHG(654, BCHG) = VB.RSet(DataTable(654, BCHG), Len(DataTableCHG(654, BCHG)))
                ' Index 655 closes row 2 here as well. The slot arithmetic is the same in every
                ' case, so row 2 always lives at 648 to 655.
                DataTableCHG(655, BCHG) = "012345678" : DataTableCHG(655, BCHG) = VB.RSet(DataTable(655, BCHG), Len(DataTableCHG(655, BCHG)))
                DataTableCHG(656, BCHG) = "0123456789" : DataTableCHG(656, BCHG) = VB.RSet(DataTable(656, BCHG), Len(DataTableCHG(656, BCHG)))
                DataTableCHG(657, BCHG) = "01" : DataTableCHG(657, BCHG) = VB.RSet(DataTable(657, BCHG), Len(DataTableCHG(657, BCHG)))
                DataTableCHG(658, BCHG) = "012345678" : DataTableCHG(658, BCHG) = VB.RSet(DataTable(658, BCHG), Len(DataTableCHG(658, BCHG)))
                DataTableCHG(659, BCHG) = "012345678" : DataTableCHG(659, BCHG) = VB.RSet(DataTable(659, BCHG), Len(DataTableCHG(659, BCHG)))
                DataTableCHG(660, BCHG) = "012345678" : DataTableCHG(660, BCHG) = VB.RSet(DataTable(660, BCHG), Len(DataTableCHG(660, BCHG)))
                DataTableCHG(661, BCHG) = "012345678" : DataTableCHG(661, BCHG) = VB.RSet(DataTable(661, BCHG), Len(DataTableCHG(661, BCHG)))
                DataTableCHG(662, BCHG) = "012345678" : DataTableCHG(662, BCHG) = VB.RSet(DataTable(662, BCHG), Len(DataTableCHG(662, BCHG)))
                ' Index 663 closes row 3. Row 4 follows at the next index, with no gap between
                ' rows.
                DataTableCHG(663, BCHG) = "012345678" : DataTableCHG(663, BCHG) = VB.RSet(DataTable(663, BCHG), Len(DataTableCHG(663, BCHG)))
                ' Row 4 starts at 664 = 640 + 3*8 and again gets the 10-wide template for its
                ' first field.
                DataTableCHG(664, BCHG) = "0123456789" : DataTableCHG(664, BCHG) = VB.RSet(DataTable(664, BCHG), Len(DataTableCHG(664, BCHG)))
                DataTableCHG(665, BCHG) = "01" : DataTableCHG(665, BCHG) = VB.RSet(DataTable(665, BCHG), Len(DataTableCHG(665, BCHG)))
                DataTableCHG(666, BCHG) = "012345678" : DataTableCHG(666, BCHG) = VB.RSet(DataTable(666, BCHG), Len(DataTableCHG(666, BCHG)))
                DataTableCHG(667, BCHG) = "012345678" : DataTableCHG(667, BCHG) = VB.RSet(DataTable(667, BCHG), Len(DataTableCHG(667, BCHG)))
                DataTableCHG(668, BCHG) = "012345678" : DataTableCHG(668, BCHG) = VB.RSet(DataTable(668, BCHG), Len(DataTableCHG(668, BCHG)))
                DataTableCHG(669, BCHG) = "012345678" : DataTableCHG(669, BCHG) = VB.RSet(DataTable(669, BCHG), Len(DataTableCHG(669, BCHG)))
                DataTableCHG(670, BCHG) = "012345678" : DataTableCHG(670, BCHG) = VB.RSet(DataTable(670, BCHG), Len(DataTableCHG(670, BCHG)))
                ' Index 671 = 664 + 7 closes row 4. This case does not touch slots 672 to 679.
                DataTableCHG(671, BCHG) = "012345678" : DataTableCHG(671, BCHG) = VB.RSet(DataTable(671, BCHG), Len(DataTableCHG(671, BCHG)))
                ' Output starts only after all 32 slots hold their fixed-width strings. Each of
                ' the four lines below reads exactly the eight slots padded for that row.
                PrintLine(1, DataTableCHG(640, BCHG), TAB(11), DataTableCHG(641, BCHG), TAB(18), DataTableCHG(642, BCHG), TAB(27), DataTableCHG(643, BCHG), TAB(36), DataTableCHG(644, BCHG), TAB(45), DataTableCHG(645, BCHG), TAB(54), DataTableCHG(646, BCHG), TAB(63), DataTableCHG(647, BCHG))
                PrintLine(1, DataTableCHG(648, BCHG), TAB(11), DataTableCHG(649, BCHG), TAB(18), DataTableCHG(650, BCHG), TAB(27), DataTableCHG(651, BCHG), TAB(36), DataTableCHG(652, BCHG), TAB(45), DataTableCHG(653, BCHG), TAB(54), DataTableCHG(654, BCHG), TAB(63), DataTableCHG(655, BCHG))
                PrintLine(1, DataTableCHG(656, BCHG), TAB(11), DataTableCHG(657, BCHG), TAB(18), DataTableCHG(658, BCHG), TAB(27), DataTableCHG(659, BCHG), TAB(36), DataTableCHG(660, BCHG), TAB(45), DataTableCHG(661, BCHG), TAB(54), DataTableCHG(662, BCHG), TAB(63), DataTableCHG(663, BCHG))
                ' The fourth line prints slots 664 to 671 with the same tab stops, so its fields
                ' align with the three lines above.
                PrintLine(1, DataTableCHG(664, BCHG), TAB(11), DataTableCHG(665, BCHG), TAB(18), DataTableCHG(666, BCHG), TAB(27), DataTableCHG(667, BCHG), TAB(36), DataTableCHG(668, BCHG), TAB(45), DataTableCHG(669, BCHG), TAB(54), DataTableCHG(670, BCHG), TAB(63), DataTableCHG(671, BCHG))
            ' Five rows, the most this method writes: 40 values from 640 to 679. A sixth row would
            ' take indices 680 to 687.
            Case "5"
                ' Case "5" is the largest branch. It has 40 padding statements followed by five
                ' PrintLine calls.
                DataTableCHG(640, BCHG) = "0123456789" : DataTableCHG(640, BCHG) = VB.RSet(DataTable(640, BCHG), Len(DataTableCHG(640, BCHG)))
                DataTableCHG(641, BCHG) = "01" : DataTableCHG(641, BCHG) = VB.RSet(DataTable(641, BCHG), Len(DataTableCHG(641, BCHG)))
                DataTableCHG(642, BCHG) = "012345678" : DataTableCHG(642, BCHG) = VB.RSet(DataTable(642, BCHG), Len(DataTableCHG(642, BCHG)))
                DataTableCHG(643, BCHG) = "012345678" : DataTableCHG(643, BCHG) = VB.RSet(DataTable(643, BCHG), Len(DataTableCHG(643, BCHG)))
                DataTableCHG(644, BCHG) = "012345678" : DataTableCHG(644, BCHG) = VB.RSet(DataTable(644, BCHG), Len(DataTableCHG(644, BCHG)))
                DataTableCHG(645, BCHG) = "012345678" : DataTableCHG(645, BCHG) = VB.RSet(DataTable(645, BCHG), Len(DataTableCHG(645, BCHG)))
                DataTableCHG(646, BCHG) = "012345678" : DataTableCHG(646, BCHG) = VB.RSet(DataTable(646, BCHG), Len(DataTableCHG(646, BCHG)))
                ' Index 647 ends row 1. Its last field is 9 wide, so the printed row stops at
                ' column 71.
                DataTableCHG(647, BCHG) = "012345678" : DataTableCHG(647, BCHG) = VB.RSet(DataTable(647, BCHG), Len(DataTableCHG(647, BCHG)))
                DataTableCHG(648, BCHG) = "0123456789" : DataTableCHG(648, BCHG) = VB.RSet(DataTable(648, BCHG), Len(DataTableCHG(648, BCHG)))
                DataTableCHG(649, BCHG) = "01" : DataTableCHG(649, BCHG) = VB.RSet(DataTable(649, BCHG), Len(DataTableCHG(649, BCHG)))
                DataTableCHG(650, BCHG) = "012345678" : DataTableCHG(650, BCHG) = VB.RSet(DataTable(650, BCHG), Len(DataTableCHG(650, BCHG)))
                DataTableCHG(651, BCHG) = "012345678" : DataTableCHG(651, BCHG) = VB.RSet(DataTable(651, BCHG), Len(DataTableCHG(651, BCHG)))
                DataTableCHG(652, BCHG) = "012345678" : DataTableCHG(652, BCHG) = VB.RSet(DataTable(652, BCHG), Len(DataTableCHG(652, BCHG)))
                DataTableCHG(653, BCHG) = "012345678" : DataTableCHG(653, BCHG) = VB.RSet(DataTable(653, BCHG), Len(DataTableCHG(653, BCHG)))
                DataTableCHG(654, BCHG) = "012345678" : DataTableCHG(654, BCHG) = VB.RSet(DataTable(654, BCHG), Len(DataTableCHG(654, BCHG)))
                DataTableCHG(655, BCHG) = "012345678" : DataTableCHG(655, BCHG) = VB.RSet(DataTable(655, BCHG), Len(DataTableCHG(655, BCHG)))
                DataTableCHG(656, BCHG) = "0123456789" : DataTableCHG(656, BCHG) = VB.RSet(DataTable(656, BCHG), Len(DataTableCHG(656, BCHG)))
                DataTableCHG(657, BCHG) = "01" : DataTableCHG(657, BCHG) = VB.RSet(DataTable(657, BCHG), Len(DataTableCHG(657, BCHG)))
                DataTableCHG(658, BCHG) = "012345678" : DataTableCHG(658, BCHG) = VB.RSet(DataTable(658, BCHG), Len(DataTableCHG(658, BCHG)))
                DataTableCHG(659, BCHG) = "012345678" : DataTableCHG(659, BCHG) = VB.RSet(DataTable(659, BCHG), Len(DataTableCHG(659, BCHG)))
                DataTableCHG(660, BCHG) = "012345678" : DataTableCHG(660, BCHG) = VB.RSet(DataTable(660, BCHG), Len(DataTableCHG(660, BCHG)))
                DataTableCHG(661, BCHG) = "012345678" : DataTableCHG(661, BCHG) = VB.RSet(DataTable(661, BCHG), Len(DataTableCHG(661, BCHG)))
                DataTableCHG(662, BCHG) = "012345678" : DataTableCHG(662, BCHG) = VB.RSet(DataTable(662, BCHG), Len(DataTableCHG(662, BCHG)))
                ' Index 663 ends row 3. Row 4 starts at 664, and row 5 starts eight slots after
                ' that.
                DataTableCHG(663, BCHG) = "012345678" : DataTableCHG(663, BCHG) = VB.RSet(DataTable(663, BCHG), Len(DataTableCHG(663, BCHG)))
                DataTableCHG(664, BCHG) = "0123456789" : DataTableCHG(664, BCHG) = VB.RSet(DataTable(664, BCHG), Len(DataTableCHG(664, BCHG)))
                DataTableCHG(665, BCHG) = "01" : DataTableCHG(665, BCHG) = VB.RSet(DataTable(665, BCHG), Len(DataTableCHG(665, BCHG)))
                DataTableCHG(666, BCHG) = "012345678" : DataTableCHG(666, BCHG) = VB.RSet(DataTable(666, BCHG), Len(DataTableCHG(666, BCHG)))
                DataTableCHG(667, BCHG) = "012345678" : DataTableCHG(667, BCHG) = VB.RSet(DataTable(667, BCHG), Len(DataTableCHG(667, BCHG)))
                DataTableCHG(668, BCHG) = "012345678" : DataTableCHG(668, BCHG) = VB.RSet(DataTable(668, BCHG), Len(DataTableCHG(668, BCHG)))
                DataTableCHG(669, BCHG) = "012345678" : DataTableCHG(669, BCHG) = VB.RSet(DataTable(669, BCHG), Len(DataTableCHG(669, BCHG)))
                DataTableCHG(670, BCHG) = "012345678" : DataTableCHG(670, BCHG) = VB.RSet(DataTable(670, BCHG), Len(DataTableCHG(670, BCHG)))
                ' Index 671 ends row 4. Only the fifth row, 672 to 679, remains to be padded.
                DataTableCHG(671, BCHG) = "012345678" : DataTableCHG(671, BCHG) = VB.RSet(DataTable(671, BCHG), Len(DataTableCHG(671, BCHG)))
                ' Row 5 begins at 672 = 640 + 4*8, and its first field gets the 10-character
                ' template.
                DataTableCHG(672, BCHG) = "0123456789" : DataTableCHG(672, BCHG) = VB.RSet(DataTable(672, BCHG), Len(DataTableCHG(672, BCHG)))
                ' Index 673 is 640 + 32 + 1, field 2 of row 5. It is 2 wide like field 2 of every
                ' other row.
                DataTableCHG(673, BCHG) = "01" : DataTableCHG(673, BCHG) = VB.RSet(DataTable(673, BCHG), Len(DataTableCHG(673, BCHG)))
                DataTableCHG(674, BCHG) = "012345678" : DataTableCHG(674, BCHG) = VB.RSet(DataTable(674, BCHG), Len(DataTableCHG(674, BCHG)))
                DataTableCHG(675, BCHG) = "012345678" : DataTableCHG(675, BCHG) = VB.RSet(DataTable(675, BCHG), Len(DataTableCHG(675, BCHG)))
                DataTableCHG(676, BCHG) = "012345678" : DataTableCHG(676, BCHG) = VB.RSet(DataTable(676, BCHG), Len(DataTableCHG(676, BCHG)))
                DataTableCHG(677, BCHG) = "012345678" : DataTableCHG(677, BCHG) = VB.RSet(DataTable(677, BCHG), Len(DataTableCHG(677, BCHG)))
                DataTableCHG(678, BCHG) = "012345678" : DataTableCHG(678, BCHG) = VB.RSet(DataTable(678, BCHG), Len(DataTableCHG(678, BCHG)))
                ' Index 679 is the last slot padded. After it, all 40 slots from 640 to 679 hold
                ' fixed-width strings, so no row in this case is printed with a field still
                ' unpadded.
                DataTableCHG(679, BCHG) = "012345678" : DataTableCHG(679, BCHG) = VB.RSet(DataTable(679, BCHG), Len(DataTableCHG(679, BCHG)))
                ' Each of the five lines is 71 characters before its terminator: 10 for field 1, 2
                ' for field 2, 5 spaces from TAB(18), and 6 × 9 = 54 for the numeric fields.
                PrintLine(1, DataTableCHG(640, BCHG), TAB(11), DataTableCHG(641, BCHG), TAB(18), DataTableCHG(642, BCHG), TAB(27), DataTableCHG(643, BCHG), TAB(36), DataTableCHG(644, BCHG), TAB(45), DataTableCHG(645, BCHG), TAB(54), DataTableCHG(646, BCHG), TAB(63), DataTableCHG(647, BCHG))
                PrintLine(1, DataTableCHG(648, BCHG), TAB(11), DataTableCHG(649, BCHG), TAB(18), DataTableCHG(650, BCHG), TAB(27), DataTableCHG(651, BCHG), TAB(36), DataTableCHG(652, BCHG), TAB(45), DataTableCHG(653, BCHG), TAB(54), DataTableCHG(654, BCHG), TAB(63), DataTableCHG(655, BCHG))
                PrintLine(1, DataTableCHG(656, BCHG), TAB(11), DataTableCHG(657, BCHG), TAB(18), DataTableCHG(658, BCHG), TAB(27), DataTableCHG(659, BCHG), TAB(36), DataTableCHG(660, BCHG), TAB(45), DataTableCHG(661, BCHG), TAB(54), DataTableCHG(662, BCHG), TAB(63), DataTableCHG(663, BCHG))
                ' The fourth line prints slots 664 to 671. The fifth and last line follows below.
                PrintLine(1, DataTableCHG(664, BCHG), TAB(11), DataTableCHG(665, BCHG), TAB(18), DataTableCHG(666, BCHG), TAB(27), DataTableCHG(667, BCHG), TAB(36), DataTableCHG(668, BCHG), TAB(45), DataTableCHG(669, BCHG), TAB(54), DataTableCHG(670, BCHG), TAB(63), DataTableCHG(671, BCHG))
                ' Last row: 672 + 7 = 679, the highest index this method touches.
                PrintLine(1, DataTableCHG(672, BCHG), TAB(11), DataTableCHG(673, BCHG), TAB(18), DataTableCHG(674, BCHG), TAB(27), DataTableCHG(675, BCHG), TAB(36), DataTableCHG(676, BCHG), TAB(45), DataTableCHG(677, BCHG), TAB(54), DataTableCHG(678, BCHG), TAB(63), DataTableCHG(679, BCHG))
        End Select

    End Sub
End Class
