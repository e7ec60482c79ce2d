Option Strict Off
Option Explicit On
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes the current record's schedule rows to report file number 1, which must already be
	''' open for output. The file is neither opened nor closed here. Each value is right-aligned
	''' into a fixed-width field, and the fields are placed with TAB so the columns line up from
	''' record to record.
	''' </summary>
	Public Sub Hozon17()
		' Scratch buffer for one joined "hour:minute" string. It is rebuilt for each pair, so it
		' holds no value between blocks.
		Dim wk As String
		
		' The row count is compared as a string against "1", "2" and "3". Any other value,
		' including an empty one, matches no Case and writes nothing for this record.
		Select Case DataTable(1101, BCHG)
			' In every case, all thirty hour:minute pairs are formatted whatever the row count,
			' and the one-row line then prints six of them. Every slot touched is in column BCHG
			' of DataTableCHG, and the formatted strings stay there after the method returns.
			Case "1"
				' This literal is never printed. Only its length matters: Len gives the field
				' width, 10 here, so the next line pads to 10 columns.
				DataTableCHG(795, BCHG) = "0123456789"
				' RSet pads on the left to the full width, so "42" becomes eight spaces then "42".
				' A value longer than the width is cut to its leftmost characters; an 11-character
				' value loses its last character. An empty value gives a field of all spaces.
				DataTableCHG(795, BCHG) = RSet(DataTable(795, BCHG), Len(DataTableCHG(795, BCHG)))
				' A two-character template makes this field two columns wide, so it fills columns
				' 11 and 12 before the tab to 18. Columns 13 to 17 therefore stay blank on each
				' printed line.
				DataTableCHG(796, BCHG) = "01"
				' This is the literal 17, not a table value. With Option Strict Off it becomes the
				' string "17", which fills the two-column width exactly.
				DataTableCHG(796, BCHG) = RSet(17, Len(DataTableCHG(796, BCHG)))
				' A nine-character template gives a width of 9, which matches the gap between this
				' field's tab stop and the next one.
				DataTableCHG(797, BCHG) = "012345678"
				' Slot 797 prints in columns 18 to 26. A value "1234" becomes five spaces then
				' "1234". The source in DataTable is only read, so its unpadded form is left as it
				' was.
				DataTableCHG(797, BCHG) = RSet(DataTable(797, BCHG), Len(DataTableCHG(797, BCHG)))
				DataTableCHG(798, BCHG) = "012345678"
				' Slot 798 lands in columns 27 to 35, directly after 797, with no blank column
				' between them. A value that fills all nine columns therefore runs straight into
				' the next field with no gap.
				DataTableCHG(798, BCHG) = RSet(DataTable(798, BCHG), Len(DataTableCHG(798, BCHG)))
				DataTableCHG(799, BCHG) = "012345678"
				' Slot 799 ends at column 44. Nothing is printed in columns 45 to 81, so the row
				' jumps from here straight to the first time at column 82.
				DataTableCHG(799, BCHG) = RSet(DataTable(799, BCHG), Len(DataTableCHG(799, BCHG)))
				' Hour and minute are each padded to width 2 first. A single digit therefore keeps
				' its column: hour "9" becomes " 9".
				DataTableCHG(800, BCHG) = "01"
				' A three-character hour such as "123" is cut to "12" at this step, before the
				' colon is added. Truncation therefore happens on each half separately and never
				' on the joined time.
				DataTableCHG(800, BCHG) = RSet(DataTable(800, BCHG), Len(DataTableCHG(800, BCHG)))
				DataTableCHG(801, BCHG) = "01"
				' RSet pads with spaces, not zeros. Minute "5" becomes " 5", so the time prints as
				' " 9: 5" rather than with a leading zero. Minute "30" fits exactly and is
				' unchanged.
				DataTableCHG(801, BCHG) = RSet(DataTable(801, BCHG), Len(DataTableCHG(801, BCHG)))
				' The joined string must be built before slot 800 is overwritten on the next two
				' lines, because it reads the padded hour from that same slot. The result is
				' always 5 characters: 2 + 1 + 2.
				wk = DataTableCHG(800, BCHG) & ":" & DataTableCHG(801, BCHG)
				' The hour slot is reused for the combined time at width 9. Hour "9" and minute
				' "5" give " 9: 5", which is padded to "     9: 5". A blank hour and minute still
				' print a lone colon. The padded minute stays in slot 801.
				DataTableCHG(800, BCHG) = "012345678"
				' The 5-character time is padded by four spaces to fill nine columns. The first
				' time column therefore always has blanks in columns 82 to 85 and the time itself
				' in columns 86 to 90.
				DataTableCHG(800, BCHG) = RSet(wk, Len(DataTableCHG(800, BCHG)))
				
				' Same pairing as above: this pair's joined time ends up in slot 879, in the hour
				' slot of the pair.
				DataTableCHG(879, BCHG) = "01"
				' This pair's time prints in the second time column, at TAB(91), in columns 91 to
				' 99 of the first row.
				DataTableCHG(879, BCHG) = RSet(DataTable(879, BCHG), Len(DataTableCHG(879, BCHG)))
				DataTableCHG(880, BCHG) = "01"
				DataTableCHG(880, BCHG) = RSet(DataTable(880, BCHG), Len(DataTableCHG(880, BCHG)))
				' wk is reused here, so the time built for slot 800 is now held only in
				' DataTableCHG(800, BCHG). Both halves must be padded before this join reads them.
				' Joining first would pick up whatever the slots held from an earlier call.
				wk = DataTableCHG(879, BCHG) & ":" & DataTableCHG(880, BCHG)
				DataTableCHG(879, BCHG) = "012345678"
				DataTableCHG(879, BCHG) = RSet(wk, Len(DataTableCHG(879, BCHG)))
				
				' From here on each block follows the same four steps: pad the first slot to 2,
				' pad the second to 2, join them with ":", then store the 9-wide result back in
				' the first slot.
				DataTableCHG(3778, BCHG) = "01"
				' This time is printed third among the times, in columns 100 to 108. The order the
				' blocks run in does not follow the printed order. Only the PrintLine argument
				' list fixes which slot sits in which column.
				DataTableCHG(3778, BCHG) = RSet(DataTable(3778, BCHG), Len(DataTableCHG(3778, BCHG)))
				DataTableCHG(3779, BCHG) = "01"
				DataTableCHG(3779, BCHG) = RSet(DataTable(3779, BCHG), Len(DataTableCHG(3779, BCHG)))
				wk = DataTableCHG(3778, BCHG) & ":" & DataTableCHG(3779, BCHG)
				DataTableCHG(3778, BCHG) = "012345678"
				DataTableCHG(3778, BCHG) = RSet(wk, Len(DataTableCHG(3778, BCHG)))
				
				DataTableCHG(3780, BCHG) = "01"
				' Slot 3780 is printed fifth, in columns 118 to 126, after 3825, even though it is
				' formatted before it.
				DataTableCHG(3780, BCHG) = RSet(DataTable(3780, BCHG), Len(DataTableCHG(3780, BCHG)))
				DataTableCHG(3781, BCHG) = "01"
				DataTableCHG(3781, BCHG) = RSet(DataTable(3781, BCHG), Len(DataTableCHG(3781, BCHG)))
				wk = DataTableCHG(3780, BCHG) & ":" & DataTableCHG(3781, BCHG)
				DataTableCHG(3780, BCHG) = "012345678"
				DataTableCHG(3780, BCHG) = RSet(wk, Len(DataTableCHG(3780, BCHG)))
				
				DataTableCHG(3825, BCHG) = "01"
				' Slot 3825 is printed fourth, at TAB(109), in columns 109 to 117.
				DataTableCHG(3825, BCHG) = RSet(DataTable(3825, BCHG), Len(DataTableCHG(3825, BCHG)))
				DataTableCHG(3826, BCHG) = "01"
				DataTableCHG(3826, BCHG) = RSet(DataTable(3826, BCHG), Len(DataTableCHG(3826, BCHG)))
				wk = DataTableCHG(3825, BCHG) & ":" & DataTableCHG(3826, BCHG)
				DataTableCHG(3825, BCHG) = "012345678"
				DataTableCHG(3825, BCHG) = RSet(wk, Len(DataTableCHG(3825, BCHG)))
				
				DataTableCHG(3827, BCHG) = "01"
				' Slot 3827 is the last field of the first row, in columns 127 to 135. Every field
				' is padded to its exact width, so each first row is 135 columns wide before the
				' line break.
				DataTableCHG(3827, BCHG) = RSet(DataTable(3827, BCHG), Len(DataTableCHG(3827, BCHG)))
				DataTableCHG(3828, BCHG) = "01"
				DataTableCHG(3828, BCHG) = RSet(DataTable(3828, BCHG), Len(DataTableCHG(3828, BCHG)))
				wk = DataTableCHG(3827, BCHG) & ":" & DataTableCHG(3828, BCHG)
				DataTableCHG(3827, BCHG) = "012345678"
				DataTableCHG(3827, BCHG) = RSet(wk, Len(DataTableCHG(3827, BCHG)))
				
				DataTableCHG(807, BCHG) = "01"
				' In the two-row and three-row cases this slot is the first time of the second
				' row, printed at column 82. The one-row line does not include it, but it is still
				' formatted here.
				DataTableCHG(807, BCHG) = RSet(DataTable(807, BCHG), Len(DataTableCHG(807, BCHG)))
				DataTableCHG(808, BCHG) = "01"
				DataTableCHG(808, BCHG) = RSet(DataTable(808, BCHG), Len(DataTableCHG(808, BCHG)))
				wk = DataTableCHG(807, BCHG) & ":" & DataTableCHG(808, BCHG)
				DataTableCHG(807, BCHG) = "012345678"
				DataTableCHG(807, BCHG) = RSet(wk, Len(DataTableCHG(807, BCHG)))
				
				DataTableCHG(881, BCHG) = "01"
				' Slot 881 feeds the second row's second time column, at TAB(91).
				DataTableCHG(881, BCHG) = RSet(DataTable(881, BCHG), Len(DataTableCHG(881, BCHG)))
				DataTableCHG(882, BCHG) = "01"
				DataTableCHG(882, BCHG) = RSet(DataTable(882, BCHG), Len(DataTableCHG(882, BCHG)))
				wk = DataTableCHG(881, BCHG) & ":" & DataTableCHG(882, BCHG)
				DataTableCHG(881, BCHG) = "012345678"
				DataTableCHG(881, BCHG) = RSet(wk, Len(DataTableCHG(881, BCHG)))
				
				DataTableCHG(3782, BCHG) = "01"
				' Slot 3782 is the second row's third time, in columns 100 to 108.
				DataTableCHG(3782, BCHG) = RSet(DataTable(3782, BCHG), Len(DataTableCHG(3782, BCHG)))
				DataTableCHG(3783, BCHG) = "01"
				DataTableCHG(3783, BCHG) = RSet(DataTable(3783, BCHG), Len(DataTableCHG(3783, BCHG)))
				wk = DataTableCHG(3782, BCHG) & ":" & DataTableCHG(3783, BCHG)
				DataTableCHG(3782, BCHG) = "012345678"
				DataTableCHG(3782, BCHG) = RSet(wk, Len(DataTableCHG(3782, BCHG)))
				
				DataTableCHG(3784, BCHG) = "01"
				DataTableCHG(3784, BCHG) = RSet(DataTable(3784, BCHG), Len(DataTableCHG(3784, BCHG)))
				' The minute half of this pair is read from slot 3873, not from the next slot,
				' 3785. Slot 3785 starts its own pair further down, so the two blocks read and
				' write different slots and do not disturb each other.
				DataTableCHG(3873, BCHG) = "01"
				DataTableCHG(3873, BCHG) = RSet(DataTable(3873, BCHG), Len(DataTableCHG(3873, BCHG)))
				wk = DataTableCHG(3784, BCHG) & ":" & DataTableCHG(3873, BCHG)
				DataTableCHG(3784, BCHG) = "012345678"
				' Slot 3784 becomes the second row's fifth time, at TAB(118), whenever a second
				' row is printed.
				DataTableCHG(3784, BCHG) = RSet(wk, Len(DataTableCHG(3784, BCHG)))
				
				DataTableCHG(3829, BCHG) = "01"
				' Slot 3829 is the second row's fourth time, in columns 109 to 117.
				DataTableCHG(3829, BCHG) = RSet(DataTable(3829, BCHG), Len(DataTableCHG(3829, BCHG)))
				DataTableCHG(3830, BCHG) = "01"
				DataTableCHG(3830, BCHG) = RSet(DataTable(3830, BCHG), Len(DataTableCHG(3830, BCHG)))
				wk = DataTableCHG(3829, BCHG) & ":" & DataTableCHG(3830, BCHG)
				DataTableCHG(3829, BCHG) = "012345678"
				DataTableCHG(3829, BCHG) = RSet(wk, Len(DataTableCHG(3829, BCHG)))
				
				DataTableCHG(3831, BCHG) = "01"
				' Slot 3831 is the second row's sixth and last time. It ends at column 135, like
				' the first row.
				DataTableCHG(3831, BCHG) = RSet(DataTable(3831, BCHG), Len(DataTableCHG(3831, BCHG)))
				DataTableCHG(3832, BCHG) = "01"
				DataTableCHG(3832, BCHG) = RSet(DataTable(3832, BCHG), Len(DataTableCHG(3832, BCHG)))
				wk = DataTableCHG(3831, BCHG) & ":" & DataTableCHG(3832, BCHG)
				DataTableCHG(3831, BCHG) = "012345678"
				DataTableCHG(3831, BCHG) = RSet(wk, Len(DataTableCHG(3831, BCHG)))
				
				DataTableCHG(814, BCHG) = "01"
				' Slot 814 is the third row's first time, at column 82, in the three-row case.
				DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
				DataTableCHG(815, BCHG) = "01"
				DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))
				wk = DataTableCHG(814, BCHG) & ":" & DataTableCHG(815, BCHG)
				DataTableCHG(814, BCHG) = "012345678"
				DataTableCHG(814, BCHG) = RSet(wk, Len(DataTableCHG(814, BCHG)))
				
				DataTableCHG(883, BCHG) = "01"
				' Slot 883 is the third row's second time, at TAB(91).
				DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
				DataTableCHG(884, BCHG) = "01"
				DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))
				wk = DataTableCHG(883, BCHG) & ":" & DataTableCHG(884, BCHG)
				DataTableCHG(883, BCHG) = "012345678"
				DataTableCHG(883, BCHG) = RSet(wk, Len(DataTableCHG(883, BCHG)))
				
				DataTableCHG(3785, BCHG) = "01"
				' Slot 3785 is the third row's third time, in columns 100 to 108.
				DataTableCHG(3785, BCHG) = RSet(DataTable(3785, BCHG), Len(DataTableCHG(3785, BCHG)))
				DataTableCHG(3786, BCHG) = "01"
				DataTableCHG(3786, BCHG) = RSet(DataTable(3786, BCHG), Len(DataTableCHG(3786, BCHG)))
				wk = DataTableCHG(3785, BCHG) & ":" & DataTableCHG(3786, BCHG)
				DataTableCHG(3785, BCHG) = "012345678"
				DataTableCHG(3785, BCHG) = RSet(wk, Len(DataTableCHG(3785, BCHG)))
				
				DataTableCHG(3787, BCHG) = "01"
				' Slot 3787 is the third row's fifth time, at TAB(118).
				DataTableCHG(3787, BCHG) = RSet(DataTable(3787, BCHG), Len(DataTableCHG(3787, BCHG)))
				DataTableCHG(3788, BCHG) = "01"
				DataTableCHG(3788, BCHG) = RSet(DataTable(3788, BCHG), Len(DataTableCHG(3788, BCHG)))
				wk = DataTableCHG(3787, BCHG) & ":" & DataTableCHG(3788, BCHG)
				DataTableCHG(3787, BCHG) = "012345678"
				DataTableCHG(3787, BCHG) = RSet(wk, Len(DataTableCHG(3787, BCHG)))
				
				DataTableCHG(3833, BCHG) = "01"
				' Slot 3833 is the third row's fourth time, at TAB(109).
				DataTableCHG(3833, BCHG) = RSet(DataTable(3833, BCHG), Len(DataTableCHG(3833, BCHG)))
				DataTableCHG(3834, BCHG) = "01"
				DataTableCHG(3834, BCHG) = RSet(DataTable(3834, BCHG), Len(DataTableCHG(3834, BCHG)))
				wk = DataTableCHG(3833, BCHG) & ":" & DataTableCHG(3834, BCHG)
				DataTableCHG(3833, BCHG) = "012345678"
				DataTableCHG(3833, BCHG) = RSet(wk, Len(DataTableCHG(3833, BCHG)))
				
				DataTableCHG(3835, BCHG) = "01"
				' Slot 3835 ends the third row, in columns 127 to 135.
				DataTableCHG(3835, BCHG) = RSet(DataTable(3835, BCHG), Len(DataTableCHG(3835, BCHG)))
				DataTableCHG(3836, BCHG) = "01"
				DataTableCHG(3836, BCHG) = RSet(DataTable(3836, BCHG), Len(DataTableCHG(3836, BCHG)))
				wk = DataTableCHG(3835, BCHG) & ":" & DataTableCHG(3836, BCHG)
				DataTableCHG(3835, BCHG) = "012345678"
				DataTableCHG(3835, BCHG) = RSet(wk, Len(DataTableCHG(3835, BCHG)))
				
				DataTableCHG(821, BCHG) = "01"
				' The pairs from here through 3843 are not among the slots passed to any PrintLine
				' in this method. Their formatted values stay in DataTableCHG column BCHG once the
				' method returns, in the same nine-wide hour:minute form.
				DataTableCHG(821, BCHG) = RSet(DataTable(821, BCHG), Len(DataTableCHG(821, BCHG)))
				DataTableCHG(822, BCHG) = "01"
				DataTableCHG(822, BCHG) = RSet(DataTable(822, BCHG), Len(DataTableCHG(822, BCHG)))
				wk = DataTableCHG(821, BCHG) & ":" & DataTableCHG(822, BCHG)
				DataTableCHG(821, BCHG) = "012345678"
				DataTableCHG(821, BCHG) = RSet(wk, Len(DataTableCHG(821, BCHG)))
				
				DataTableCHG(885, BCHG) = "01"
				' Worked example: hour "7" and minute "45" give " 7" and "45". These join to "
				' 7:45", which is padded to "     7:45".
				DataTableCHG(885, BCHG) = RSet(DataTable(885, BCHG), Len(DataTableCHG(885, BCHG)))
				DataTableCHG(886, BCHG) = "01"
				DataTableCHG(886, BCHG) = RSet(DataTable(886, BCHG), Len(DataTableCHG(886, BCHG)))
				wk = DataTableCHG(885, BCHG) & ":" & DataTableCHG(886, BCHG)
				DataTableCHG(885, BCHG) = "012345678"
				DataTableCHG(885, BCHG) = RSet(wk, Len(DataTableCHG(885, BCHG)))
				
				DataTableCHG(3789, BCHG) = "01"
				' An empty minute still pads to two spaces. Hour "8" with no minute therefore
				' gives " 8:  ", which is right-aligned in nine columns as "     8:  ".
				DataTableCHG(3789, BCHG) = RSet(DataTable(3789, BCHG), Len(DataTableCHG(3789, BCHG)))
				DataTableCHG(3790, BCHG) = "01"
				DataTableCHG(3790, BCHG) = RSet(DataTable(3790, BCHG), Len(DataTableCHG(3790, BCHG)))
				wk = DataTableCHG(3789, BCHG) & ":" & DataTableCHG(3790, BCHG)
				DataTableCHG(3789, BCHG) = "012345678"
				DataTableCHG(3789, BCHG) = RSet(wk, Len(DataTableCHG(3789, BCHG)))
				
				DataTableCHG(3791, BCHG) = "01"
				' Each template assignment overwrites the slot before RSet runs, and the width
				' comes from the template's length. A value left from a previous record therefore
				' has no effect on the new result.
				DataTableCHG(3791, BCHG) = RSet(DataTable(3791, BCHG), Len(DataTableCHG(3791, BCHG)))
				DataTableCHG(3792, BCHG) = "01"
				DataTableCHG(3792, BCHG) = RSet(DataTable(3792, BCHG), Len(DataTableCHG(3792, BCHG)))
				wk = DataTableCHG(3791, BCHG) & ":" & DataTableCHG(3792, BCHG)
				DataTableCHG(3791, BCHG) = "012345678"
				DataTableCHG(3791, BCHG) = RSet(wk, Len(DataTableCHG(3791, BCHG)))
				
				DataTableCHG(3837, BCHG) = "01"
				' Every block reads its input from DataTable, wk or a literal, and writes only to
				' DataTableCHG. Calling this method twice for the same record therefore produces
				' the same strings.
				DataTableCHG(3837, BCHG) = RSet(DataTable(3837, BCHG), Len(DataTableCHG(3837, BCHG)))
				DataTableCHG(3838, BCHG) = "01"
				DataTableCHG(3838, BCHG) = RSet(DataTable(3838, BCHG), Len(DataTableCHG(3838, BCHG)))
				wk = DataTableCHG(3837, BCHG) & ":" & DataTableCHG(3838, BCHG)
				DataTableCHG(3837, BCHG) = "012345678"
				DataTableCHG(3837, BCHG) = RSet(wk, Len(DataTableCHG(3837, BCHG)))
				
				DataTableCHG(3839, BCHG) = "01"
				' If a slot holds a number rather than a string, Option Strict Off lets it convert
				' on the way into RSet. A number 9 and a string "9" both give " 9".
				DataTableCHG(3839, BCHG) = RSet(DataTable(3839, BCHG), Len(DataTableCHG(3839, BCHG)))
				DataTableCHG(3840, BCHG) = "01"
				DataTableCHG(3840, BCHG) = RSet(DataTable(3840, BCHG), Len(DataTableCHG(3840, BCHG)))
				wk = DataTableCHG(3839, BCHG) & ":" & DataTableCHG(3840, BCHG)
				DataTableCHG(3839, BCHG) = "012345678"
				DataTableCHG(3839, BCHG) = RSet(wk, Len(DataTableCHG(3839, BCHG)))
				
				DataTableCHG(828, BCHG) = "01"
				' Hour "10" and minute "0" give "10" and " 0". These join to "10: 0", which is
				' padded to "    10: 0".
				DataTableCHG(828, BCHG) = RSet(DataTable(828, BCHG), Len(DataTableCHG(828, BCHG)))
				DataTableCHG(829, BCHG) = "01"
				DataTableCHG(829, BCHG) = RSet(DataTable(829, BCHG), Len(DataTableCHG(829, BCHG)))
				wk = DataTableCHG(828, BCHG) & ":" & DataTableCHG(829, BCHG)
				DataTableCHG(828, BCHG) = "012345678"
				DataTableCHG(828, BCHG) = RSet(wk, Len(DataTableCHG(828, BCHG)))
				
				DataTableCHG(887, BCHG) = "01"
				DataTableCHG(887, BCHG) = RSet(DataTable(887, BCHG), Len(DataTableCHG(887, BCHG)))
				DataTableCHG(888, BCHG) = "01"
				DataTableCHG(888, BCHG) = RSet(DataTable(888, BCHG), Len(DataTableCHG(888, BCHG)))
				wk = DataTableCHG(887, BCHG) & ":" & DataTableCHG(888, BCHG)
				DataTableCHG(887, BCHG) = "012345678"
				DataTableCHG(887, BCHG) = RSet(wk, Len(DataTableCHG(887, BCHG)))
				
				DataTableCHG(3793, BCHG) = "01"
				' RSet does not trim or reinterpret digits. Hour "00" and minute "00" keep both
				' zeros and give "    00:00".
				DataTableCHG(3793, BCHG) = RSet(DataTable(3793, BCHG), Len(DataTableCHG(3793, BCHG)))
				DataTableCHG(3794, BCHG) = "01"
				DataTableCHG(3794, BCHG) = RSet(DataTable(3794, BCHG), Len(DataTableCHG(3794, BCHG)))
				wk = DataTableCHG(3793, BCHG) & ":" & DataTableCHG(3794, BCHG)
				DataTableCHG(3793, BCHG) = "012345678"
				DataTableCHG(3793, BCHG) = RSet(wk, Len(DataTableCHG(3793, BCHG)))
				
				DataTableCHG(3795, BCHG) = "01"
				DataTableCHG(3795, BCHG) = RSet(DataTable(3795, BCHG), Len(DataTableCHG(3795, BCHG)))
				DataTableCHG(3796, BCHG) = "01"
				DataTableCHG(3796, BCHG) = RSet(DataTable(3796, BCHG), Len(DataTableCHG(3796, BCHG)))
				wk = DataTableCHG(3795, BCHG) & ":" & DataTableCHG(3796, BCHG)
				DataTableCHG(3795, BCHG) = "012345678"
				DataTableCHG(3795, BCHG) = RSet(wk, Len(DataTableCHG(3795, BCHG)))
				
				DataTableCHG(3841, BCHG) = "01"
				DataTableCHG(3841, BCHG) = RSet(DataTable(3841, BCHG), Len(DataTableCHG(3841, BCHG)))
				DataTableCHG(3842, BCHG) = "01"
				DataTableCHG(3842, BCHG) = RSet(DataTable(3842, BCHG), Len(DataTableCHG(3842, BCHG)))
				wk = DataTableCHG(3841, BCHG) & ":" & DataTableCHG(3842, BCHG)
				DataTableCHG(3841, BCHG) = "012345678"
				DataTableCHG(3841, BCHG) = RSet(wk, Len(DataTableCHG(3841, BCHG)))
				
				DataTableCHG(3843, BCHG) = "01"
				' This is the last pair formatted in the one-row case. The single line printed
				' next uses only the first row's slots.
				DataTableCHG(3843, BCHG) = RSet(DataTable(3843, BCHG), Len(DataTableCHG(3843, BCHG)))
				DataTableCHG(3844, BCHG) = "01"
				DataTableCHG(3844, BCHG) = RSet(DataTable(3844, BCHG), Len(DataTableCHG(3844, BCHG)))
				wk = DataTableCHG(3843, BCHG) & ":" & DataTableCHG(3844, BCHG)
				DataTableCHG(3843, BCHG) = "012345678"
				DataTableCHG(3843, BCHG) = RSet(wk, Len(DataTableCHG(3843, BCHG)))
				
				' Column layout: 795 in columns 1–10, 796 in 11–12, 797 in 18–26, 798 in 27–35,
				' 799 in 36–44, then the six 9-wide times from column 82 at 9-column steps. Each
				' width ends just before the next tab stop. If a field is widened past its stop,
				' TAB moves the next value to that column on the following line, which breaks the
				' row.
				PrintLine(1, DataTableCHG(795, BCHG), TAB(11), DataTableCHG(796, BCHG), TAB(18), DataTableCHG(797, BCHG), TAB(27), DataTableCHG(798, BCHG), TAB(36), DataTableCHG(799, BCHG), TAB(82), DataTableCHG(800, BCHG), TAB(91), DataTableCHG(879, BCHG), TAB(100), DataTableCHG(3778, BCHG), TAB(109), DataTableCHG(3825, BCHG), TAB(118), DataTableCHG(3780, BCHG), TAB(127), DataTableCHG(3827, BCHG))
			' The two-row case repeats the first row's preparation exactly. It then adds the
			' second row's fields from slots 802–806.
			Case "2"
				' Because the case body builds row one again in full, the first printed line is
				' the same whether the record has one, two or three rows.
				DataTableCHG(795, BCHG) = "0123456789"
				DataTableCHG(795, BCHG) = RSet(DataTable(795, BCHG), Len(DataTableCHG(795, BCHG)))
				DataTableCHG(796, BCHG) = "01"
				DataTableCHG(796, BCHG) = RSet(17, Len(DataTableCHG(796, BCHG)))
				DataTableCHG(797, BCHG) = "012345678"
				DataTableCHG(797, BCHG) = RSet(DataTable(797, BCHG), Len(DataTableCHG(797, BCHG)))
				DataTableCHG(798, BCHG) = "012345678"
				DataTableCHG(798, BCHG) = RSet(DataTable(798, BCHG), Len(DataTableCHG(798, BCHG)))
				DataTableCHG(799, BCHG) = "012345678"
				DataTableCHG(799, BCHG) = RSet(DataTable(799, BCHG), Len(DataTableCHG(799, BCHG)))
				DataTableCHG(800, BCHG) = "01"
				DataTableCHG(800, BCHG) = RSet(DataTable(800, BCHG), Len(DataTableCHG(800, BCHG)))
				DataTableCHG(801, BCHG) = "01"
				DataTableCHG(801, BCHG) = RSet(DataTable(801, BCHG), Len(DataTableCHG(801, BCHG)))
				wk = DataTableCHG(800, BCHG) & ":" & DataTableCHG(801, BCHG)
				DataTableCHG(800, BCHG) = "012345678"
				DataTableCHG(800, BCHG) = RSet(wk, Len(DataTableCHG(800, BCHG)))
				
				DataTableCHG(879, BCHG) = "01"
				DataTableCHG(879, BCHG) = RSet(DataTable(879, BCHG), Len(DataTableCHG(879, BCHG)))
				DataTableCHG(880, BCHG) = "01"
				DataTableCHG(880, BCHG) = RSet(DataTable(880, BCHG), Len(DataTableCHG(880, BCHG)))
				wk = DataTableCHG(879, BCHG) & ":" & DataTableCHG(880, BCHG)
				DataTableCHG(879, BCHG) = "012345678"
				DataTableCHG(879, BCHG) = RSet(wk, Len(DataTableCHG(879, BCHG)))
				
				' The second row uses the same widths as the first. Slots 802–806 mirror 795–799,
				' so they print in the same columns.
				DataTableCHG(802, BCHG) = "0123456789"
				' A second-row value of twelve characters prints as its first ten, just as it
				' would in slot 795.
				DataTableCHG(802, BCHG) = RSet(DataTable(802, BCHG), Len(DataTableCHG(802, BCHG)))
				DataTableCHG(803, BCHG) = "01"
				' The second row also gets the literal 17 in its two-column field, not a table
				' value.
				DataTableCHG(803, BCHG) = RSet(17, Len(DataTableCHG(803, BCHG)))
				DataTableCHG(804, BCHG) = "012345678"
				' Slots 804 to 806 mirror 797 to 799. They print in columns 18 to 44 of the second
				' row.
				DataTableCHG(804, BCHG) = RSet(DataTable(804, BCHG), Len(DataTableCHG(804, BCHG)))
				DataTableCHG(805, BCHG) = "012345678"
				DataTableCHG(805, BCHG) = RSet(DataTable(805, BCHG), Len(DataTableCHG(805, BCHG)))
				DataTableCHG(806, BCHG) = "012345678"
				DataTableCHG(806, BCHG) = RSet(DataTable(806, BCHG), Len(DataTableCHG(806, BCHG)))
				
				' Time formatting picks up after the second row's leading fields. In this case no
				' block reads a slot that another block writes, so these groups could run in any
				' order without changing the output.
				DataTableCHG(3778, BCHG) = "01"
				DataTableCHG(3778, BCHG) = RSet(DataTable(3778, BCHG), Len(DataTableCHG(3778, BCHG)))
				DataTableCHG(3779, BCHG) = "01"
				DataTableCHG(3779, BCHG) = RSet(DataTable(3779, BCHG), Len(DataTableCHG(3779, BCHG)))
				wk = DataTableCHG(3778, BCHG) & ":" & DataTableCHG(3779, BCHG)
				DataTableCHG(3778, BCHG) = "012345678"
				DataTableCHG(3778, BCHG) = RSet(wk, Len(DataTableCHG(3778, BCHG)))
				
				' Slot 3780 again goes to the first row's fifth time column. Building it here
				' keeps the first line identical to the one-row output.
				DataTableCHG(3780, BCHG) = "01"
				DataTableCHG(3780, BCHG) = RSet(DataTable(3780, BCHG), Len(DataTableCHG(3780, BCHG)))
				DataTableCHG(3781, BCHG) = "01"
				DataTableCHG(3781, BCHG) = RSet(DataTable(3781, BCHG), Len(DataTableCHG(3781, BCHG)))
				wk = DataTableCHG(3780, BCHG) & ":" & DataTableCHG(3781, BCHG)
				DataTableCHG(3780, BCHG) = "012345678"
				DataTableCHG(3780, BCHG) = RSet(wk, Len(DataTableCHG(3780, BCHG)))
				
				DataTableCHG(3825, BCHG) = "01"
				DataTableCHG(3825, BCHG) = RSet(DataTable(3825, BCHG), Len(DataTableCHG(3825, BCHG)))
				DataTableCHG(3826, BCHG) = "01"
				DataTableCHG(3826, BCHG) = RSet(DataTable(3826, BCHG), Len(DataTableCHG(3826, BCHG)))
				wk = DataTableCHG(3825, BCHG) & ":" & DataTableCHG(3826, BCHG)
				DataTableCHG(3825, BCHG) = "012345678"
				DataTableCHG(3825, BCHG) = RSet(wk, Len(DataTableCHG(3825, BCHG)))
				
				DataTableCHG(3827, BCHG) = "01"
				DataTableCHG(3827, BCHG) = RSet(DataTable(3827, BCHG), Len(DataTableCHG(3827, BCHG)))
				DataTableCHG(3828, BCHG) = "01"
				DataTableCHG(3828, BCHG) = RSet(DataTable(3828, BCHG), Len(DataTableCHG(3828, BCHG)))
				wk = DataTableCHG(3827, BCHG) & ":" & DataTableCHG(3828, BCHG)
				DataTableCHG(3827, BCHG) = "012345678"
				DataTableCHG(3827, BCHG) = RSet(wk, Len(DataTableCHG(3827, BCHG)))
				
				' Slot 807 is printed in this case as the second row's first time, at column 82.
				DataTableCHG(807, BCHG) = "01"
				DataTableCHG(807, BCHG) = RSet(DataTable(807, BCHG), Len(DataTableCHG(807, BCHG)))
				DataTableCHG(808, BCHG) = "01"
				DataTableCHG(808, BCHG) = RSet(DataTable(808, BCHG), Len(DataTableCHG(808, BCHG)))
				wk = DataTableCHG(807, BCHG) & ":" & DataTableCHG(808, BCHG)
				DataTableCHG(807, BCHG) = "012345678"
				DataTableCHG(807, BCHG) = RSet(wk, Len(DataTableCHG(807, BCHG)))
				
				DataTableCHG(881, BCHG) = "01"
				DataTableCHG(881, BCHG) = RSet(DataTable(881, BCHG), Len(DataTableCHG(881, BCHG)))
				DataTableCHG(882, BCHG) = "01"
				DataTableCHG(882, BCHG) = RSet(DataTable(882, BCHG), Len(DataTableCHG(882, BCHG)))
				wk = DataTableCHG(881, BCHG) & ":" & DataTableCHG(882, BCHG)
				DataTableCHG(881, BCHG) = "012345678"
				DataTableCHG(881, BCHG) = RSet(wk, Len(DataTableCHG(881, BCHG)))
				
				DataTableCHG(3782, BCHG) = "01"
				DataTableCHG(3782, BCHG) = RSet(DataTable(3782, BCHG), Len(DataTableCHG(3782, BCHG)))
				DataTableCHG(3783, BCHG) = "01"
				DataTableCHG(3783, BCHG) = RSet(DataTable(3783, BCHG), Len(DataTableCHG(3783, BCHG)))
				wk = DataTableCHG(3782, BCHG) & ":" & DataTableCHG(3783, BCHG)
				DataTableCHG(3782, BCHG) = "012345678"
				DataTableCHG(3782, BCHG) = RSet(wk, Len(DataTableCHG(3782, BCHG)))
				
				DataTableCHG(3784, BCHG) = "01"
				DataTableCHG(3784, BCHG) = RSet(DataTable(3784, BCHG), Len(DataTableCHG(3784, BCHG)))
				DataTableCHG(3873, BCHG) = "01"
				DataTableCHG(3873, BCHG) = RSet(DataTable(3873, BCHG), Len(DataTableCHG(3873, BCHG)))
				' As in the one-row case, the minute for 3784 comes from slot 3873.
				wk = DataTableCHG(3784, BCHG) & ":" & DataTableCHG(3873, BCHG)
				DataTableCHG(3784, BCHG) = "012345678"
				DataTableCHG(3784, BCHG) = RSet(wk, Len(DataTableCHG(3784, BCHG)))
				
				' Slot 3829 is printed on the second line at TAB(109), directly under the first
				' row's 3825.
				DataTableCHG(3829, BCHG) = "01"
				DataTableCHG(3829, BCHG) = RSet(DataTable(3829, BCHG), Len(DataTableCHG(3829, BCHG)))
				DataTableCHG(3830, BCHG) = "01"
				DataTableCHG(3830, BCHG) = RSet(DataTable(3830, BCHG), Len(DataTableCHG(3830, BCHG)))
				wk = DataTableCHG(3829, BCHG) & ":" & DataTableCHG(3830, BCHG)
				DataTableCHG(3829, BCHG) = "012345678"
				DataTableCHG(3829, BCHG) = RSet(wk, Len(DataTableCHG(3829, BCHG)))
				
				DataTableCHG(3831, BCHG) = "01"
				DataTableCHG(3831, BCHG) = RSet(DataTable(3831, BCHG), Len(DataTableCHG(3831, BCHG)))
				DataTableCHG(3832, BCHG) = "01"
				DataTableCHG(3832, BCHG) = RSet(DataTable(3832, BCHG), Len(DataTableCHG(3832, BCHG)))
				wk = DataTableCHG(3831, BCHG) & ":" & DataTableCHG(3832, BCHG)
				DataTableCHG(3831, BCHG) = "012345678"
				DataTableCHG(3831, BCHG) = RSet(wk, Len(DataTableCHG(3831, BCHG)))
				
				' Slots 814 and 883 are formatted here even though the two-row case prints only
				' two lines. The joined times they get are left in DataTableCHG.
				DataTableCHG(814, BCHG) = "01"
				DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
				DataTableCHG(815, BCHG) = "01"
				DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))
				wk = DataTableCHG(814, BCHG) & ":" & DataTableCHG(815, BCHG)
				DataTableCHG(814, BCHG) = "012345678"
				DataTableCHG(814, BCHG) = RSet(wk, Len(DataTableCHG(814, BCHG)))
				
				DataTableCHG(883, BCHG) = "01"
				DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
				DataTableCHG(884, BCHG) = "01"
				DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))
				wk = DataTableCHG(883, BCHG) & ":" & DataTableCHG(884, BCHG)
				DataTableCHG(883, BCHG) = "012345678"
				DataTableCHG(883, BCHG) = RSet(wk, Len(DataTableCHG(883, BCHG)))
				
				DataTableCHG(3785, BCHG) = "01"
				DataTableCHG(3785, BCHG) = RSet(DataTable(3785, BCHG), Len(DataTableCHG(3785, BCHG)))
				DataTableCHG(3786, BCHG) = "01"
				DataTableCHG(3786, BCHG) = RSet(DataTable(3786, BCHG), Len(DataTableCHG(3786, BCHG)))
				wk = DataTableCHG(3785, BCHG) & ":" & DataTableCHG(3786, BCHG)
				DataTableCHG(3785, BCHG) = "012345678"
				DataTableCHG(3785, BCHG) = RSet(wk, Len(DataTableCHG(3785, BCHG)))
				
				DataTableCHG(3787, BCHG) = "01"
				DataTableCHG(3787, BCHG) = RSet(DataTable(3787, BCHG), Len(DataTableCHG(3787, BCHG)))
				DataTableCHG(3788, BCHG) = "01"
				DataTableCHG(3788, BCHG) = RSet(DataTable(3788, BCHG), Len(DataTableCHG(3788, BCHG)))
				wk = DataTableCHG(3787, BCHG) & ":" & DataTableCHG(3788, BCHG)
				DataTableCHG(3787, BCHG) = "012345678"
				DataTableCHG(3787, BCHG) = RSet(wk, Len(DataTableCHG(3787, BCHG)))
				
				DataTableCHG(3833, BCHG) = "01"
				DataTableCHG(3833, BCHG) = RSet(DataTable(3833, BCHG), Len(DataTableCHG(3833, BCHG)))
				DataTableCHG(3834, BCHG) = "01"
				DataTableCHG(3834, BCHG) = RSet(DataTable(3834, BCHG), Len(DataTableCHG(3834, BCHG)))
				wk = DataTableCHG(3833, BCHG) & ":" & DataTableCHG(3834, BCHG)
				DataTableCHG(3833, BCHG) = "012345678"
				DataTableCHG(3833, BCHG) = RSet(wk, Len(DataTableCHG(3833, BCHG)))
				
				DataTableCHG(3835, BCHG) = "01"
				DataTableCHG(3835, BCHG) = RSet(DataTable(3835, BCHG), Len(DataTableCHG(3835, BCHG)))
				DataTableCHG(3836, BCHG) = "01"
				DataTableCHG(3836, BCHG) = RSet(DataTable(3836, BCHG), Len(DataTableCHG(3836, BCHG)))
				wk = DataTableCHG(3835, BCHG) & ":" & DataTableCHG(3836, BCHG)
				DataTableCHG(3835, BCHG) = "012345678"
				DataTableCHG(3835, BCHG) = RSet(wk, Len(DataTableCHG(3835, BCHG)))
				
				DataTableCHG(821, BCHG) = "01"
				DataTableCHG(821, BCHG) = RSet(DataTable(821, BCHG), Len(DataTableCHG(821, BCHG)))
				DataTableCHG(822, BCHG) = "01"
				DataTableCHG(822, BCHG) = RSet(DataTable(822, BCHG), Len(DataTableCHG(822, BCHG)))
				wk = DataTableCHG(821, BCHG) & ":" & DataTableCHG(822, BCHG)
				DataTableCHG(821, BCHG) = "012345678"
				DataTableCHG(821, BCHG) = RSet(wk, Len(DataTableCHG(821, BCHG)))
				
				DataTableCHG(885, BCHG) = "01"
				DataTableCHG(885, BCHG) = RSet(DataTable(885, BCHG), Len(DataTableCHG(885, BCHG)))
				DataTableCHG(886, BCHG) = "01"
				DataTableCHG(886, BCHG) = RSet(DataTable(886, BCHG), Len(DataTableCHG(886, BCHG)))
				wk = DataTableCHG(885, BCHG) & ":" & DataTableCHG(886, BCHG)
				DataTableCHG(885, BCHG) = "012345678"
				DataTableCHG(885, BCHG) = RSet(wk, Len(DataTableCHG(885, BCHG)))
				
				DataTableCHG(3789, BCHG) = "01"
				DataTableCHG(3789, BCHG) = RSet(DataTable(3789, BCHG), Len(DataTableCHG(3789, BCHG)))
				DataTableCHG(3790, BCHG) = "01"
				DataTableCHG(3790, BCHG) = RSet(DataTable(3790, BCHG), Len(DataTableCHG(3790, BCHG)))
				wk = DataTableCHG(3789, BCHG) & ":" & DataTableCHG(3790, BCHG)
				DataTableCHG(3789, BCHG) = "012345678"
				DataTableCHG(3789, BCHG) = RSet(wk, Len(DataTableCHG(3789, BCHG)))
				
				DataTableCHG(3791, BCHG) = "01"
				DataTableCHG(3791, BCHG) = RSet(DataTable(3791, BCHG), Len(DataTableCHG(3791, BCHG)))
				DataTableCHG(3792, BCHG) = "01"
				DataTableCHG(3792, BCHG) = RSet(DataTable(3792, BCHG), Len(DataTableCHG(3792, BCHG)))
				wk = DataTableCHG(3791, BCHG) & ":" & DataTableCHG(3792, BCHG)
				DataTableCHG(3791, BCHG) = "012345678"
				DataTableCHG(3791, BCHG) = RSet(wk, Len(DataTableCHG(3791, BCHG)))
				
				DataTableCHG(3837, BCHG) = "01"
				DataTableCHG(3837, BCHG) = RSet(DataTable(3837, BCHG), Len(DataTableCHG(3837, BCHG)))
				DataTableCHG(3838, BCHG) = "01"
				DataTableCHG(3838, BCHG) = RSet(DataTable(3838, BCHG), Len(DataTableCHG(3838, BCHG)))
				wk = DataTableCHG(3837, BCHG) & ":" & DataTableCHG(3838, BCHG)
				DataTableCHG(3837, BCHG) = "012345678"
				DataTableCHG(3837, BCHG) = RSet(wk, Len(DataTableCHG(3837, BCHG)))
				
				DataTableCHG(3839, BCHG) = "01"
				DataTableCHG(3839, BCHG) = RSet(DataTable(3839, BCHG), Len(DataTableCHG(3839, BCHG)))
				DataTableCHG(3840, BCHG) = "01"
				DataTableCHG(3840, BCHG) = RSet(DataTable(3840, BCHG), Len(DataTableCHG(3840, BCHG)))
				wk = DataTableCHG(3839, BCHG) & ":" & DataTableCHG(3840, BCHG)
				DataTableCHG(3839, BCHG) = "012345678"
				DataTableCHG(3839, BCHG) = RSet(wk, Len(DataTableCHG(3839, BCHG)))
				
				DataTableCHG(828, BCHG) = "01"
				DataTableCHG(828, BCHG) = RSet(DataTable(828, BCHG), Len(DataTableCHG(828, BCHG)))
				DataTableCHG(829, BCHG) = "01"
				DataTableCHG(829, BCHG) = RSet(DataTable(829, BCHG), Len(DataTableCHG(829, BCHG)))
				wk = DataTableCHG(828, BCHG) & ":" & DataTableCHG(829, BCHG)
				DataTableCHG(828, BCHG) = "012345678"
				DataTableCHG(828, BCHG) = RSet(wk, Len(DataTableCHG(828, BCHG)))
				
				DataTableCHG(887, BCHG) = "01"
				DataTableCHG(887, BCHG) = RSet(DataTable(887, BCHG), Len(DataTableCHG(887, BCHG)))
				DataTableCHG(888, BCHG) = "01"
				DataTableCHG(888, BCHG) = RSet(DataTable(888, BCHG), Len(DataTableCHG(888, BCHG)))
				wk = DataTableCHG(887, BCHG) & ":" & DataTableCHG(888, BCHG)
				DataTableCHG(887, BCHG) = "012345678"
				DataTableCHG(887, BCHG) = RSet(wk, Len(DataTableCHG(887, BCHG)))
				
				DataTableCHG(3793, BCHG) = "01"
				DataTableCHG(3793, BCHG) = RSet(DataTable(3793, BCHG), Len(DataTableCHG(3793, BCHG)))
				DataTableCHG(3794, BCHG) = "01"
				DataTableCHG(3794, BCHG) = RSet(DataTable(3794, BCHG), Len(DataTableCHG(3794, BCHG)))
				wk = DataTableCHG(3793, BCHG) & ":" & DataTableCHG(3794, BCHG)
				DataTableCHG(3793, BCHG) = "012345678"
				DataTableCHG(3793, BCHG) = RSet(wk, Len(DataTableCHG(3793, BCHG)))
				
				DataTableCHG(3795, BCHG) = "01"
				DataTableCHG(3795, BCHG) = RSet(DataTable(3795, BCHG), Len(DataTableCHG(3795, BCHG)))
				DataTableCHG(3796, BCHG) = "01"
				DataTableCHG(3796, BCHG) = RSet(DataTable(3796, BCHG), Len(DataTableCHG(3796, BCHG)))
				wk = DataTableCHG(3795, BCHG) & ":" & DataTableCHG(3796, BCHG)
				DataTableCHG(3795, BCHG) = "012345678"
				DataTableCHG(3795, BCHG) = RSet(wk, Len(DataTableCHG(3795, BCHG)))
				
				DataTableCHG(3841, BCHG) = "01"
				DataTableCHG(3841, BCHG) = RSet(DataTable(3841, BCHG), Len(DataTableCHG(3841, BCHG)))
				DataTableCHG(3842, BCHG) = "01"
				DataTableCHG(3842, BCHG) = RSet(DataTable(3842, BCHG), Len(DataTableCHG(3842, BCHG)))
				wk = DataTableCHG(3841, BCHG) & ":" & DataTableCHG(3842, BCHG)
				DataTableCHG(3841, BCHG) = "012345678"
				DataTableCHG(3841, BCHG) = RSet(wk, Len(DataTableCHG(3841, BCHG)))
				
				' This is the last pair before the two PrintLine calls. By this point every slot
				' the two lines print has been filled.
				DataTableCHG(3843, BCHG) = "01"
				DataTableCHG(3843, BCHG) = RSet(DataTable(3843, BCHG), Len(DataTableCHG(3843, BCHG)))
				DataTableCHG(3844, BCHG) = "01"
				DataTableCHG(3844, BCHG) = RSet(DataTable(3844, BCHG), Len(DataTableCHG(3844, BCHG)))
				wk = DataTableCHG(3843, BCHG) & ":" & DataTableCHG(3844, BCHG)
				DataTableCHG(3843, BCHG) = "012345678"
				DataTableCHG(3843, BCHG) = RSet(wk, Len(DataTableCHG(3843, BCHG)))
				
				' The first row is printed the same way as in the one-row case. Both lines write
				' to file number 1, in this order.
				PrintLine(1, DataTableCHG(795, BCHG), TAB(11), DataTableCHG(796, BCHG), TAB(18), DataTableCHG(797, BCHG), TAB(27), DataTableCHG(798, BCHG), TAB(36), DataTableCHG(799, BCHG), TAB(82), DataTableCHG(800, BCHG), TAB(91), DataTableCHG(879, BCHG), TAB(100), DataTableCHG(3778, BCHG), TAB(109), DataTableCHG(3825, BCHG), TAB(118), DataTableCHG(3780, BCHG), TAB(127), DataTableCHG(3827, BCHG))
				' The second row uses the same tab stops as the first, so its values sit directly
				' under the first row's. Its times come from slots 807, 881, 3782, 3829, 3784 and
				' 3831.
				PrintLine(1, DataTableCHG(802, BCHG), TAB(11), DataTableCHG(803, BCHG), TAB(18), DataTableCHG(804, BCHG), TAB(27), DataTableCHG(805, BCHG), TAB(36), DataTableCHG(806, BCHG), TAB(82), DataTableCHG(807, BCHG), TAB(91), DataTableCHG(881, BCHG), TAB(100), DataTableCHG(3782, BCHG), TAB(109), DataTableCHG(3829, BCHG), TAB(118), DataTableCHG(3784, BCHG), TAB(127), DataTableCHG(3831, BCHG))
			' The three-row case prepares the first two rows as before. It adds the third row's
			' fields from slots 809–813, with 17 in its fixed field.
			Case "3"
				' Row one is rebuilt exactly as in the other cases, so its printed line does not
				' depend on how many rows follow.
				DataTableCHG(795, BCHG) = "0123456789"
				DataTableCHG(795, BCHG) = RSet(DataTable(795, BCHG), Len(DataTableCHG(795, BCHG)))
				DataTableCHG(796, BCHG) = "01"
				DataTableCHG(796, BCHG) = RSet(17, Len(DataTableCHG(796, BCHG)))
				DataTableCHG(797, BCHG) = "012345678"
				DataTableCHG(797, BCHG) = RSet(DataTable(797, BCHG), Len(DataTableCHG(797, BCHG)))
				DataTableCHG(798, BCHG) = "012345678"
				DataTableCHG(798, BCHG) = RSet(DataTable(798, BCHG), Len(DataTableCHG(798, BCHG)))
				DataTableCHG(799, BCHG) = "012345678"
				DataTableCHG(799, BCHG) = RSet(DataTable(799, BCHG), Len(DataTableCHG(799, BCHG)))
				
				DataTableCHG(800, BCHG) = "01"
				DataTableCHG(800, BCHG) = RSet(DataTable(800, BCHG), Len(DataTableCHG(800, BCHG)))
				DataTableCHG(801, BCHG) = "01"
				DataTableCHG(801, BCHG) = RSet(DataTable(801, BCHG), Len(DataTableCHG(801, BCHG)))
				wk = DataTableCHG(800, BCHG) & ":" & DataTableCHG(801, BCHG)
				DataTableCHG(800, BCHG) = "012345678"
				DataTableCHG(800, BCHG) = RSet(wk, Len(DataTableCHG(800, BCHG)))
				
				DataTableCHG(879, BCHG) = "01"
				DataTableCHG(879, BCHG) = RSet(DataTable(879, BCHG), Len(DataTableCHG(879, BCHG)))
				DataTableCHG(880, BCHG) = "01"
				DataTableCHG(880, BCHG) = RSet(DataTable(880, BCHG), Len(DataTableCHG(880, BCHG)))
				wk = DataTableCHG(879, BCHG) & ":" & DataTableCHG(880, BCHG)
				DataTableCHG(879, BCHG) = "012345678"
				DataTableCHG(879, BCHG) = RSet(wk, Len(DataTableCHG(879, BCHG)))
				
				' The second row's leading fields are prepared here, before the third row's.
				' Nothing reads them until the printing at the end.
				DataTableCHG(802, BCHG) = "0123456789"
				DataTableCHG(802, BCHG) = RSet(DataTable(802, BCHG), Len(DataTableCHG(802, BCHG)))
				DataTableCHG(803, BCHG) = "01"
				DataTableCHG(803, BCHG) = RSet(17, Len(DataTableCHG(803, BCHG)))
				DataTableCHG(804, BCHG) = "012345678"
				DataTableCHG(804, BCHG) = RSet(DataTable(804, BCHG), Len(DataTableCHG(804, BCHG)))
				DataTableCHG(805, BCHG) = "012345678"
				DataTableCHG(805, BCHG) = RSet(DataTable(805, BCHG), Len(DataTableCHG(805, BCHG)))
				DataTableCHG(806, BCHG) = "012345678"
				DataTableCHG(806, BCHG) = RSet(DataTable(806, BCHG), Len(DataTableCHG(806, BCHG)))
				
				' The third row's leading fields mirror the first row's widths: 10, then 2, then
				' three fields of 9.
				DataTableCHG(809, BCHG) = "0123456789"
				DataTableCHG(809, BCHG) = RSet(DataTable(809, BCHG), Len(DataTableCHG(809, BCHG)))
				DataTableCHG(810, BCHG) = "01"
				' The third row also prints the literal 17 at column 11, so all three lines show
				' the same two characters there.
				DataTableCHG(810, BCHG) = RSet(17, Len(DataTableCHG(810, BCHG)))
				DataTableCHG(811, BCHG) = "012345678"
				DataTableCHG(811, BCHG) = RSet(DataTable(811, BCHG), Len(DataTableCHG(811, BCHG)))
				DataTableCHG(812, BCHG) = "012345678"
				DataTableCHG(812, BCHG) = RSet(DataTable(812, BCHG), Len(DataTableCHG(812, BCHG)))
				DataTableCHG(813, BCHG) = "012345678"
				DataTableCHG(813, BCHG) = RSet(DataTable(813, BCHG), Len(DataTableCHG(813, BCHG)))
				' Slots 814, 815, 883 and 884 are padded to width 9 here. The hour:minute blocks
				' further down run later and overwrite them. The third row therefore prints 814
				' and 883 as joined times, not as these values.
				DataTableCHG(814, BCHG) = "012345678"
				' This nine-wide value lasts only until the later block for the 814 pair. Moving
				' that block above this one would let this raw nine-wide value be the one printed
				' on the third row.
				DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
				DataTableCHG(815, BCHG) = "012345678"
				' Slot 815 is set nine wide here and then cut back to two columns by the 814 pair
				' below. After the method returns, it holds the two-wide minute.
				DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))
				
				DataTableCHG(883, BCHG) = "012345678"
				DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
				' Slot 884 goes through the same two steps as 815. It is nine wide here and
				' becomes two wide when the 883 pair is formatted.
				DataTableCHG(884, BCHG) = "012345678"
				DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))
				
				' The time pairs below run in the same order and with the same widths as in the
				' other cases. All three rows' times are ready before any line is printed.
				DataTableCHG(3778, BCHG) = "01"
				DataTableCHG(3778, BCHG) = RSet(DataTable(3778, BCHG), Len(DataTableCHG(3778, BCHG)))
				DataTableCHG(3779, BCHG) = "01"
				DataTableCHG(3779, BCHG) = RSet(DataTable(3779, BCHG), Len(DataTableCHG(3779, BCHG)))
				wk = DataTableCHG(3778, BCHG) & ":" & DataTableCHG(3779, BCHG)
				DataTableCHG(3778, BCHG) = "012345678"
				DataTableCHG(3778, BCHG) = RSet(wk, Len(DataTableCHG(3778, BCHG)))
				
				DataTableCHG(3780, BCHG) = "01"
				DataTableCHG(3780, BCHG) = RSet(DataTable(3780, BCHG), Len(DataTableCHG(3780, BCHG)))
				DataTableCHG(3781, BCHG) = "01"
				DataTableCHG(3781, BCHG) = RSet(DataTable(3781, BCHG), Len(DataTableCHG(3781, BCHG)))
				wk = DataTableCHG(3780, BCHG) & ":" & DataTableCHG(3781, BCHG)
				DataTableCHG(3780, BCHG) = "012345678"
				DataTableCHG(3780, BCHG) = RSet(wk, Len(DataTableCHG(3780, BCHG)))
				
				DataTableCHG(3825, BCHG) = "01"
				DataTableCHG(3825, BCHG) = RSet(DataTable(3825, BCHG), Len(DataTableCHG(3825, BCHG)))
				DataTableCHG(3826, BCHG) = "01"
				DataTableCHG(3826, BCHG) = RSet(DataTable(3826, BCHG), Len(DataTableCHG(3826, BCHG)))
				wk = DataTableCHG(3825, BCHG) & ":" & DataTableCHG(3826, BCHG)
				DataTableCHG(3825, BCHG) = "012345678"
				DataTableCHG(3825, BCHG) = RSet(wk, Len(DataTableCHG(3825, BCHG)))
				
				DataTableCHG(3827, BCHG) = "01"
				DataTableCHG(3827, BCHG) = RSet(DataTable(3827, BCHG), Len(DataTableCHG(3827, BCHG)))
				DataTableCHG(3828, BCHG) = "01"
				DataTableCHG(3828, BCHG) = RSet(DataTable(3828, BCHG), Len(DataTableCHG(3828, BCHG)))
				wk = DataTableCHG(3827, BCHG) & ":" & DataTableCHG(3828, BCHG)
				DataTableCHG(3827, BCHG) = "012345678"
				DataTableCHG(3827, BCHG) = RSet(wk, Len(DataTableCHG(3827, BCHG)))
				
				DataTableCHG(807, BCHG) = "01"
				DataTableCHG(807, BCHG) = RSet(DataTable(807, BCHG), Len(DataTableCHG(807, BCHG)))
				DataTableCHG(808, BCHG) = "01"
				DataTableCHG(808, BCHG) = RSet(DataTable(808, BCHG), Len(DataTableCHG(808, BCHG)))
				wk = DataTableCHG(807, BCHG) & ":" & DataTableCHG(808, BCHG)
				DataTableCHG(807, BCHG) = "012345678"
				DataTableCHG(807, BCHG) = RSet(wk, Len(DataTableCHG(807, BCHG)))
				
				DataTableCHG(881, BCHG) = "01"
				DataTableCHG(881, BCHG) = RSet(DataTable(881, BCHG), Len(DataTableCHG(881, BCHG)))
				DataTableCHG(882, BCHG) = "01"
				DataTableCHG(882, BCHG) = RSet(DataTable(882, BCHG), Len(DataTableCHG(882, BCHG)))
				wk = DataTableCHG(881, BCHG) & ":" & DataTableCHG(882, BCHG)
				DataTableCHG(881, BCHG) = "012345678"
				DataTableCHG(881, BCHG) = RSet(wk, Len(DataTableCHG(881, BCHG)))
				
				DataTableCHG(3782, BCHG) = "01"
				DataTableCHG(3782, BCHG) = RSet(DataTable(3782, BCHG), Len(DataTableCHG(3782, BCHG)))
				DataTableCHG(3783, BCHG) = "01"
				DataTableCHG(3783, BCHG) = RSet(DataTable(3783, BCHG), Len(DataTableCHG(3783, BCHG)))
				wk = DataTableCHG(3782, BCHG) & ":" & DataTableCHG(3783, BCHG)
				DataTableCHG(3782, BCHG) = "012345678"
				DataTableCHG(3782, BCHG) = RSet(wk, Len(DataTableCHG(3782, BCHG)))
				
				DataTableCHG(3784, BCHG) = "01"
				DataTableCHG(3784, BCHG) = RSet(DataTable(3784, BCHG), Len(DataTableCHG(3784, BCHG)))
				DataTableCHG(3873, BCHG) = "01"
				DataTableCHG(3873, BCHG) = RSet(DataTable(3873, BCHG), Len(DataTableCHG(3873, BCHG)))
				wk = DataTableCHG(3784, BCHG) & ":" & DataTableCHG(3873, BCHG)
				DataTableCHG(3784, BCHG) = "012345678"
				' In the three-row case this joined time prints on the second line at column 118,
				' below slot 3780.
				DataTableCHG(3784, BCHG) = RSet(wk, Len(DataTableCHG(3784, BCHG)))
				
				DataTableCHG(3829, BCHG) = "01"
				DataTableCHG(3829, BCHG) = RSet(DataTable(3829, BCHG), Len(DataTableCHG(3829, BCHG)))
				DataTableCHG(3830, BCHG) = "01"
				DataTableCHG(3830, BCHG) = RSet(DataTable(3830, BCHG), Len(DataTableCHG(3830, BCHG)))
				wk = DataTableCHG(3829, BCHG) & ":" & DataTableCHG(3830, BCHG)
				DataTableCHG(3829, BCHG) = "012345678"
				DataTableCHG(3829, BCHG) = RSet(wk, Len(DataTableCHG(3829, BCHG)))
				
				DataTableCHG(3831, BCHG) = "01"
				DataTableCHG(3831, BCHG) = RSet(DataTable(3831, BCHG), Len(DataTableCHG(3831, BCHG)))
				DataTableCHG(3832, BCHG) = "01"
				DataTableCHG(3832, BCHG) = RSet(DataTable(3832, BCHG), Len(DataTableCHG(3832, BCHG)))
				wk = DataTableCHG(3831, BCHG) & ":" & DataTableCHG(3832, BCHG)
				DataTableCHG(3831, BCHG) = "012345678"
				DataTableCHG(3831, BCHG) = RSet(wk, Len(DataTableCHG(3831, BCHG)))
				
				' These joined times replace the 9-wide values set above for 814 and 883. They are
				' the ones the third row prints.
				DataTableCHG(814, BCHG) = "01"
				' RSet reads from DataTable, not from the nine-wide copy made above, so that
				' earlier padding has no effect on the time built here. Reading the padded copy
				' instead would keep its leftmost two characters, which are two spaces for a short
				' value.
				DataTableCHG(814, BCHG) = RSet(DataTable(814, BCHG), Len(DataTableCHG(814, BCHG)))
				DataTableCHG(815, BCHG) = "01"
				DataTableCHG(815, BCHG) = RSet(DataTable(815, BCHG), Len(DataTableCHG(815, BCHG)))
				wk = DataTableCHG(814, BCHG) & ":" & DataTableCHG(815, BCHG)
				DataTableCHG(814, BCHG) = "012345678"
				DataTableCHG(814, BCHG) = RSet(wk, Len(DataTableCHG(814, BCHG)))
				
				DataTableCHG(883, BCHG) = "01"
				DataTableCHG(883, BCHG) = RSet(DataTable(883, BCHG), Len(DataTableCHG(883, BCHG)))
				DataTableCHG(884, BCHG) = "01"
				DataTableCHG(884, BCHG) = RSet(DataTable(884, BCHG), Len(DataTableCHG(884, BCHG)))
				wk = DataTableCHG(883, BCHG) & ":" & DataTableCHG(884, BCHG)
				DataTableCHG(883, BCHG) = "012345678"
				DataTableCHG(883, BCHG) = RSet(wk, Len(DataTableCHG(883, BCHG)))
				
				' Slot 3785 is the third row's third time. It is built after 814 and 883, but its
				' printed position depends only on the PrintLine arguments.
				DataTableCHG(3785, BCHG) = "01"
				DataTableCHG(3785, BCHG) = RSet(DataTable(3785, BCHG), Len(DataTableCHG(3785, BCHG)))
				DataTableCHG(3786, BCHG) = "01"
				DataTableCHG(3786, BCHG) = RSet(DataTable(3786, BCHG), Len(DataTableCHG(3786, BCHG)))
				wk = DataTableCHG(3785, BCHG) & ":" & DataTableCHG(3786, BCHG)
				DataTableCHG(3785, BCHG) = "012345678"
				DataTableCHG(3785, BCHG) = RSet(wk, Len(DataTableCHG(3785, BCHG)))
				
				DataTableCHG(3787, BCHG) = "01"
				DataTableCHG(3787, BCHG) = RSet(DataTable(3787, BCHG), Len(DataTableCHG(3787, BCHG)))
				DataTableCHG(3788, BCHG) = "01"
				DataTableCHG(3788, BCHG) = RSet(DataTable(3788, BCHG), Len(DataTableCHG(3788, BCHG)))
				wk = DataTableCHG(3787, BCHG) & ":" & DataTableCHG(3788, BCHG)
				DataTableCHG(3787, BCHG) = "012345678"
				DataTableCHG(3787, BCHG) = RSet(wk, Len(DataTableCHG(3787, BCHG)))
				
				DataTableCHG(3833, BCHG) = "01"
				DataTableCHG(3833, BCHG) = RSet(DataTable(3833, BCHG), Len(DataTableCHG(3833, BCHG)))
				DataTableCHG(3834, BCHG) = "01"
				DataTableCHG(3834, BCHG) = RSet(DataTable(3834, BCHG), Len(DataTableCHG(3834, BCHG)))
				wk = DataTableCHG(3833, BCHG) & ":" & DataTableCHG(3834, BCHG)
				DataTableCHG(3833, BCHG) = "012345678"
				DataTableCHG(3833, BCHG) = RSet(wk, Len(DataTableCHG(3833, BCHG)))
				
				DataTableCHG(3835, BCHG) = "01"
				DataTableCHG(3835, BCHG) = RSet(DataTable(3835, BCHG), Len(DataTableCHG(3835, BCHG)))
				DataTableCHG(3836, BCHG) = "01"
				DataTableCHG(3836, BCHG) = RSet(DataTable(3836, BCHG), Len(DataTableCHG(3836, BCHG)))
				wk = DataTableCHG(3835, BCHG) & ":" & DataTableCHG(3836, BCHG)
				DataTableCHG(3835, BCHG) = "012345678"
				DataTableCHG(3835, BCHG) = RSet(wk, Len(DataTableCHG(3835, BCHG)))
				
				' The remaining pairs through 3843 are formatted here too, although none of the
				' three printed lines uses them. They stay set in DataTableCHG.
				DataTableCHG(821, BCHG) = "01"
				DataTableCHG(821, BCHG) = RSet(DataTable(821, BCHG), Len(DataTableCHG(821, BCHG)))
				DataTableCHG(822, BCHG) = "01"
				DataTableCHG(822, BCHG) = RSet(DataTable(822, BCHG), Len(DataTableCHG(822, BCHG)))
				wk = DataTableCHG(821, BCHG) & ":" & DataTableCHG(822, BCHG)
				DataTableCHG(821, BCHG) = "012345678"
				DataTableCHG(821, BCHG) = RSet(wk, Len(DataTableCHG(821, BCHG)))
				
				DataTableCHG(885, BCHG) = "01"
				DataTableCHG(885, BCHG) = RSet(DataTable(885, BCHG), Len(DataTableCHG(885, BCHG)))
				DataTableCHG(886, BCHG) = "01"
				DataTableCHG(886, BCHG) = RSet(DataTable(886, BCHG), Len(DataTableCHG(886, BCHG)))
				wk = DataTableCHG(885, BCHG) & ":" & DataTableCHG(886, BCHG)
				DataTableCHG(885, BCHG) = "012345678"
				DataTableCHG(885, BCHG) = RSet(wk, Len(DataTableCHG(885, BCHG)))
				
				DataTableCHG(3789, BCHG) = "01"
				DataTableCHG(3789, BCHG) = RSet(DataTable(3789, BCHG), Len(DataTableCHG(3789, BCHG)))
				DataTableCHG(3790, BCHG) = "01"
				DataTableCHG(3790, BCHG) = RSet(DataTable(3790, BCHG), Len(DataTableCHG(3790, BCHG)))
				wk = DataTableCHG(3789, BCHG) & ":" & DataTableCHG(3790, BCHG)
				DataTableCHG(3789, BCHG) = "012345678"
				DataTableCHG(3789, BCHG) = RSet(wk, Len(DataTableCHG(3789, BCHG)))
				
				DataTableCHG(3791, BCHG) = "01"
				DataTableCHG(3791, BCHG) = RSet(DataTable(3791, BCHG), Len(DataTableCHG(3791, BCHG)))
				DataTableCHG(3792, BCHG) = "01"
				DataTableCHG(3792, BCHG) = RSet(DataTable(3792, BCHG), Len(DataTableCHG(3792, BCHG)))
				wk = DataTableCHG(3791, BCHG) & ":" & DataTableCHG(3792, BCHG)
				DataTableCHG(3791, BCHG) = "012345678"
				DataTableCHG(3791, BCHG) = RSet(wk, Len(DataTableCHG(3791, BCHG)))
				
				DataTableCHG(3837, BCHG) = "01"
				DataTableCHG(3837, BCHG) = RSet(DataTable(3837, BCHG), Len(DataTableCHG(3837, BCHG)))
				DataTableCHG(3838, BCHG) = "01"
				DataTableCHG(3838, BCHG) = RSet(DataTable(3838, BCHG), Len(DataTableCHG(3838, BCHG)))
				wk = DataTableCHG(3837, BCHG) & ":" & DataTableCHG(3838, BCHG)
				DataTableCHG(3837, BCHG) = "012345678"
				DataTableCHG(3837, BCHG) = RSet(wk, Len(DataTableCHG(3837, BCHG)))
				
				DataTableCHG(3839, BCHG) = "01"
				DataTableCHG(3839, BCHG) = RSet(DataTable(3839, BCHG), Len(DataTableCHG(3839, BCHG)))
				DataTableCHG(3840, BCHG) = "01"
				DataTableCHG(3840, BCHG) = RSet(DataTable(3840, BCHG), Len(DataTableCHG(3840, BCHG)))
				wk = DataTableCHG(3839, BCHG) & ":" & DataTableCHG(3840, BCHG)
				DataTableCHG(3839, BCHG) = "012345678"
				DataTableCHG(3839, BCHG) = RSet(wk, Len(DataTableCHG(3839, BCHG)))
				
				DataTableCHG(828, BCHG) = "01"
				DataTableCHG(828, BCHG) = RSet(DataTable(828, BCHG), Len(DataTableCHG(828, BCHG)))
				DataTableCHG(829, BCHG) = "01"
				DataTableCHG(829, BCHG) = RSet(DataTable(829, BCHG), Len(DataTableCHG(829, BCHG)))
				wk = DataTableCHG(828, BCHG) & ":" & DataTableCHG(829, BCHG)
				DataTableCHG(828, BCHG) = "012345678"
				DataTableCHG(828, BCHG) = RSet(wk, Len(DataTableCHG(828, BCHG)))
				
				DataTableCHG(887, BCHG) = "01"
				DataTableCHG(887, BCHG) = RSet(DataTable(887, BCHG), Len(DataTableCHG(887, BCHG)))
				DataTableCHG(888, BCHG) = "01"
				DataTableCHG(888, BCHG) = RSet(DataTable(888, BCHG), Len(DataTableCHG(888, BCHG)))
				wk = DataTableCHG(887, BCHG) & ":" & DataTableCHG(888, BCHG)
				DataTableCHG(887, BCHG) = "012345678"
				DataTableCHG(887, BCHG) = RSet(wk, Len(DataTableCHG(887, BCHG)))
				
				DataTableCHG(3793, BCHG) = "01"
				DataTableCHG(3793, BCHG) = RSet(DataTable(3793, BCHG), Len(DataTableCHG(3793, BCHG)))
				DataTableCHG(3794, BCHG) = "01"
				DataTableCHG(3794, BCHG) = RSet(DataTable(3794, BCHG), Len(DataTableCHG(3794, BCHG)))
				wk = DataTableCHG(3793, BCHG) & ":" & DataTableCHG(3794, BCHG)
				DataTableCHG(3793, BCHG) = "012345678"
				DataTableCHG(3793, BCHG) = RSet(wk, Len(DataTableCHG(3793, BCHG)))
				
				DataTableCHG(3795, BCHG) = "01"
				DataTableCHG(3795, BCHG) = RSet(DataTable(3795, BCHG), Len(DataTableCHG(3795, BCHG)))
				DataTableCHG(3796, BCHG) = "01"
				DataTableCHG(3796, BCHG) = RSet(DataTable(3796, BCHG), Len(DataTableCHG(3796, BCHG)))
				wk = DataTableCHG(3795, BCHG) & ":" & DataTableCHG(3796, BCHG)
				DataTableCHG(3795, BCHG) = "012345678"
				DataTableCHG(3795, BCHG) = RSet(wk, Len(DataTableCHG(3795, BCHG)))
				
				DataTableCHG(3841, BCHG) = "01"
				DataTableCHG(3841, BCHG) = RSet(DataTable(3841, BCHG), Len(DataTableCHG(3841, BCHG)))
				DataTableCHG(3842, BCHG) = "01"
				DataTableCHG(3842, BCHG) = RSet(DataTable(3842, BCHG), Len(DataTableCHG(3842, BCHG)))
				wk = DataTableCHG(3841, BCHG) & ":" & DataTableCHG(3842, BCHG)
				DataTableCHG(3841, BCHG) = "012345678"
				DataTableCHG(3841, BCHG) = RSet(wk, Len(DataTableCHG(3841, BCHG)))
				
				' This is the final pair. When it finishes, all eighteen printed times and all
				' fifteen leading fields are ready for the three PrintLine calls.
				DataTableCHG(3843, BCHG) = "01"
				DataTableCHG(3843, BCHG) = RSet(DataTable(3843, BCHG), Len(DataTableCHG(3843, BCHG)))
				DataTableCHG(3844, BCHG) = "01"
				DataTableCHG(3844, BCHG) = RSet(DataTable(3844, BCHG), Len(DataTableCHG(3844, BCHG)))
				wk = DataTableCHG(3843, BCHG) & ":" & DataTableCHG(3844, BCHG)
				DataTableCHG(3843, BCHG) = "012345678"
				DataTableCHG(3843, BCHG) = RSet(wk, Len(DataTableCHG(3843, BCHG)))
				
				' Three lines are written in row order. Each line ends with a line break, so the
				' next record starts on a fresh line.
				PrintLine(1, DataTableCHG(795, BCHG), TAB(11), DataTableCHG(796, BCHG), TAB(18), DataTableCHG(797, BCHG), TAB(27), DataTableCHG(798, BCHG), TAB(36), DataTableCHG(799, BCHG), TAB(82), DataTableCHG(800, BCHG), TAB(91), DataTableCHG(879, BCHG), TAB(100), DataTableCHG(3778, BCHG), TAB(109), DataTableCHG(3825, BCHG), TAB(118), DataTableCHG(3780, BCHG), TAB(127), DataTableCHG(3827, BCHG))
				' The second row is written after the first and before the third. It uses the same
				' slots and tab stops as in the two-row case.
				PrintLine(1, DataTableCHG(802, BCHG), TAB(11), DataTableCHG(803, BCHG), TAB(18), DataTableCHG(804, BCHG), TAB(27), DataTableCHG(805, BCHG), TAB(36), DataTableCHG(806, BCHG), TAB(82), DataTableCHG(807, BCHG), TAB(91), DataTableCHG(881, BCHG), TAB(100), DataTableCHG(3782, BCHG), TAB(109), DataTableCHG(3829, BCHG), TAB(118), DataTableCHG(3784, BCHG), TAB(127), DataTableCHG(3831, BCHG))
				' The third row takes its times from slots 814, 883, 3785, 3833, 3787 and 3835.
				' They are printed at the same tab stops as the rows above.
				PrintLine(1, DataTableCHG(809, BCHG), TAB(11), DataTableCHG(810, BCHG), TAB(18), DataTableCHG(811, BCHG), TAB(27), DataTableCHG(812, BCHG), TAB(36), DataTableCHG(813, BCHG), TAB(82), DataTableCHG(814, BCHG), TAB(91), DataTableCHG(883, BCHG), TAB(100), DataTableCHG(3785, BCHG), TAB(109), DataTableCHG(3833, BCHG), TAB(118), DataTableCHG(3787, BCHG), TAB(127), DataTableCHG(3835, BCHG))
		End Select
		
	End Sub
End Class
