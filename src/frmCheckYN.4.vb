Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Partial Friend Class frmCheckYN
    Inherits System.Windows.Forms.Form

#Region "出荷先チェック"

    ''' <summary>
    ''' Writes one fixed-column line per delivery destination of record BCHG to file number 1, which
    ''' must already be open for output. DataTable(1097, BCHG) is the destination count. Each Case
    ''' formats and prints the destinations from the first up to that count, in order. The
    ''' right-aligned text is stored in DataTableCHG and stays there after the call. Destinations
    ''' beyond the count are neither formatted nor printed, so their DataTableCHG slots keep
    ''' whatever they held before.
    ''' </summary>
    Public Sub Hozon13()



        ' The count is matched against the exact strings "1" through "8". Any other value falls
        ' through with no Case Else: that includes "0", "9", an empty string, or a padded form
        ' such as " 1" or "01". In that case no line is written, no DataTableCHG slot changes and
        ' no error is raised.
        Select Case DataTable(1097, BCHG)
            ' Select Case reads DataTable(1097, BCHG) once, before it picks a branch, and only the
            ' matching branch runs. This branch alone must therefore produce the whole output for
            ' a count of one. It reads DataTable 620 to 624, writes the same five DataTableCHG
            ' slots and prints exactly one line. No other index of either table is touched.
            Case "1"

                ' The literal assigned here only sets the width through its length, 10 characters
                ' for the code field. The next line reads Len of this slot before RSet overwrites
                ' it. Keep the two lines in this order, because swapping them would size the field
                ' from the previous record's value. Changing the literal's length changes the
                ' field width and moves every column after it.
                DataTableCHG(620, BCHG) = "0123456789"
                ' RSet pads on the left with spaces to the given width and keeps only the leftmost
                ' characters of longer text, so the result is always exactly 10 characters. For
                ' example, "1234" becomes six spaces followed by "1234", and a 12-character value
                ' keeps its first 10. This fixed width keeps the TAB columns below from being
                ' overrun.
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                ' Width 2, so the field sits in columns 11 and 12. A one-character value becomes a
                ' space plus the character, and anything past 2 characters is cut off.
                DataTableCHG(621, BCHG) = "01"
                ' DataTable is only read in this method, never assigned. Calling it twice with
                ' unchanged DataTable and the same BCHG stores the same padded text again. It also
                ' writes the same lines to the file a second time rather than altering lines
                ' written earlier.
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                ' Also width 2. It is printed at column 16, which leaves columns 13 to 15 blank
                ' between the two short codes.
                DataTableCHG(622, BCHG) = "01"
                ' An empty source value still gives a full-width result, here two spaces, because
                ' RSet pads up to the requested length. The column keeps its width even when a
                ' short code is blank, and the fields after it stay in their columns.
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                ' Width 9 for the first number. It occupies columns 18 to 26 and directly follows
                ' the second short code, which ends at column 17, with no blank column between
                ' them.
                DataTableCHG(623, BCHG) = "012345678"
                ' RSet treats the value as plain text and does no numeric formatting, so
                ' separators or signs count toward the 9 characters. Overlong text keeps its
                ' leftmost characters, so a 10-digit number loses its last digit. For example,
                ' "1234567890" becomes "123456789", which reads as a different value, and no error
                ' is raised.
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                ' Width 9 for the second number, placed in columns 72 to 80. Because RSet never
                ' returns more than 9 characters, a line never runs past column 80.
                DataTableCHG(624, BCHG) = "012345678"
                ' A short value is padded on the left so that its last character lands in column
                ' 80. For example, "0" becomes eight spaces followed by "0", and "250" becomes six
                ' spaces followed by "250". Both are printed starting at column 72.
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                ' Each destination uses five consecutive DataTable indices: code, short code,
                ' short code, number, number. The layout is code 1–10, short code 11–12, short
                ' code 16–17, number 18–26, then columns 27–71 blank, then number 72–80. The code
                ' ends at column 10 and TAB(11) follows it with no gap. A full 10-character code
                ' therefore touches the first short code. Each PrintLine ends its line, so one
                ' destination equals one output line.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))

            ' Case "2" is a separate branch and does not run the Case "1" code first. That is why
            ' the formatting for destination 1 appears again here in full instead of being shared.
            Case "2"

                ' From here on, each Case repeats the blocks of the smaller counts and adds one
                ' more destination. A change to a width or column must therefore be made in every
                ' Case where that block appears.
                DataTableCHG(620, BCHG) = "0123456789"
                ' The width literal and the RSet call form a pair that appears for every field in
                ' every branch. The literal for index 620 is 10 characters in all eight branches,
                ' so destination 1 is laid out the same whichever count selects the branch.
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                ' Destination 1's first number is at 623. A blank source becomes nine spaces, so
                ' columns 18 to 26 are still written and the spacing before column 72 stays the
                ' same.
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                ' After this pair, slots 620 to 624 hold the same five padded strings that Case
                ' "1" would store for the same input.
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                ' The second destination starts at index 625, five past the first. Its field
                ' widths are the same as the first destination's.
                DataTableCHG(625, BCHG) = "0123456789"
                ' In the first range, destination n (n from 1 to 4) starts at index 620 plus 5
                ' times (n minus 1). For n = 2 that gives 625. Each destination's code field sits
                ' at its start index.
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                ' Index 626 is the first short code of destination 2, one past its code at 625.
                ' This follows the same field order used for 620 to 624: code, short code, short
                ' code, number, number.
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                ' For destination 2, a value of "4500" at index 628 becomes five spaces followed
                ' by "4500". It fills columns 18 to 26 of the second line.
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                ' Index 629 is the last of destination 2's five fields, its second number. It is
                ' printed at column 72 of the second line.
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                ' Lines are written in destination order. A reader of the file can therefore take
                ' the n-th line after this point as destination n.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                ' TAB(n) writes spaces to move the print position to column n. If the position
                ' were already past n, output would continue at column n on the next line. Here
                ' each field has a fixed width that ends before the next TAB column, so no TAB in
                ' these lines ever starts a new line.
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))

            ' Case "3" leaves indices 635 to 639 and the whole second range untouched. For n = 3,
            ' the first-range formula gives 620 + 10 = 630 as the start of the third destination.
            Case "3"
                ' Count 3: destinations 1 to 3 at indices 620–624, 625–629 and 630–634.
                DataTableCHG(620, BCHG) = "0123456789"
                ' Destination 1 is rebuilt from DataTable here even if an earlier call already
                ' stored padded text in slot 620. The width literal is assigned first, and RSet
                ' then reads DataTable, never the old DataTableCHG text.
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                ' The third destination's five fields take indices 630 to 634.
                DataTableCHG(630, BCHG) = "0123456789"
                ' For example, a code of "A1" in DataTable(630) becomes eight spaces followed by
                ' "A1". Its last character sits in column 10, like every other code.
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                ' Index 634 ends destination 3. The next index, 635, begins destination 4 and is
                ' formatted only when the count is 4 or more.
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                ' Three lines are written, one for each destination formatted above, and all of
                ' them use the same columns.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                ' Each line is exactly 80 characters before the line ending. The code fills
                ' columns 1 to 10, a short code 11 to 12, spaces 13 to 15, a short code 16 to 17,
                ' the number 18 to 26, spaces 27 to 71, and the number 72 to 80. This holds
                ' because every field has a fixed width and every TAB target lies at or past the
                ' end of the field before it.
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))

            ' Count 4 is the largest count that uses only the first range. This branch prints four
            ' lines, reads DataTable 620 to 639 and reads nothing from the second range.
            Case "4"
                ' Count 4 fills the whole first range, 620 to 639, with five indices for each of
                ' four destinations.
                DataTableCHG(620, BCHG) = "0123456789"
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                DataTableCHG(630, BCHG) = "0123456789"
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                ' For index 634, a source of exactly nine characters is returned unchanged. Only
                ' longer text is shortened, and only shorter text is padded.
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                ' The fourth destination takes indices 635 to 639, the last slots of the first
                ' range.
                DataTableCHG(635, BCHG) = "0123456789"
                DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))
                DataTableCHG(636, BCHG) = "01"
                ' The short codes at 636 and 637 of destination 4 each have width 2. A source of
                ' "12" is returned unchanged by RSet because its length already equals the width.
                DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))
                DataTableCHG(637, BCHG) = "01"
                DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))
                DataTableCHG(638, BCHG) = "012345678"
                DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))
                DataTableCHG(639, BCHG) = "012345678"
                ' Index 639 is the last index of the first range that any branch reads or writes.
                DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))

                ' All four lines are written only after every field has been formatted. Formatting
                ' and writing are not interleaved.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                ' If file number 1 is not open, the first PrintLine raises an error. Because all
                ' the formatting ran before it, DataTableCHG 620 to 639 already hold the new
                ' padded text at that point, even though no line was written.
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
                ' The fourth line comes from indices 635 to 639 and is the last line this branch
                ' writes. The second range, starting at 1262, is not read when the count is 4.
                PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))


            ' The first range stops at index 639 and the next destination starts at 1262. Indices
            ' 640 to 1261 are never read or written by this method, so nothing here depends on
            ' what they hold.
            Case "5"
                ' Count 5: the first four destinations come from 620–639 as before. The fifth
                ' comes from a separate range that starts at 1262.
                DataTableCHG(620, BCHG) = "0123456789"
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                DataTableCHG(630, BCHG) = "0123456789"
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                DataTableCHG(635, BCHG) = "0123456789"
                DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))
                DataTableCHG(636, BCHG) = "01"
                DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))
                DataTableCHG(637, BCHG) = "01"
                DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))
                DataTableCHG(638, BCHG) = "012345678"
                DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))
                DataTableCHG(639, BCHG) = "012345678"
                ' This pair completes the first range. The next pair switches to the second range
                ' instead of continuing at 640.
                DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))

                '集客管理用（客先）
                DataTableCHG(1262, BCHG) = "0123456789"
                ' The fifth destination's fields are at 1262 to 1266, not at 640 onward. Its
                ' widths match the first range, so its line lines up with the others.
                DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))
                ' In the second range, destination n (n from 5 to 8) starts at index 1262 plus 5
                ' times (n minus 5). For n = 5 that is 1262, so 1263 is its first short code.
                DataTableCHG(1263, BCHG) = "01"
                DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))
                DataTableCHG(1264, BCHG) = "01"
                DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))
                ' Destination 5's first number, at 1265, keeps width 9. For example, "100" becomes
                ' six spaces followed by "100".
                DataTableCHG(1265, BCHG) = "012345678"
                DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))
                DataTableCHG(1266, BCHG) = "012345678"
                ' Index 1266 holds the second number of destination 5. It is printed at column 72,
                ' like index 624 in the first range.
                DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))


                ' The four first-range lines are printed before the second-range line. The file
                ' therefore lists destinations 1 to 5 in order, even though the indices jump from
                ' 639 to 1262.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
                PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))
                '集客管理用（客先）
                PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))

            ' Case "6" reads 30 DataTable fields: 20 in the first range and 10 in the second
            ' range, at 1262 to 1271.
            Case "6"
                ' Count 6 adds a sixth destination at 1267 to 1271, following directly after the
                ' fifth in the second range.
                DataTableCHG(620, BCHG) = "0123456789"
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                DataTableCHG(630, BCHG) = "0123456789"
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                DataTableCHG(635, BCHG) = "0123456789"
                DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))
                DataTableCHG(636, BCHG) = "01"
                DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))
                DataTableCHG(637, BCHG) = "01"
                DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))
                DataTableCHG(638, BCHG) = "012345678"
                DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))
                DataTableCHG(639, BCHG) = "012345678"
                DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))

                '集客管理用（客先）
                DataTableCHG(1262, BCHG) = "0123456789"
                ' The fifth destination's code again gets width 10 from the literal above, so its
                ' right edge is column 10, as in the first range.
                DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))
                DataTableCHG(1263, BCHG) = "01"
                DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))
                DataTableCHG(1264, BCHG) = "01"
                DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))
                DataTableCHG(1265, BCHG) = "012345678"
                DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))
                DataTableCHG(1266, BCHG) = "012345678"
                DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))
                '集客管理用（客先）
                DataTableCHG(1267, BCHG) = "0123456789"
                ' The sixth destination uses indices 1267 to 1271, five past the fifth
                ' destination's 1262.
                DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))
                ' For n = 6, the second-range formula gives 1262 + 5 = 1267. This pair formats
                ' destination 6's first short code, at 1268.
                DataTableCHG(1268, BCHG) = "01"
                DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))
                DataTableCHG(1269, BCHG) = "01"
                DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))
                DataTableCHG(1270, BCHG) = "012345678"
                DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))
                DataTableCHG(1271, BCHG) = "012345678"
                ' Index 1271 ends destination 6. When the count is 6, indices 1272 and above are
                ' left as they were.
                DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))


                ' Six lines: four from the first range, then two from the second.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
                PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))
                '集客管理用（客先）
                PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
                ' The sixth line uses the same column positions as every other destination line.
                PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))

            ' Case "7" reads 35 DataTable fields and writes 35 DataTableCHG slots, leaving 1277 to
            ' 1281 unchanged. For n = 7, the second-range formula gives 1262 + 10 = 1272.
            Case "7"
                ' Count 7: destinations 5 to 7 take 1262–1276 in the second range.
                DataTableCHG(620, BCHG) = "0123456789"
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                DataTableCHG(630, BCHG) = "0123456789"
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                DataTableCHG(635, BCHG) = "0123456789"
                DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))
                DataTableCHG(636, BCHG) = "01"
                DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))
                DataTableCHG(637, BCHG) = "01"
                DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))
                DataTableCHG(638, BCHG) = "012345678"
                DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))
                DataTableCHG(639, BCHG) = "012345678"
                DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))

                '集客管理用（客先）
                DataTableCHG(1262, BCHG) = "0123456789"
                DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))
                DataTableCHG(1263, BCHG) = "01"
                DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))
                DataTableCHG(1264, BCHG) = "01"
                DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))
                DataTableCHG(1265, BCHG) = "012345678"
                DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))
                DataTableCHG(1266, BCHG) = "012345678"
                DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))
                '集客管理用（客先）
                DataTableCHG(1267, BCHG) = "0123456789"
                ' Destination 6's code at 1267 is padded like the others. For example, "K-77"
                ' becomes six spaces followed by "K-77".
                DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))
                DataTableCHG(1268, BCHG) = "01"
                DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))
                DataTableCHG(1269, BCHG) = "01"
                DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))
                DataTableCHG(1270, BCHG) = "012345678"
                DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))
                DataTableCHG(1271, BCHG) = "012345678"
                DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))

                '集客管理用（客先）
                DataTableCHG(1272, BCHG) = "0123456789"
                ' The seventh destination's fields are at 1272 to 1276.
                DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))
                DataTableCHG(1273, BCHG) = "01"
                DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))
                DataTableCHG(1274, BCHG) = "01"
                DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))
                DataTableCHG(1275, BCHG) = "012345678"
                DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))
                DataTableCHG(1276, BCHG) = "012345678"
                ' Index 1276 is the second number of destination 7. A 9-digit value such as
                ' "123456789" fills columns 72 to 80 with no padding.
                DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

                ' Seven lines are written in destination order.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
                PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))
                '集客管理用（客先）
                PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
                ' This is the sixth line, built from indices 1267 to 1271. It is printed after the
                ' fifth line from 1262 to 1266, which keeps the file in destination order.
                PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
                '集客管理用（客先）
                PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))

            ' Count 8 reads 41 DataTable cells in all: the 40 fields here plus the count at index
            ' 1097, which the Select Case reads once.
            Case "8"
                ' Count 8, the largest count handled. Indices 620–639 and 1262–1281 are all
                ' formatted.
                DataTableCHG(620, BCHG) = "0123456789"
                ' With a count of 8, every field pair in the method runs: 40 pairs, or 80
                ' assignments, before the eight PrintLine calls.
                DataTableCHG(620, BCHG) = RSet(DataTable(620, BCHG), Len(DataTableCHG(620, BCHG)))
                DataTableCHG(621, BCHG) = "01"
                DataTableCHG(621, BCHG) = RSet(DataTable(621, BCHG), Len(DataTableCHG(621, BCHG)))
                DataTableCHG(622, BCHG) = "01"
                DataTableCHG(622, BCHG) = RSet(DataTable(622, BCHG), Len(DataTableCHG(622, BCHG)))
                DataTableCHG(623, BCHG) = "012345678"
                DataTableCHG(623, BCHG) = RSet(DataTable(623, BCHG), Len(DataTableCHG(623, BCHG)))
                DataTableCHG(624, BCHG) = "012345678"
                DataTableCHG(624, BCHG) = RSet(DataTable(624, BCHG), Len(DataTableCHG(624, BCHG)))

                DataTableCHG(625, BCHG) = "0123456789"
                DataTableCHG(625, BCHG) = RSet(DataTable(625, BCHG), Len(DataTableCHG(625, BCHG)))
                DataTableCHG(626, BCHG) = "01"
                DataTableCHG(626, BCHG) = RSet(DataTable(626, BCHG), Len(DataTableCHG(626, BCHG)))
                DataTableCHG(627, BCHG) = "01"
                DataTableCHG(627, BCHG) = RSet(DataTable(627, BCHG), Len(DataTableCHG(627, BCHG)))
                DataTableCHG(628, BCHG) = "012345678"
                DataTableCHG(628, BCHG) = RSet(DataTable(628, BCHG), Len(DataTableCHG(628, BCHG)))
                DataTableCHG(629, BCHG) = "012345678"
                DataTableCHG(629, BCHG) = RSet(DataTable(629, BCHG), Len(DataTableCHG(629, BCHG)))

                DataTableCHG(630, BCHG) = "0123456789"
                DataTableCHG(630, BCHG) = RSet(DataTable(630, BCHG), Len(DataTableCHG(630, BCHG)))
                DataTableCHG(631, BCHG) = "01"
                DataTableCHG(631, BCHG) = RSet(DataTable(631, BCHG), Len(DataTableCHG(631, BCHG)))
                DataTableCHG(632, BCHG) = "01"
                DataTableCHG(632, BCHG) = RSet(DataTable(632, BCHG), Len(DataTableCHG(632, BCHG)))
                DataTableCHG(633, BCHG) = "012345678"
                DataTableCHG(633, BCHG) = RSet(DataTable(633, BCHG), Len(DataTableCHG(633, BCHG)))
                DataTableCHG(634, BCHG) = "012345678"
                DataTableCHG(634, BCHG) = RSet(DataTable(634, BCHG), Len(DataTableCHG(634, BCHG)))

                DataTableCHG(635, BCHG) = "0123456789"
                DataTableCHG(635, BCHG) = RSet(DataTable(635, BCHG), Len(DataTableCHG(635, BCHG)))
                DataTableCHG(636, BCHG) = "01"
                DataTableCHG(636, BCHG) = RSet(DataTable(636, BCHG), Len(DataTableCHG(636, BCHG)))
                DataTableCHG(637, BCHG) = "01"
                DataTableCHG(637, BCHG) = RSet(DataTable(637, BCHG), Len(DataTableCHG(637, BCHG)))
                DataTableCHG(638, BCHG) = "012345678"
                DataTableCHG(638, BCHG) = RSet(DataTable(638, BCHG), Len(DataTableCHG(638, BCHG)))
                DataTableCHG(639, BCHG) = "012345678"
                DataTableCHG(639, BCHG) = RSet(DataTable(639, BCHG), Len(DataTableCHG(639, BCHG)))

                '集客管理用（客先）
                DataTableCHG(1262, BCHG) = "0123456789"
                ' The second range uses the same field order as the first. Destination 5's code at
                ' 1262 therefore lines up in the file with destination 1's code at 620.
                DataTableCHG(1262, BCHG) = RSet(DataTable(1262, BCHG), Len(DataTableCHG(1262, BCHG)))
                DataTableCHG(1263, BCHG) = "01"
                DataTableCHG(1263, BCHG) = RSet(DataTable(1263, BCHG), Len(DataTableCHG(1263, BCHG)))
                DataTableCHG(1264, BCHG) = "01"
                DataTableCHG(1264, BCHG) = RSet(DataTable(1264, BCHG), Len(DataTableCHG(1264, BCHG)))
                DataTableCHG(1265, BCHG) = "012345678"
                DataTableCHG(1265, BCHG) = RSet(DataTable(1265, BCHG), Len(DataTableCHG(1265, BCHG)))
                DataTableCHG(1266, BCHG) = "012345678"
                DataTableCHG(1266, BCHG) = RSet(DataTable(1266, BCHG), Len(DataTableCHG(1266, BCHG)))
                '集客管理用（客先）
                DataTableCHG(1267, BCHG) = "0123456789"
                DataTableCHG(1267, BCHG) = RSet(DataTable(1267, BCHG), Len(DataTableCHG(1267, BCHG)))
                DataTableCHG(1268, BCHG) = "01"
                DataTableCHG(1268, BCHG) = RSet(DataTable(1268, BCHG), Len(DataTableCHG(1268, BCHG)))
                DataTableCHG(1269, BCHG) = "01"
                DataTableCHG(1269, BCHG) = RSet(DataTable(1269, BCHG), Len(DataTableCHG(1269, BCHG)))
                DataTableCHG(1270, BCHG) = "012345678"
                DataTableCHG(1270, BCHG) = RSet(DataTable(1270, BCHG), Len(DataTableCHG(1270, BCHG)))
                DataTableCHG(1271, BCHG) = "012345678"
                DataTableCHG(1271, BCHG) = RSet(DataTable(1271, BCHG), Len(DataTableCHG(1271, BCHG)))
                '集客管理用（客先）
                DataTableCHG(1272, BCHG) = "0123456789"
                DataTableCHG(1272, BCHG) = RSet(DataTable(1272, BCHG), Len(DataTableCHG(1272, BCHG)))
                DataTableCHG(1273, BCHG) = "01"
                DataTableCHG(1273, BCHG) = RSet(DataTable(1273, BCHG), Len(DataTableCHG(1273, BCHG)))
                DataTableCHG(1274, BCHG) = "01"
                DataTableCHG(1274, BCHG) = RSet(DataTable(1274, BCHG), Len(DataTableCHG(1274, BCHG)))
                DataTableCHG(1275, BCHG) = "012345678"
                DataTableCHG(1275, BCHG) = RSet(DataTable(1275, BCHG), Len(DataTableCHG(1275, BCHG)))
                DataTableCHG(1276, BCHG) = "012345678"
                DataTableCHG(1276, BCHG) = RSet(DataTable(1276, BCHG), Len(DataTableCHG(1276, BCHG)))

                ' The eighth destination takes indices 1277 to 1281, the last index this method
                ' reads or writes.
                DataTableCHG(1277, BCHG) = "0123456789"
                ' For n = 8, the second-range formula gives 1262 + 15 = 1277. The code of the
                ' eighth destination gets width 10, like every other code.
                DataTableCHG(1277, BCHG) = RSet(DataTable(1277, BCHG), Len(DataTableCHG(1277, BCHG)))
                DataTableCHG(1278, BCHG) = "01"
                DataTableCHG(1278, BCHG) = RSet(DataTable(1278, BCHG), Len(DataTableCHG(1278, BCHG)))
                DataTableCHG(1279, BCHG) = "01"
                DataTableCHG(1279, BCHG) = RSet(DataTable(1279, BCHG), Len(DataTableCHG(1279, BCHG)))
                DataTableCHG(1280, BCHG) = "012345678"
                DataTableCHG(1280, BCHG) = RSet(DataTable(1280, BCHG), Len(DataTableCHG(1280, BCHG)))
                DataTableCHG(1281, BCHG) = "012345678"
                ' After this pair, all 40 slots from both ranges hold text formatted during this
                ' call. None of the eight lines below prints a value left over from an earlier
                ' call.
                DataTableCHG(1281, BCHG) = RSet(DataTable(1281, BCHG), Len(DataTableCHG(1281, BCHG)))

                ' Eight lines: destinations 1 to 4 from the 620 range, then 5 to 8 from the 1262
                ' range.
                PrintLine(1, DataTableCHG(620, BCHG), TAB(11), DataTableCHG(621, BCHG), TAB(16), DataTableCHG(622, BCHG), TAB(18), DataTableCHG(623, BCHG), TAB(72), DataTableCHG(624, BCHG))
                PrintLine(1, DataTableCHG(625, BCHG), TAB(11), DataTableCHG(626, BCHG), TAB(16), DataTableCHG(627, BCHG), TAB(18), DataTableCHG(628, BCHG), TAB(72), DataTableCHG(629, BCHG))
                PrintLine(1, DataTableCHG(630, BCHG), TAB(11), DataTableCHG(631, BCHG), TAB(16), DataTableCHG(632, BCHG), TAB(18), DataTableCHG(633, BCHG), TAB(72), DataTableCHG(634, BCHG))
                PrintLine(1, DataTableCHG(635, BCHG), TAB(11), DataTableCHG(636, BCHG), TAB(16), DataTableCHG(637, BCHG), TAB(18), DataTableCHG(638, BCHG), TAB(72), DataTableCHG(639, BCHG))
                ' The fifth line of this branch is the first one taken from the second range. Its
                ' fields come from 1262 to 1266 and use the same columns as the four lines before
                ' it.
                PrintLine(1, DataTableCHG(1262, BCHG), TAB(11), DataTableCHG(1263, BCHG), TAB(16), DataTableCHG(1264, BCHG), TAB(18), DataTableCHG(1265, BCHG), TAB(72), DataTableCHG(1266, BCHG))
                PrintLine(1, DataTableCHG(1267, BCHG), TAB(11), DataTableCHG(1268, BCHG), TAB(16), DataTableCHG(1269, BCHG), TAB(18), DataTableCHG(1270, BCHG), TAB(72), DataTableCHG(1271, BCHG))
                PrintLine(1, DataTableCHG(1272, BCHG), TAB(11), DataTableCHG(1273, BCHG), TAB(16), DataTableCHG(1274, BCHG), TAB(18), DataTableCHG(1275, BCHG), TAB(72), DataTableCHG(1276, BCHG))
                ' The eighth line ends the branch and the method. With a count of "8", the file
                ' receives eight lines of 80 characters each: 640 characters in all, plus eight
                ' line endings.
                PrintLine(1, DataTableCHG(1277, BCHG), TAB(11), DataTableCHG(1278, BCHG), TAB(16), DataTableCHG(1279, BCHG), TAB(18), DataTableCHG(1280, BCHG), TAB(72), DataTableCHG(1281, BCHG))

        End Select
    End Sub

#End Region

End Class
