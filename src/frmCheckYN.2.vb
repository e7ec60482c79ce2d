Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Writes one to eight fixed-width rows for the item in column BCHG to file number 1, which
	''' must already be open for output when this is called. The number of rows is the string held
	''' in DataTable(1096, BCHG). Each field is first stored right-aligned in DataTableCHG or in a
	''' Maji2HekiNCHG slot. Those arrays therefore hold the padded text, not the raw values, once
	''' the call returns.
	''' </summary>
	Sub Hozon12()
		
		' Matching is on the exact strings "1" through "8". Any other content matches no case, so
		' the method returns without writing anything and without raising an error. That includes
		' an empty string, " 3", "03" or "9".
		Select Case DataTable(1096, BCHG)
			' The cases are cumulative: case N formats and writes rows 1 through N in the same
			' order. A change to how a row is built must be repeated in every case that includes
			' it. Row 1, for example, appears in all eight cases and row 8 only in the last.
			Case "1"
				' Only the length of this placeholder matters, because it sets the width that RSet
				' pads to on the next line. The same holds for every placeholder below:
				' "0123456789" gives 10, "01" gives 2 and "012345678" gives 9. Changing a
				' placeholder's length shifts that field and breaks the TAB stops used by the
				' PrintLine calls.
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				' RSet right-aligns the value within the width, padding on the left with spaces,
				' so "12.5" becomes six spaces followed by "12.5". A value longer than the width
				' is cut to its leftmost characters, so in a two-character field "123" is written
				' as "12" with no error.
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				' The second field is two columns wide, so a one-character value such as "3"
				' becomes " 3", and that pad space separates it from the first field. A
				' two-character value fills both columns and follows the first field with no gap.
				' The first field already ends at column 10, so TAB(11) adds nothing, and "12.5"
				' with "AB" prints as "      12.5AB".
				DataTableCHG(601, BCHG) = "01" 'XFR
				' An empty source value is padded to the full width, here two spaces, instead of
				' giving a shorter field. This holds for every field in the method, so a row of
				' blank values still has all five fields in their columns and keeps its
				' 26-character length.
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				' The third field of each row comes from that row's own Maji2HekiN array, not from
				' DataTable, so DataTable(602, BCHG) is never read here. The same applies to the
				' third position of every later row.
				Maji2Heki1CHG(BCHG) = "01"
				' Maji2Heki1 takes only the item column BCHG, unlike the two-index DataTable. The
				' padded text goes to the separate Maji2Heki1CHG slot, so Maji2Heki1(BCHG) is read
				' here but never written, in the same way as the DataTable sources.
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				' The fourth field starts at column 16 and the fifth is placed by TAB(18), so the
				' two touch with no separator. Suppose this placeholder had three characters. The
				' field would then fill columns 16 to 18 and leave the print position at 19,
				' behind TAB(18), so the fifth field would move to column 18 of a new line.
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				' Column 15 holds the only space that TAB inserts in a row. A full two-character
				' third field and a full two-character fourth field are therefore still kept
				' apart, as in "34 56", while the other field boundaries depend on left padding
				' alone.
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				' The fifth field is the last in the row, so no TAB stop follows it. Widening this
				' placeholder only makes the row longer without splitting it: a twelve-character
				' placeholder gives 29 characters instead of 26. At width 9, "1234.5" becomes
				' three spaces followed by "1234.5".
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				' This method only reads DataTable. Every assignment writes to DataTableCHG or to
				' one of the Maji2HekiNCHG arrays. The source values at 600 to 619 and 1104 to
				' 1123 are therefore unchanged when the call returns, and a second call pads them
				' again from the same input.
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				' Row layout, counting columns from one: first field 1-10, second 11-12, third
				' 13-14, column 15 a space left by TAB(16), fourth 16-17, fifth 18-26. So each row
				' is 26 characters before the line ending. The TAB positions depend on the widths
				' set above. If a field is widened past the next TAB column, TAB moves the output
				' to the following line and the row is split in two.
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
			' The row 1 block in this case matches the one in case "1". The first line written for
			' an item is therefore the same for any count from "1" to "8"; only the number of
			' lines after it changes.
			Case "2"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				' Only row 1 takes its third field from Maji2Heki1. Row 2 below reads Maji2Heki2,
				' and each later row reads the Maji2Heki array that carries its own row number.
				Maji2Heki1CHG(BCHG) = "01"
				' The trailing notes such as '9:0#.#' are plain comments, and RSet pads the text
				' it is given without applying any number format. So "5" and "5.0" print
				' differently in this two-column field: " 5" and "5." respectively.
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				' The fifth field of each row sits at offset four in its block of five. That is
				' 604 for row 1 and 609 for row 2, followed by 614, 619, 1108, 1113, 1118 and 1123
				' for rows 3 to 8.
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				' Row 2 follows the row 1 pattern five indexes later: 605, 606, then Maji2Heki2,
				' then 608 and 609. Rows 3 and 4 continue in steps of five with 610-614 and
				' 615-619.
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				' For rows 1 to 4, a field's index is 600 plus five times (row minus one) plus
				' (field minus one). Row 2's first field is 600 + 5 + 0 = 605, and row 4's fifth
				' field is 600 + 15 + 4 = 619.
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				' A call whose count is "1" never reaches this assignment, so Maji2Heki2CHG(BCHG)
				' keeps whatever padded text an earlier call stored for the same item. The same
				' holds for every CHG slot outside the rows of the matched case: nothing here
				' clears them, and they change only when their row is formatted again.
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				' Every field of a case is formatted before the first PrintLine of that case. An
				' error while formatting, such as an index outside the array bounds, therefore
				' stops the call before any row of this case reaches the file.
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				' Here is a row traced through the widths, with the five values "12.5", "3", "4",
				' "5" and "678.9". The line is six spaces and "12.5", then " 3", " 4", the space
				' at column 15, " 5", and four spaces with "678.9". The result is "      12.5 3 4
				' 5    678.9", which is 26 characters.
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
			' Each case repeats ten statements per row, a placeholder line and an RSet line for
			' each of the five fields. Case "3" therefore holds thirty formatting statements and
			' three PrintLine calls. Across all eight cases the method has 36 PrintLine calls, and
			' every one uses the TAB stops 11, 13, 16 and 18.
			Case "3"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				' Row 3 begins at 600 + 5 × 2 = 610 and ends at 614. Its third field comes from
				' Maji2Heki3, the first array in this case that case "2" never touches.
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				' Within each case the rows go out in ascending row order. For count "3", the 610
				' block is therefore always the last of the three lines.
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
			' Case "4" is the last case whose rows all come from the contiguous range 600 to 619.
			' That range is four blocks of five indexes, twenty in all, with the third position of
			' each block replaced by Maji2Heki1 to Maji2Heki4.
			Case "4"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				DataTableCHG(615, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(615, BCHG) = RSet(DataTable(615, BCHG), Len(DataTableCHG(615, BCHG))) '15:0#.#
				DataTableCHG(616, BCHG) = "01" 'XFR
				DataTableCHG(616, BCHG) = RSet(DataTable(616, BCHG), Len(DataTableCHG(616, BCHG))) 'XFR
				Maji2Heki4CHG(BCHG) = "01" '9:0#.#
				Maji2Heki4CHG(BCHG) = RSet(Maji2Heki4(BCHG), Len(Maji2Heki4CHG(BCHG)))
				DataTableCHG(618, BCHG) = "01" '9:000#.#
				DataTableCHG(618, BCHG) = RSet(DataTable(618, BCHG), Len(DataTableCHG(618, BCHG))) '9:000#.#
				DataTableCHG(619, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(619, BCHG) = RSet(DataTable(619, BCHG), Len(DataTableCHG(619, BCHG))) '9:0000#.#
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
				' Count "4" writes four lines. Any values held in DataTable at 1104 and above for
				' this item are not read on this path, because those blocks belong only to cases
				' "5" to "8".
				PrintLine(1, DataTableCHG(615, BCHG), TAB(11), DataTableCHG(616, BCHG), TAB(13), Maji2Heki4CHG(BCHG), TAB(16), DataTableCHG(618, BCHG), TAB(18), DataTableCHG(619, BCHG))
			' Case "5" is the first to read both index ranges: four blocks from 600 to 619 and one
			' block starting at 1104, for five lines in total. The count at 1096 lies outside both
			' ranges and is only compared, never formatted or written.
			Case "5"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				DataTableCHG(615, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(615, BCHG) = RSet(DataTable(615, BCHG), Len(DataTableCHG(615, BCHG))) '15:0#.#
				DataTableCHG(616, BCHG) = "01" 'XFR
				DataTableCHG(616, BCHG) = RSet(DataTable(616, BCHG), Len(DataTableCHG(616, BCHG))) 'XFR
				Maji2Heki4CHG(BCHG) = "01" '9:0#.#
				Maji2Heki4CHG(BCHG) = RSet(Maji2Heki4(BCHG), Len(Maji2Heki4CHG(BCHG)))
				DataTableCHG(618, BCHG) = "01" '9:000#.#
				DataTableCHG(618, BCHG) = RSet(DataTable(618, BCHG), Len(DataTableCHG(618, BCHG))) '9:000#.#
				DataTableCHG(619, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(619, BCHG) = RSet(DataTable(619, BCHG), Len(DataTableCHG(619, BCHG))) '9:0000#.#
				' Rows 5 to 8 do not continue from index 620. They use blocks starting at 1104,
				' 1109, 1114 and 1119, with the same five-field shape and widths as rows 1 to 4.
				DataTableCHG(1104, BCHG) = "0123456789" '15:0#.#
				' Within this block, 1104 is the ten-column field and 1105 the two-column field at
				' TAB(11). 1107 is the field at TAB(16), and 1108 the nine-column field at
				' TAB(18), matching offsets 0, 1, 3 and 4 of rows 1 to 4.
				DataTableCHG(1104, BCHG) = RSet(DataTable(1104, BCHG), Len(DataTableCHG(1104, BCHG))) '15:0#.#
				DataTableCHG(1105, BCHG) = "01" 'XFR
				DataTableCHG(1105, BCHG) = RSet(DataTable(1105, BCHG), Len(DataTableCHG(1105, BCHG))) 'XFR
				Maji2Heki5CHG(BCHG) = "01" '9:0#.#
				Maji2Heki5CHG(BCHG) = RSet(Maji2Heki5(BCHG), Len(Maji2Heki5CHG(BCHG)))
				DataTableCHG(1107, BCHG) = "01" '9:000#.#
				DataTableCHG(1107, BCHG) = RSet(DataTable(1107, BCHG), Len(DataTableCHG(1107, BCHG))) '9:000#.#
				DataTableCHG(1108, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1108, BCHG) = RSet(DataTable(1108, BCHG), Len(DataTableCHG(1108, BCHG))) '9:0000#.#
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
				PrintLine(1, DataTableCHG(615, BCHG), TAB(11), DataTableCHG(616, BCHG), TAB(13), Maji2Heki4CHG(BCHG), TAB(16), DataTableCHG(618, BCHG), TAB(18), DataTableCHG(619, BCHG))
				' Row 5 is written with the same TAB stops as rows 1 to 4. Nothing on the line
				' shows that its values came from the 1104 block rather than the 600 range.
				PrintLine(1, DataTableCHG(1104, BCHG), TAB(11), DataTableCHG(1105, BCHG), TAB(13), Maji2Heki5CHG(BCHG), TAB(16), DataTableCHG(1107, BCHG), TAB(18), DataTableCHG(1108, BCHG))
			' Case "6" differs from case "5" only in the added 1109 block and the sixth PrintLine
			' that writes it.
			Case "6"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				DataTableCHG(615, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(615, BCHG) = RSet(DataTable(615, BCHG), Len(DataTableCHG(615, BCHG))) '15:0#.#
				DataTableCHG(616, BCHG) = "01" 'XFR
				DataTableCHG(616, BCHG) = RSet(DataTable(616, BCHG), Len(DataTableCHG(616, BCHG))) 'XFR
				Maji2Heki4CHG(BCHG) = "01" '9:0#.#
				Maji2Heki4CHG(BCHG) = RSet(Maji2Heki4(BCHG), Len(Maji2Heki4CHG(BCHG)))
				DataTableCHG(618, BCHG) = "01" '9:000#.#
				DataTableCHG(618, BCHG) = RSet(DataTable(618, BCHG), Len(DataTableCHG(618, BCHG))) '9:000#.#
				DataTableCHG(619, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(619, BCHG) = RSet(DataTable(619, BCHG), Len(DataTableCHG(619, BCHG))) '9:0000#.#
				DataTableCHG(1104, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1104, BCHG) = RSet(DataTable(1104, BCHG), Len(DataTableCHG(1104, BCHG))) '15:0#.#
				DataTableCHG(1105, BCHG) = "01" 'XFR
				DataTableCHG(1105, BCHG) = RSet(DataTable(1105, BCHG), Len(DataTableCHG(1105, BCHG))) 'XFR
				Maji2Heki5CHG(BCHG) = "01" '9:0#.#
				Maji2Heki5CHG(BCHG) = RSet(Maji2Heki5(BCHG), Len(Maji2Heki5CHG(BCHG)))
				DataTableCHG(1107, BCHG) = "01" '9:000#.#
				DataTableCHG(1107, BCHG) = RSet(DataTable(1107, BCHG), Len(DataTableCHG(1107, BCHG))) '9:000#.#
				DataTableCHG(1108, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1108, BCHG) = RSet(DataTable(1108, BCHG), Len(DataTableCHG(1108, BCHG))) '9:0000#.#
				' Row 6 reads DataTable at 1109, 1110, 1112 and 1113, with Maji2Heki6 in its third
				' position. Its field widths are again 10, 2, 2, 2 and 9.
				DataTableCHG(1109, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1109, BCHG) = RSet(DataTable(1109, BCHG), Len(DataTableCHG(1109, BCHG))) '15:0#.#
				DataTableCHG(1110, BCHG) = "01" 'XFR
				DataTableCHG(1110, BCHG) = RSet(DataTable(1110, BCHG), Len(DataTableCHG(1110, BCHG))) 'XFR
				Maji2Heki6CHG(BCHG) = "01" '9:0#.#
				Maji2Heki6CHG(BCHG) = RSet(Maji2Heki6(BCHG), Len(Maji2Heki6CHG(BCHG)))
				DataTableCHG(1112, BCHG) = "01" '9:000#.#
				DataTableCHG(1112, BCHG) = RSet(DataTable(1112, BCHG), Len(DataTableCHG(1112, BCHG))) '9:000#.#
				DataTableCHG(1113, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1113, BCHG) = RSet(DataTable(1113, BCHG), Len(DataTableCHG(1113, BCHG))) '9:0000#.#
				
				' Printing starts only here, after all six rows are formatted. If one PrintLine
				' fails, for example because file 1 is no longer open, the rows already passed to
				' the earlier PrintLine calls of this case are not withdrawn, and the later rows
				' are not written.
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
				PrintLine(1, DataTableCHG(615, BCHG), TAB(11), DataTableCHG(616, BCHG), TAB(13), Maji2Heki4CHG(BCHG), TAB(16), DataTableCHG(618, BCHG), TAB(18), DataTableCHG(619, BCHG))
				PrintLine(1, DataTableCHG(1104, BCHG), TAB(11), DataTableCHG(1105, BCHG), TAB(13), Maji2Heki5CHG(BCHG), TAB(16), DataTableCHG(1107, BCHG), TAB(18), DataTableCHG(1108, BCHG))
				PrintLine(1, DataTableCHG(1109, BCHG), TAB(11), DataTableCHG(1110, BCHG), TAB(13), Maji2Heki6CHG(BCHG), TAB(16), DataTableCHG(1112, BCHG), TAB(18), DataTableCHG(1113, BCHG))
			' Case "7" formats seven blocks, 35 field values in all, before its first PrintLine.
			' Of those, 28 come from DataTable and 7 from Maji2Heki1 to Maji2Heki7.
			Case "7"
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				DataTableCHG(615, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(615, BCHG) = RSet(DataTable(615, BCHG), Len(DataTableCHG(615, BCHG))) '15:0#.#
				DataTableCHG(616, BCHG) = "01" 'XFR
				DataTableCHG(616, BCHG) = RSet(DataTable(616, BCHG), Len(DataTableCHG(616, BCHG))) 'XFR
				Maji2Heki4CHG(BCHG) = "01" '9:0#.#
				Maji2Heki4CHG(BCHG) = RSet(Maji2Heki4(BCHG), Len(Maji2Heki4CHG(BCHG)))
				DataTableCHG(618, BCHG) = "01" '9:000#.#
				DataTableCHG(618, BCHG) = RSet(DataTable(618, BCHG), Len(DataTableCHG(618, BCHG))) '9:000#.#
				DataTableCHG(619, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(619, BCHG) = RSet(DataTable(619, BCHG), Len(DataTableCHG(619, BCHG))) '9:0000#.#
				DataTableCHG(1104, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1104, BCHG) = RSet(DataTable(1104, BCHG), Len(DataTableCHG(1104, BCHG))) '15:0#.#
				DataTableCHG(1105, BCHG) = "01" 'XFR
				DataTableCHG(1105, BCHG) = RSet(DataTable(1105, BCHG), Len(DataTableCHG(1105, BCHG))) 'XFR
				Maji2Heki5CHG(BCHG) = "01" '9:0#.#
				Maji2Heki5CHG(BCHG) = RSet(Maji2Heki5(BCHG), Len(Maji2Heki5CHG(BCHG)))
				DataTableCHG(1107, BCHG) = "01" '9:000#.#
				DataTableCHG(1107, BCHG) = RSet(DataTable(1107, BCHG), Len(DataTableCHG(1107, BCHG))) '9:000#.#
				DataTableCHG(1108, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1108, BCHG) = RSet(DataTable(1108, BCHG), Len(DataTableCHG(1108, BCHG))) '9:0000#.#
				DataTableCHG(1109, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1109, BCHG) = RSet(DataTable(1109, BCHG), Len(DataTableCHG(1109, BCHG))) '15:0#.#
				DataTableCHG(1110, BCHG) = "01" 'XFR
				DataTableCHG(1110, BCHG) = RSet(DataTable(1110, BCHG), Len(DataTableCHG(1110, BCHG))) 'XFR
				Maji2Heki6CHG(BCHG) = "01" '9:0#.#
				Maji2Heki6CHG(BCHG) = RSet(Maji2Heki6(BCHG), Len(Maji2Heki6CHG(BCHG)))
				DataTableCHG(1112, BCHG) = "01" '9:000#.#
				DataTableCHG(1112, BCHG) = RSet(DataTable(1112, BCHG), Len(DataTableCHG(1112, BCHG))) '9:000#.#
				DataTableCHG(1113, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1113, BCHG) = RSet(DataTable(1113, BCHG), Len(DataTableCHG(1113, BCHG))) '9:0000#.#
				' Row 7 spans 1114 to 1118 and is the last row case "7" writes. The block at 1119
				' is not read for this count.
				DataTableCHG(1114, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1114, BCHG) = RSet(DataTable(1114, BCHG), Len(DataTableCHG(1114, BCHG))) '15:0#.#
				DataTableCHG(1115, BCHG) = "01" 'XFR
				DataTableCHG(1115, BCHG) = RSet(DataTable(1115, BCHG), Len(DataTableCHG(1115, BCHG))) 'XFR
				Maji2Heki7CHG(BCHG) = "01" '9:0#.#
				Maji2Heki7CHG(BCHG) = RSet(Maji2Heki7(BCHG), Len(Maji2Heki7CHG(BCHG)))
				DataTableCHG(1117, BCHG) = "01" '9:000#.#
				DataTableCHG(1117, BCHG) = RSet(DataTable(1117, BCHG), Len(DataTableCHG(1117, BCHG))) '9:000#.#
				DataTableCHG(1118, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1118, BCHG) = RSet(DataTable(1118, BCHG), Len(DataTableCHG(1118, BCHG))) '9:0000#.#
				
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
				PrintLine(1, DataTableCHG(615, BCHG), TAB(11), DataTableCHG(616, BCHG), TAB(13), Maji2Heki4CHG(BCHG), TAB(16), DataTableCHG(618, BCHG), TAB(18), DataTableCHG(619, BCHG))
				PrintLine(1, DataTableCHG(1104, BCHG), TAB(11), DataTableCHG(1105, BCHG), TAB(13), Maji2Heki5CHG(BCHG), TAB(16), DataTableCHG(1107, BCHG), TAB(18), DataTableCHG(1108, BCHG))
				PrintLine(1, DataTableCHG(1109, BCHG), TAB(11), DataTableCHG(1110, BCHG), TAB(13), Maji2Heki6CHG(BCHG), TAB(16), DataTableCHG(1112, BCHG), TAB(18), DataTableCHG(1113, BCHG))
				' Count "7" adds seven lines. RSet always returns text exactly as wide as its
				' placeholder, so each line is 26 characters before its line ending, whatever the
				' values.
				PrintLine(1, DataTableCHG(1114, BCHG), TAB(11), DataTableCHG(1115, BCHG), TAB(13), Maji2Heki7CHG(BCHG), TAB(16), DataTableCHG(1117, BCHG), TAB(18), DataTableCHG(1118, BCHG))
				
				
			' Eight is the largest count handled. A count of "9" or more falls through the Select
			' Case and writes no rows at all, rather than the first eight.
			Case "8"
				' Case "8" does the most work. It writes 32 DataTableCHG slots and all eight
				' Maji2HekiNCHG slots for this item, which is the full set of CHG state this
				' method can change.
				DataTableCHG(600, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(600, BCHG) = RSet(DataTable(600, BCHG), Len(DataTableCHG(600, BCHG))) '15:0#.#
				DataTableCHG(601, BCHG) = "01" 'XFR
				DataTableCHG(601, BCHG) = RSet(DataTable(601, BCHG), Len(DataTableCHG(601, BCHG))) 'XFR
				Maji2Heki1CHG(BCHG) = "01"
				Maji2Heki1CHG(BCHG) = RSet(Maji2Heki1(BCHG), Len(Maji2Heki1CHG(BCHG)))  '9:0#.#
				DataTableCHG(603, BCHG) = "01" '9:000#.#
				DataTableCHG(603, BCHG) = RSet(DataTable(603, BCHG), Len(DataTableCHG(603, BCHG))) '9:000#.#
				DataTableCHG(604, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(604, BCHG) = RSet(DataTable(604, BCHG), Len(DataTableCHG(604, BCHG))) '9:0000#.#
				DataTableCHG(605, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(605, BCHG) = RSet(DataTable(605, BCHG), Len(DataTableCHG(605, BCHG))) '15:0#.#
				DataTableCHG(606, BCHG) = "01" 'XFR
				DataTableCHG(606, BCHG) = RSet(DataTable(606, BCHG), Len(DataTableCHG(606, BCHG))) 'XFR
				Maji2Heki2CHG(BCHG) = "01" '9:0#.#
				Maji2Heki2CHG(BCHG) = RSet(Maji2Heki2(BCHG), Len(Maji2Heki2CHG(BCHG)))
				DataTableCHG(608, BCHG) = "01" '9:000#.#
				DataTableCHG(608, BCHG) = RSet(DataTable(608, BCHG), Len(DataTableCHG(608, BCHG))) '9:000#.#
				DataTableCHG(609, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(609, BCHG) = RSet(DataTable(609, BCHG), Len(DataTableCHG(609, BCHG))) '9:0000#.#
				DataTableCHG(610, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(610, BCHG) = RSet(DataTable(610, BCHG), Len(DataTableCHG(610, BCHG))) '15:0#.#
				DataTableCHG(611, BCHG) = "01" 'XFR
				DataTableCHG(611, BCHG) = RSet(DataTable(611, BCHG), Len(DataTableCHG(611, BCHG))) 'XFR
				Maji2Heki3CHG(BCHG) = "01" '9:0#.#
				Maji2Heki3CHG(BCHG) = RSet(Maji2Heki3(BCHG), Len(Maji2Heki3CHG(BCHG)))
				DataTableCHG(613, BCHG) = "01" '9:000#.#
				DataTableCHG(613, BCHG) = RSet(DataTable(613, BCHG), Len(DataTableCHG(613, BCHG))) '9:000#.#
				DataTableCHG(614, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(614, BCHG) = RSet(DataTable(614, BCHG), Len(DataTableCHG(614, BCHG))) '9:0000#.#
				DataTableCHG(615, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(615, BCHG) = RSet(DataTable(615, BCHG), Len(DataTableCHG(615, BCHG))) '15:0#.#
				DataTableCHG(616, BCHG) = "01" 'XFR
				DataTableCHG(616, BCHG) = RSet(DataTable(616, BCHG), Len(DataTableCHG(616, BCHG))) 'XFR
				Maji2Heki4CHG(BCHG) = "01" '9:0#.#
				Maji2Heki4CHG(BCHG) = RSet(Maji2Heki4(BCHG), Len(Maji2Heki4CHG(BCHG)))
				DataTableCHG(618, BCHG) = "01" '9:000#.#
				DataTableCHG(618, BCHG) = RSet(DataTable(618, BCHG), Len(DataTableCHG(618, BCHG))) '9:000#.#
				DataTableCHG(619, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(619, BCHG) = RSet(DataTable(619, BCHG), Len(DataTableCHG(619, BCHG))) '9:0000#.#
				DataTableCHG(1104, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1104, BCHG) = RSet(DataTable(1104, BCHG), Len(DataTableCHG(1104, BCHG))) '15:0#.#
				DataTableCHG(1105, BCHG) = "01" 'XFR
				DataTableCHG(1105, BCHG) = RSet(DataTable(1105, BCHG), Len(DataTableCHG(1105, BCHG))) 'XFR
				Maji2Heki5CHG(BCHG) = "01" '9:0#.#
				Maji2Heki5CHG(BCHG) = RSet(Maji2Heki5(BCHG), Len(Maji2Heki5CHG(BCHG)))
				DataTableCHG(1107, BCHG) = "01" '9:000#.#
				DataTableCHG(1107, BCHG) = RSet(DataTable(1107, BCHG), Len(DataTableCHG(1107, BCHG))) '9:000#.#
				DataTableCHG(1108, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1108, BCHG) = RSet(DataTable(1108, BCHG), Len(DataTableCHG(1108, BCHG))) '9:0000#.#
				DataTableCHG(1109, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1109, BCHG) = RSet(DataTable(1109, BCHG), Len(DataTableCHG(1109, BCHG))) '15:0#.#
				DataTableCHG(1110, BCHG) = "01" 'XFR
				DataTableCHG(1110, BCHG) = RSet(DataTable(1110, BCHG), Len(DataTableCHG(1110, BCHG))) 'XFR
				Maji2Heki6CHG(BCHG) = "01" '9:0#.#
				Maji2Heki6CHG(BCHG) = RSet(Maji2Heki6(BCHG), Len(Maji2Heki6CHG(BCHG)))
				DataTableCHG(1112, BCHG) = "01" '9:000#.#
				DataTableCHG(1112, BCHG) = RSet(DataTable(1112, BCHG), Len(DataTableCHG(1112, BCHG))) '9:000#.#
				DataTableCHG(1113, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1113, BCHG) = RSet(DataTable(1113, BCHG), Len(DataTableCHG(1113, BCHG))) '9:0000#.#
				DataTableCHG(1114, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1114, BCHG) = RSet(DataTable(1114, BCHG), Len(DataTableCHG(1114, BCHG))) '15:0#.#
				DataTableCHG(1115, BCHG) = "01" 'XFR
				DataTableCHG(1115, BCHG) = RSet(DataTable(1115, BCHG), Len(DataTableCHG(1115, BCHG))) 'XFR
				Maji2Heki7CHG(BCHG) = "01" '9:0#.#
				Maji2Heki7CHG(BCHG) = RSet(Maji2Heki7(BCHG), Len(Maji2Heki7CHG(BCHG)))
				DataTableCHG(1117, BCHG) = "01" '9:000#.#
				DataTableCHG(1117, BCHG) = RSet(DataTable(1117, BCHG), Len(DataTableCHG(1117, BCHG))) '9:000#.#
				DataTableCHG(1118, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1118, BCHG) = RSet(DataTable(1118, BCHG), Len(DataTableCHG(1118, BCHG))) '9:0000#.#
				' Row 8's block, 1119 to 1123, holds the highest indexes read anywhere in the
				' method. The first dimension of DataTable and DataTableCHG must reach at least
				' 1123, or the RSet line raises an index error.
				DataTableCHG(1119, BCHG) = "0123456789" '15:0#.#
				DataTableCHG(1119, BCHG) = RSet(DataTable(1119, BCHG), Len(DataTableCHG(1119, BCHG))) '15:0#.#
				DataTableCHG(1120, BCHG) = "01" 'XFR
				DataTableCHG(1120, BCHG) = RSet(DataTable(1120, BCHG), Len(DataTableCHG(1120, BCHG))) 'XFR
				' Maji2Heki8 is the last of the per-row arrays. Each of Maji2Heki1 to Maji2Heki8,
				' and each matching CHG array, is used only at index BCHG, so each must have a
				' slot for that item column.
				Maji2Heki8CHG(BCHG) = "01" '9:0#.#
				Maji2Heki8CHG(BCHG) = RSet(Maji2Heki8(BCHG), Len(Maji2Heki8CHG(BCHG)))
				DataTableCHG(1122, BCHG) = "01" '9:000#.#
				DataTableCHG(1122, BCHG) = RSet(DataTable(1122, BCHG), Len(DataTableCHG(1122, BCHG))) '9:000#.#
				DataTableCHG(1123, BCHG) = "012345678" '9:0000#.#
				DataTableCHG(1123, BCHG) = RSet(DataTable(1123, BCHG), Len(DataTableCHG(1123, BCHG))) '9:0000#.#
				' Each PrintLine ends its row with a line ending, so this case adds eight lines to
				' file 1 on every call. Calling the method twice for the same item writes the rows
				' twice.
				PrintLine(1, DataTableCHG(600, BCHG), TAB(11), DataTableCHG(601, BCHG), TAB(13), Maji2Heki1CHG(BCHG), TAB(16), DataTableCHG(603, BCHG), TAB(18), DataTableCHG(604, BCHG))
				PrintLine(1, DataTableCHG(605, BCHG), TAB(11), DataTableCHG(606, BCHG), TAB(13), Maji2Heki2CHG(BCHG), TAB(16), DataTableCHG(608, BCHG), TAB(18), DataTableCHG(609, BCHG))
				PrintLine(1, DataTableCHG(610, BCHG), TAB(11), DataTableCHG(611, BCHG), TAB(13), Maji2Heki3CHG(BCHG), TAB(16), DataTableCHG(613, BCHG), TAB(18), DataTableCHG(614, BCHG))
				PrintLine(1, DataTableCHG(615, BCHG), TAB(11), DataTableCHG(616, BCHG), TAB(13), Maji2Heki4CHG(BCHG), TAB(16), DataTableCHG(618, BCHG), TAB(18), DataTableCHG(619, BCHG))
				PrintLine(1, DataTableCHG(1104, BCHG), TAB(11), DataTableCHG(1105, BCHG), TAB(13), Maji2Heki5CHG(BCHG), TAB(16), DataTableCHG(1107, BCHG), TAB(18), DataTableCHG(1108, BCHG))
				PrintLine(1, DataTableCHG(1109, BCHG), TAB(11), DataTableCHG(1110, BCHG), TAB(13), Maji2Heki6CHG(BCHG), TAB(16), DataTableCHG(1112, BCHG), TAB(18), DataTableCHG(1113, BCHG))
				PrintLine(1, DataTableCHG(1114, BCHG), TAB(11), DataTableCHG(1115, BCHG), TAB(13), Maji2Heki7CHG(BCHG), TAB(16), DataTableCHG(1117, BCHG), TAB(18), DataTableCHG(1118, BCHG))
				' After the eighth line the Select ends and the method returns without closing
				' file 1. The caller keeps control of the file and can go on writing after these
				' rows.
				PrintLine(1, DataTableCHG(1119, BCHG), TAB(11), DataTableCHG(1120, BCHG), TAB(13), Maji2Heki8CHG(BCHG), TAB(16), DataTableCHG(1122, BCHG), TAB(18), DataTableCHG(1123, BCHG))
		End Select
		
	End Sub
End Class
