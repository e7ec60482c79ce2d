Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Writes the window rows for column BCHG to file number 1, which the caller must already have
	''' open for output. If it is not open, the first PrintLine raises a run-time error. Nothing is
	''' opened or closed here. The padded strings stay in DataTableCHG and the kaikoubu CHG arrays
	''' after the call, replacing whatever they held before.
	''' </summary>
	Public Sub HozonYKKAP()
		
		' The count is compared as text, so only the exact strings "1" to "6" match. Any other
		' value matches no Case, and the method then writes nothing at all. That includes an empty
		' string, "0", "7" or a padded " 3".
		Select Case Module1.DataTable(3700, BCHG)
			' Each Case repeats the work of the smaller counts and adds one more window. A change
			' to one window's layout must therefore be made in every Case that prints it. Window n
			' reads its DataTable rows from base 3647 + 9 * (n - 1). For example, window 4 has
			' base 3674, and its six wide values are at 3676 to 3681. Row base + 1 is never read,
			' and its place on the line is taken by the two kaikoubu values.
			Case "1"
				
				' This literal is assigned only to fix the field width that the next line reads
				' back through Len, and its characters never reach the file. "01" gives a width of
				' 2. It must come before the RSet line, because Len reads the target as it stands
				' at that moment.
				DataTableCHG(3647, BCHG) = "01"
				' RSet pads on the left with spaces up to the width, so "7" becomes " 7" and an
				' empty value becomes two spaces. A longer value keeps only its leftmost
				' characters, so "123" is written as "12". The padding keeps short values lined up
				' under their columns.
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				' The kaikoubu values are padded the same way as the DataTable ones. The result is
				' written into Kaiko1CHG, so Kaiko1 itself keeps its unpadded value.
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				' Right-aligns Kaiko1 for this column to the two-character width just set. For
				' example, Kaiko1 holding "3" gives " 3", "12" stays "12" and "123" is cut to
				' "12". The result is printed at TAB(13), in columns 13-14, right after the
				' DataTableCHG(3647) field. When both values are two characters wide they touch,
				' with no space between them. The same BCHG index picks both the DataTable column
				' and the kaikoubu slot, so it must be a valid index for all of these arrays.
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				' Kaikokage1CHG gets its own two-character width here. The width comes from the
				' CHG slot and not from Kaikokage1, so it does not depend on how long the stored
				' value is.
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				' Padded to the width set above and printed at TAB(15). An empty Kaikokage1 still
				' yields two spaces here, so the six wide fields keep their columns.
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				' The nine-character literal sets a width of 9 for each of the six values of this
				' window. "12345" is written as four spaces followed by "12345", and a
				' ten-character value loses its last character.
				DataTableCHG(3649, BCHG) = "012345678"
				' The source is read from Module1.DataTable and the result goes to DataTableCHG at
				' the same row and column.
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				' This is the second of window 1's six wide values, printed at TAB(36). Each of
				' the six gets its own nine-character literal instead of sharing one, because the
				' width is read back from the very slot that is about to be overwritten.
				DataTableCHG(3650, BCHG) = "012345678"
				' Example: "-1.5" becomes five spaces followed by "-1.5" and fills columns 36-44.
				' A value of exactly nine characters is copied unchanged.
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				' Rows 3651 to 3654 follow the same two-line pattern and land at TAB(45), TAB(54),
				' TAB(63) and TAB(72). In each pair the row written and the row read are the same
				' number. If the two indexes of a pair differ, a stale or unrelated value is
				' printed and no error is raised.
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				' Because every field is exactly its width, each window row is 80 characters long:
				' 5 for the label, 5 spaces, three 2-wide fields, 10 spaces and six 9-wide fields,
				' so 5 + 5 + 6 + 10 + 54 = 80. Row 3654 is the last one read for window 1. Row
				' 3655, at base + 8, is not read either, and window 2 starts at 3656.
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				' Columns count from 1. The label starts at column 1, and at five characters it
				' ends before TAB(11). The three 2-wide fields fill columns 11-12, 13-14 and
				' 15-16, and columns 17-26 stay blank. The six 9-wide fields fill 27-35, 36-44,
				' 45-53, 54-62, 63-71 and 72-80, with no gap between them. Each TAB stop sits
				' exactly one field width after the previous one. Widening a field, or using a
				' label longer than ten characters, without moving the following stop pushes the
				' print position past that stop. TAB then continues on the next output line and
				' the row breaks in two.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				' An empty PrintLine writes only a line end, so every window row is followed by
				' one blank line.
				PrintLine(1, "")
			' Two windows: window 1 exactly as in Case "1", then window 2 from base 3656.
			Case "2"
				
				' Case "2" starts by repeating Case "1" line for line, so for the same data its
				' MADO1 row is identical to the one Case "1" writes. Only the first matching Case
				' runs, so nothing from Case "1" is shared or reused here.
				DataTableCHG(3647, BCHG) = "01"
				' The literal on the previous line is what gives this field its width of 2.
				' Without it, Len would measure whatever DataTableCHG(3647) held from an earlier
				' call, so the width would drift with old data. A slot holding "" would give width
				' 0 and drop the field from the row.
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				' The nine-character literal for row 3649 is written again here instead of being
				' shared with Case "1". Width literals for the same field must agree across all
				' Cases. Otherwise the same window row would be aligned differently depending on
				' the count.
				DataTableCHG(3649, BCHG) = "012345678"
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				DataTableCHG(3650, BCHG) = "012345678"
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				' Window 2 begins here, with base 3656, Kaiko2 and Kaikokage2, then rows 3658 to
				' 3663. Its widths match window 1, so its values sit under those of the row above.
				DataTableCHG(3656, BCHG) = "01"
				' This is window 2's narrow DataTable field, read from row 3656 and printed at
				' TAB(11) of the MADO2 row.
				DataTableCHG(3656, BCHG) = RSet(Module1.DataTable(3656, BCHG), Len(DataTableCHG(3656, BCHG)))
				' Window 2 uses its own arrays, Kaiko2 and Kaikokage2, and their CHG counterparts.
				' The window number is part of each member name, so every window's pair is written
				' out by name rather than computed from an index.
				kaikoubu.Kaiko2CHG(BCHG) = "01"
				kaikoubu.Kaiko2CHG(BCHG) = RSet(kaikoubu.Kaiko2(BCHG), Len(kaikoubu.Kaiko2CHG(BCHG)))
				kaikoubu.Kaikokage2CHG(BCHG) = "01"
				' Kaikokage2CHG lands in columns 15-16 of the MADO2 row, directly under
				' Kaikokage1CHG of the MADO1 row.
				kaikoubu.Kaikokage2CHG(BCHG) = RSet(kaikoubu.Kaikokage2(BCHG), Len(kaikoubu.Kaikokage2CHG(BCHG)))
				' Row 3657, at base + 1, is skipped, and the wide values start at base + 2. The
				' six wide rows of window n run from 3649 + 9 * (n - 1) to 3654 + 9 * (n - 1). For
				' n = 2 that gives 3658 to 3663.
				DataTableCHG(3658, BCHG) = "012345678"
				DataTableCHG(3658, BCHG) = RSet(Module1.DataTable(3658, BCHG), Len(DataTableCHG(3658, BCHG)))
				DataTableCHG(3659, BCHG) = "012345678"
				DataTableCHG(3659, BCHG) = RSet(Module1.DataTable(3659, BCHG), Len(DataTableCHG(3659, BCHG)))
				DataTableCHG(3660, BCHG) = "012345678"
				DataTableCHG(3660, BCHG) = RSet(Module1.DataTable(3660, BCHG), Len(DataTableCHG(3660, BCHG)))
				DataTableCHG(3661, BCHG) = "012345678"
				DataTableCHG(3661, BCHG) = RSet(Module1.DataTable(3661, BCHG), Len(DataTableCHG(3661, BCHG)))
				DataTableCHG(3662, BCHG) = "012345678"
				DataTableCHG(3662, BCHG) = RSet(Module1.DataTable(3662, BCHG), Len(DataTableCHG(3662, BCHG)))
				DataTableCHG(3663, BCHG) = "012345678"
				' Row 3663 is window 2's last wide value. It is printed at TAB(72) and ends at
				' column 80.
				DataTableCHG(3663, BCHG) = RSet(Module1.DataTable(3663, BCHG), Len(DataTableCHG(3663, BCHG)))
				' Every field of this Case is padded before the first PrintLine. An error while
				' reading or padding a value therefore stops the method before any row of this
				' Case is written.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				' Case "2" writes four lines in all: MADO1, a blank line, MADO2 and a blank line.
				' In general, Case "n" writes 2 * n lines.
				PrintLine(1, "")
				' Rows are written in ascending window order with the same TAB stops for every
				' window.
				PrintLine(1, "MADO2", TAB(11), DataTableCHG(3656, BCHG), TAB(13), kaikoubu.Kaiko2CHG(BCHG), TAB(15), kaikoubu.Kaikokage2CHG(BCHG), TAB(27), DataTableCHG(3658, BCHG), TAB(36), DataTableCHG(3659, BCHG), TAB(45), DataTableCHG(3660, BCHG), TAB(54), DataTableCHG(3661, BCHG), TAB(63), DataTableCHG(3662, BCHG), TAB(72), DataTableCHG(3663, BCHG))
				' With a count of "2", nothing from row 3665 onward is padded. DataTableCHG there,
				' like Kaiko3CHG to Kaiko6CHG and Kaikokage3CHG to Kaikokage6CHG, keeps whatever
				' an earlier call or other code left in it.
				PrintLine(1, "")
			' Three windows; window 3 reads base 3665 and rows 3667 to 3672.
			Case "3"
				
				' Case "3" starts again from window 1. Its padding of windows 1 and 2 is the same
				' as in Case "2", and window 3 is added after it.
				DataTableCHG(3647, BCHG) = "01"
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				DataTableCHG(3649, BCHG) = "012345678"
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				DataTableCHG(3650, BCHG) = "012345678"
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				DataTableCHG(3656, BCHG) = "01"
				' Window 2 is padded again with the same width as in Case "2", so its MADO2 row
				' matches Case "2" for the same data.
				DataTableCHG(3656, BCHG) = RSet(Module1.DataTable(3656, BCHG), Len(DataTableCHG(3656, BCHG)))
				kaikoubu.Kaiko2CHG(BCHG) = "01"
				kaikoubu.Kaiko2CHG(BCHG) = RSet(kaikoubu.Kaiko2(BCHG), Len(kaikoubu.Kaiko2CHG(BCHG)))
				kaikoubu.Kaikokage2CHG(BCHG) = "01"
				kaikoubu.Kaikokage2CHG(BCHG) = RSet(kaikoubu.Kaikokage2(BCHG), Len(kaikoubu.Kaikokage2CHG(BCHG)))
				DataTableCHG(3658, BCHG) = "012345678"
				DataTableCHG(3658, BCHG) = RSet(Module1.DataTable(3658, BCHG), Len(DataTableCHG(3658, BCHG)))
				DataTableCHG(3659, BCHG) = "012345678"
				DataTableCHG(3659, BCHG) = RSet(Module1.DataTable(3659, BCHG), Len(DataTableCHG(3659, BCHG)))
				DataTableCHG(3660, BCHG) = "012345678"
				DataTableCHG(3660, BCHG) = RSet(Module1.DataTable(3660, BCHG), Len(DataTableCHG(3660, BCHG)))
				DataTableCHG(3661, BCHG) = "012345678"
				DataTableCHG(3661, BCHG) = RSet(Module1.DataTable(3661, BCHG), Len(DataTableCHG(3661, BCHG)))
				DataTableCHG(3662, BCHG) = "012345678"
				DataTableCHG(3662, BCHG) = RSet(Module1.DataTable(3662, BCHG), Len(DataTableCHG(3662, BCHG)))
				DataTableCHG(3663, BCHG) = "012345678"
				DataTableCHG(3663, BCHG) = RSet(Module1.DataTable(3663, BCHG), Len(DataTableCHG(3663, BCHG)))
				' Window 3 begins here, with base 3665 = 3647 + 9 * 2.
				DataTableCHG(3665, BCHG) = "01"
				' Row 3665 supplies window 3's narrow field. Row 3664, the base + 8 slot of window
				' 2, is skipped between the windows, just as 3655 is between windows 1 and 2.
				DataTableCHG(3665, BCHG) = RSet(Module1.DataTable(3665, BCHG), Len(DataTableCHG(3665, BCHG)))
				kaikoubu.Kaiko3CHG(BCHG) = "01"
				' Kaiko3 is padded into Kaiko3CHG. An empty Kaiko3 still puts two spaces into
				' columns 13-14 of the MADO3 row.
				kaikoubu.Kaiko3CHG(BCHG) = RSet(kaikoubu.Kaiko3(BCHG), Len(kaikoubu.Kaiko3CHG(BCHG)))
				kaikoubu.Kaikokage3CHG(BCHG) = "01"
				kaikoubu.Kaikokage3CHG(BCHG) = RSet(kaikoubu.Kaikokage3(BCHG), Len(kaikoubu.Kaikokage3CHG(BCHG)))
				' Window 3's wide values are rows 3667 to 3672, which is 3649 + 18 to 3654 + 18.
				DataTableCHG(3667, BCHG) = "012345678"
				DataTableCHG(3667, BCHG) = RSet(Module1.DataTable(3667, BCHG), Len(DataTableCHG(3667, BCHG)))
				DataTableCHG(3668, BCHG) = "012345678"
				DataTableCHG(3668, BCHG) = RSet(Module1.DataTable(3668, BCHG), Len(DataTableCHG(3668, BCHG)))
				DataTableCHG(3669, BCHG) = "012345678"
				DataTableCHG(3669, BCHG) = RSet(Module1.DataTable(3669, BCHG), Len(DataTableCHG(3669, BCHG)))
				DataTableCHG(3670, BCHG) = "012345678"
				DataTableCHG(3670, BCHG) = RSet(Module1.DataTable(3670, BCHG), Len(DataTableCHG(3670, BCHG)))
				DataTableCHG(3671, BCHG) = "012345678"
				DataTableCHG(3671, BCHG) = RSet(Module1.DataTable(3671, BCHG), Len(DataTableCHG(3671, BCHG)))
				DataTableCHG(3672, BCHG) = "012345678"
				DataTableCHG(3672, BCHG) = RSet(Module1.DataTable(3672, BCHG), Len(DataTableCHG(3672, BCHG)))
				' All 27 padded fields of windows 1 to 3 are ready before this first write. The
				' rows come out in the order MADO1, MADO2, MADO3, each followed by its blank line,
				' which makes six lines in all.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO2", TAB(11), DataTableCHG(3656, BCHG), TAB(13), kaikoubu.Kaiko2CHG(BCHG), TAB(15), kaikoubu.Kaikokage2CHG(BCHG), TAB(27), DataTableCHG(3658, BCHG), TAB(36), DataTableCHG(3659, BCHG), TAB(45), DataTableCHG(3660, BCHG), TAB(54), DataTableCHG(3661, BCHG), TAB(63), DataTableCHG(3662, BCHG), TAB(72), DataTableCHG(3663, BCHG))
				PrintLine(1, "")
				' The MADO3 row reads Kaiko3CHG and Kaikokage3CHG, the slots filled above. Naming
				' another window's CHG slot here would print that window's kaikoubu values and
				' raise no error.
				PrintLine(1, "MADO3", TAB(11), DataTableCHG(3665, BCHG), TAB(13), kaikoubu.Kaiko3CHG(BCHG), TAB(15), kaikoubu.Kaikokage3CHG(BCHG), TAB(27), DataTableCHG(3667, BCHG), TAB(36), DataTableCHG(3668, BCHG), TAB(45), DataTableCHG(3669, BCHG), TAB(54), DataTableCHG(3670, BCHG), TAB(63), DataTableCHG(3671, BCHG), TAB(72), DataTableCHG(3672, BCHG))
				' This is the last line of Case "3". Control then reaches End Select and the
				' method returns, leaving the slots of windows 4 to 6 as they were.
				PrintLine(1, "")
			' Four windows; window 4 reads base 3674 and rows 3676 to 3681.
			Case "4"
				
				' Case "4" first rebuilds windows 1 to 3 exactly as Case "3" does and then adds
				' window 4.
				DataTableCHG(3647, BCHG) = "01"
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				DataTableCHG(3649, BCHG) = "012345678"
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				DataTableCHG(3650, BCHG) = "012345678"
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				DataTableCHG(3656, BCHG) = "01"
				DataTableCHG(3656, BCHG) = RSet(Module1.DataTable(3656, BCHG), Len(DataTableCHG(3656, BCHG)))
				kaikoubu.Kaiko2CHG(BCHG) = "01"
				kaikoubu.Kaiko2CHG(BCHG) = RSet(kaikoubu.Kaiko2(BCHG), Len(kaikoubu.Kaiko2CHG(BCHG)))
				kaikoubu.Kaikokage2CHG(BCHG) = "01"
				kaikoubu.Kaikokage2CHG(BCHG) = RSet(kaikoubu.Kaikokage2(BCHG), Len(kaikoubu.Kaikokage2CHG(BCHG)))
				DataTableCHG(3658, BCHG) = "012345678"
				DataTableCHG(3658, BCHG) = RSet(Module1.DataTable(3658, BCHG), Len(DataTableCHG(3658, BCHG)))
				DataTableCHG(3659, BCHG) = "012345678"
				DataTableCHG(3659, BCHG) = RSet(Module1.DataTable(3659, BCHG), Len(DataTableCHG(3659, BCHG)))
				DataTableCHG(3660, BCHG) = "012345678"
				DataTableCHG(3660, BCHG) = RSet(Module1.DataTable(3660, BCHG), Len(DataTableCHG(3660, BCHG)))
				DataTableCHG(3661, BCHG) = "012345678"
				DataTableCHG(3661, BCHG) = RSet(Module1.DataTable(3661, BCHG), Len(DataTableCHG(3661, BCHG)))
				DataTableCHG(3662, BCHG) = "012345678"
				DataTableCHG(3662, BCHG) = RSet(Module1.DataTable(3662, BCHG), Len(DataTableCHG(3662, BCHG)))
				DataTableCHG(3663, BCHG) = "012345678"
				DataTableCHG(3663, BCHG) = RSet(Module1.DataTable(3663, BCHG), Len(DataTableCHG(3663, BCHG)))
				DataTableCHG(3665, BCHG) = "01"
				DataTableCHG(3665, BCHG) = RSet(Module1.DataTable(3665, BCHG), Len(DataTableCHG(3665, BCHG)))
				kaikoubu.Kaiko3CHG(BCHG) = "01"
				kaikoubu.Kaiko3CHG(BCHG) = RSet(kaikoubu.Kaiko3(BCHG), Len(kaikoubu.Kaiko3CHG(BCHG)))
				kaikoubu.Kaikokage3CHG(BCHG) = "01"
				kaikoubu.Kaikokage3CHG(BCHG) = RSet(kaikoubu.Kaikokage3(BCHG), Len(kaikoubu.Kaikokage3CHG(BCHG)))
				DataTableCHG(3667, BCHG) = "012345678"
				DataTableCHG(3667, BCHG) = RSet(Module1.DataTable(3667, BCHG), Len(DataTableCHG(3667, BCHG)))
				DataTableCHG(3668, BCHG) = "012345678"
				DataTableCHG(3668, BCHG) = RSet(Module1.DataTable(3668, BCHG), Len(DataTableCHG(3668, BCHG)))
				DataTableCHG(3669, BCHG) = "012345678"
				DataTableCHG(3669, BCHG) = RSet(Module1.DataTable(3669, BCHG), Len(DataTableCHG(3669, BCHG)))
				DataTableCHG(3670, BCHG) = "012345678"
				DataTableCHG(3670, BCHG) = RSet(Module1.DataTable(3670, BCHG), Len(DataTableCHG(3670, BCHG)))
				DataTableCHG(3671, BCHG) = "012345678"
				DataTableCHG(3671, BCHG) = RSet(Module1.DataTable(3671, BCHG), Len(DataTableCHG(3671, BCHG)))
				DataTableCHG(3672, BCHG) = "012345678"
				DataTableCHG(3672, BCHG) = RSet(Module1.DataTable(3672, BCHG), Len(DataTableCHG(3672, BCHG)))
				' Window 4 begins here, with base 3674 = 3647 + 9 * 3.
				DataTableCHG(3674, BCHG) = "01"
				' Row 3674 is window 4's narrow DataTable field. Row 3673 is the base + 8 slot of
				' window 3 and row 3675 the base + 1 slot of window 4, and neither is read.
				DataTableCHG(3674, BCHG) = RSet(Module1.DataTable(3674, BCHG), Len(DataTableCHG(3674, BCHG)))
				kaikoubu.Kaiko4CHG(BCHG) = "01"
				' Kaiko4 and Kaikokage4 are padded here and printed at TAB(13) and TAB(15) of the
				' MADO4 row.
				kaikoubu.Kaiko4CHG(BCHG) = RSet(kaikoubu.Kaiko4(BCHG), Len(kaikoubu.Kaiko4CHG(BCHG)))
				kaikoubu.Kaikokage4CHG(BCHG) = "01"
				kaikoubu.Kaikokage4CHG(BCHG) = RSet(kaikoubu.Kaikokage4(BCHG), Len(kaikoubu.Kaikokage4CHG(BCHG)))
				' Window 4's wide values are rows 3676 to 3681. They are printed at the same six
				' stops as every other window, so the wide columns line up across all rows of the
				' section.
				DataTableCHG(3676, BCHG) = "012345678"
				DataTableCHG(3676, BCHG) = RSet(Module1.DataTable(3676, BCHG), Len(DataTableCHG(3676, BCHG)))
				DataTableCHG(3677, BCHG) = "012345678"
				DataTableCHG(3677, BCHG) = RSet(Module1.DataTable(3677, BCHG), Len(DataTableCHG(3677, BCHG)))
				DataTableCHG(3678, BCHG) = "012345678"
				DataTableCHG(3678, BCHG) = RSet(Module1.DataTable(3678, BCHG), Len(DataTableCHG(3678, BCHG)))
				DataTableCHG(3679, BCHG) = "012345678"
				DataTableCHG(3679, BCHG) = RSet(Module1.DataTable(3679, BCHG), Len(DataTableCHG(3679, BCHG)))
				DataTableCHG(3680, BCHG) = "012345678"
				DataTableCHG(3680, BCHG) = RSet(Module1.DataTable(3680, BCHG), Len(DataTableCHG(3680, BCHG)))
				DataTableCHG(3681, BCHG) = "012345678"
				DataTableCHG(3681, BCHG) = RSet(Module1.DataTable(3681, BCHG), Len(DataTableCHG(3681, BCHG)))
				' Case "4" writes eight lines: four window rows, each followed by a blank line.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO2", TAB(11), DataTableCHG(3656, BCHG), TAB(13), kaikoubu.Kaiko2CHG(BCHG), TAB(15), kaikoubu.Kaikokage2CHG(BCHG), TAB(27), DataTableCHG(3658, BCHG), TAB(36), DataTableCHG(3659, BCHG), TAB(45), DataTableCHG(3660, BCHG), TAB(54), DataTableCHG(3661, BCHG), TAB(63), DataTableCHG(3662, BCHG), TAB(72), DataTableCHG(3663, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO3", TAB(11), DataTableCHG(3665, BCHG), TAB(13), kaikoubu.Kaiko3CHG(BCHG), TAB(15), kaikoubu.Kaikokage3CHG(BCHG), TAB(27), DataTableCHG(3667, BCHG), TAB(36), DataTableCHG(3668, BCHG), TAB(45), DataTableCHG(3669, BCHG), TAB(54), DataTableCHG(3670, BCHG), TAB(63), DataTableCHG(3671, BCHG), TAB(72), DataTableCHG(3672, BCHG))
				PrintLine(1, "")
				' The MADO4 row prints the fields padded at the end of the block above. In this
				' Case, only rows up to 3681 and the first four kaikoubu pairs have been
				' refreshed.
				PrintLine(1, "MADO4", TAB(11), DataTableCHG(3674, BCHG), TAB(13), kaikoubu.Kaiko4CHG(BCHG), TAB(15), kaikoubu.Kaikokage4CHG(BCHG), TAB(27), DataTableCHG(3676, BCHG), TAB(36), DataTableCHG(3677, BCHG), TAB(45), DataTableCHG(3678, BCHG), TAB(54), DataTableCHG(3679, BCHG), TAB(63), DataTableCHG(3680, BCHG), TAB(72), DataTableCHG(3681, BCHG))
				' This ends Case "4". Rows 3683 to 3699 and the kaikoubu CHG slots of windows 5
				' and 6 are not touched by this call.
				PrintLine(1, "")
			' Five windows; window 5 reads base 3683 and rows 3685 to 3690.
			Case "5"
				
				' Case "5" rebuilds windows 1 to 4 as Case "4" does and then adds window 5.
				DataTableCHG(3647, BCHG) = "01"
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				DataTableCHG(3649, BCHG) = "012345678"
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				DataTableCHG(3650, BCHG) = "012345678"
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				DataTableCHG(3656, BCHG) = "01"
				DataTableCHG(3656, BCHG) = RSet(Module1.DataTable(3656, BCHG), Len(DataTableCHG(3656, BCHG)))
				kaikoubu.Kaiko2CHG(BCHG) = "01"
				kaikoubu.Kaiko2CHG(BCHG) = RSet(kaikoubu.Kaiko2(BCHG), Len(kaikoubu.Kaiko2CHG(BCHG)))
				kaikoubu.Kaikokage2CHG(BCHG) = "01"
				kaikoubu.Kaikokage2CHG(BCHG) = RSet(kaikoubu.Kaikokage2(BCHG), Len(kaikoubu.Kaikokage2CHG(BCHG)))
				DataTableCHG(3658, BCHG) = "012345678"
				DataTableCHG(3658, BCHG) = RSet(Module1.DataTable(3658, BCHG), Len(DataTableCHG(3658, BCHG)))
				DataTableCHG(3659, BCHG) = "012345678"
				DataTableCHG(3659, BCHG) = RSet(Module1.DataTable(3659, BCHG), Len(DataTableCHG(3659, BCHG)))
				DataTableCHG(3660, BCHG) = "012345678"
				DataTableCHG(3660, BCHG) = RSet(Module1.DataTable(3660, BCHG), Len(DataTableCHG(3660, BCHG)))
				DataTableCHG(3661, BCHG) = "012345678"
				DataTableCHG(3661, BCHG) = RSet(Module1.DataTable(3661, BCHG), Len(DataTableCHG(3661, BCHG)))
				DataTableCHG(3662, BCHG) = "012345678"
				DataTableCHG(3662, BCHG) = RSet(Module1.DataTable(3662, BCHG), Len(DataTableCHG(3662, BCHG)))
				DataTableCHG(3663, BCHG) = "012345678"
				DataTableCHG(3663, BCHG) = RSet(Module1.DataTable(3663, BCHG), Len(DataTableCHG(3663, BCHG)))
				DataTableCHG(3665, BCHG) = "01"
				DataTableCHG(3665, BCHG) = RSet(Module1.DataTable(3665, BCHG), Len(DataTableCHG(3665, BCHG)))
				kaikoubu.Kaiko3CHG(BCHG) = "01"
				kaikoubu.Kaiko3CHG(BCHG) = RSet(kaikoubu.Kaiko3(BCHG), Len(kaikoubu.Kaiko3CHG(BCHG)))
				kaikoubu.Kaikokage3CHG(BCHG) = "01"
				kaikoubu.Kaikokage3CHG(BCHG) = RSet(kaikoubu.Kaikokage3(BCHG), Len(kaikoubu.Kaikokage3CHG(BCHG)))
				DataTableCHG(3667, BCHG) = "012345678"
				DataTableCHG(3667, BCHG) = RSet(Module1.DataTable(3667, BCHG), Len(DataTableCHG(3667, BCHG)))
				DataTableCHG(3668, BCHG) = "012345678"
				DataTableCHG(3668, BCHG) = RSet(Module1.DataTable(3668, BCHG), Len(DataTableCHG(3668, BCHG)))
				DataTableCHG(3669, BCHG) = "012345678"
				DataTableCHG(3669, BCHG) = RSet(Module1.DataTable(3669, BCHG), Len(DataTableCHG(3669, BCHG)))
				DataTableCHG(3670, BCHG) = "012345678"
				DataTableCHG(3670, BCHG) = RSet(Module1.DataTable(3670, BCHG), Len(DataTableCHG(3670, BCHG)))
				DataTableCHG(3671, BCHG) = "012345678"
				DataTableCHG(3671, BCHG) = RSet(Module1.DataTable(3671, BCHG), Len(DataTableCHG(3671, BCHG)))
				DataTableCHG(3672, BCHG) = "012345678"
				DataTableCHG(3672, BCHG) = RSet(Module1.DataTable(3672, BCHG), Len(DataTableCHG(3672, BCHG)))
				DataTableCHG(3674, BCHG) = "01"
				DataTableCHG(3674, BCHG) = RSet(Module1.DataTable(3674, BCHG), Len(DataTableCHG(3674, BCHG)))
				kaikoubu.Kaiko4CHG(BCHG) = "01"
				kaikoubu.Kaiko4CHG(BCHG) = RSet(kaikoubu.Kaiko4(BCHG), Len(kaikoubu.Kaiko4CHG(BCHG)))
				kaikoubu.Kaikokage4CHG(BCHG) = "01"
				kaikoubu.Kaikokage4CHG(BCHG) = RSet(kaikoubu.Kaikokage4(BCHG), Len(kaikoubu.Kaikokage4CHG(BCHG)))
				DataTableCHG(3676, BCHG) = "012345678"
				DataTableCHG(3676, BCHG) = RSet(Module1.DataTable(3676, BCHG), Len(DataTableCHG(3676, BCHG)))
				DataTableCHG(3677, BCHG) = "012345678"
				DataTableCHG(3677, BCHG) = RSet(Module1.DataTable(3677, BCHG), Len(DataTableCHG(3677, BCHG)))
				DataTableCHG(3678, BCHG) = "012345678"
				DataTableCHG(3678, BCHG) = RSet(Module1.DataTable(3678, BCHG), Len(DataTableCHG(3678, BCHG)))
				DataTableCHG(3679, BCHG) = "012345678"
				DataTableCHG(3679, BCHG) = RSet(Module1.DataTable(3679, BCHG), Len(DataTableCHG(3679, BCHG)))
				DataTableCHG(3680, BCHG) = "012345678"
				DataTableCHG(3680, BCHG) = RSet(Module1.DataTable(3680, BCHG), Len(DataTableCHG(3680, BCHG)))
				DataTableCHG(3681, BCHG) = "012345678"
				DataTableCHG(3681, BCHG) = RSet(Module1.DataTable(3681, BCHG), Len(DataTableCHG(3681, BCHG)))
				' Window 5 begins here, with base 3683 = 3647 + 9 * 4.
				DataTableCHG(3683, BCHG) = "01"
				' Row 3683 is window 5's narrow field. Row 3682, between windows 4 and 5, is not
				' read.
				DataTableCHG(3683, BCHG) = RSet(Module1.DataTable(3683, BCHG), Len(DataTableCHG(3683, BCHG)))
				kaikoubu.Kaiko5CHG(BCHG) = "01"
				' Kaiko5 and Kaikokage5 are padded into their CHG slots in the same way as the
				' pairs of windows 1 to 4.
				kaikoubu.Kaiko5CHG(BCHG) = RSet(kaikoubu.Kaiko5(BCHG), Len(kaikoubu.Kaiko5CHG(BCHG)))
				kaikoubu.Kaikokage5CHG(BCHG) = "01"
				kaikoubu.Kaikokage5CHG(BCHG) = RSet(kaikoubu.Kaikokage5(BCHG), Len(kaikoubu.Kaikokage5CHG(BCHG)))
				' Window 5's wide rows, 3685 to 3690, are 3649 + 36 to 3654 + 36.
				DataTableCHG(3685, BCHG) = "012345678"
				DataTableCHG(3685, BCHG) = RSet(Module1.DataTable(3685, BCHG), Len(DataTableCHG(3685, BCHG)))
				DataTableCHG(3686, BCHG) = "012345678"
				DataTableCHG(3686, BCHG) = RSet(Module1.DataTable(3686, BCHG), Len(DataTableCHG(3686, BCHG)))
				DataTableCHG(3687, BCHG) = "012345678"
				DataTableCHG(3687, BCHG) = RSet(Module1.DataTable(3687, BCHG), Len(DataTableCHG(3687, BCHG)))
				DataTableCHG(3688, BCHG) = "012345678"
				DataTableCHG(3688, BCHG) = RSet(Module1.DataTable(3688, BCHG), Len(DataTableCHG(3688, BCHG)))
				DataTableCHG(3689, BCHG) = "012345678"
				DataTableCHG(3689, BCHG) = RSet(Module1.DataTable(3689, BCHG), Len(DataTableCHG(3689, BCHG)))
				DataTableCHG(3690, BCHG) = "012345678"
				DataTableCHG(3690, BCHG) = RSet(Module1.DataTable(3690, BCHG), Len(DataTableCHG(3690, BCHG)))
				' A count of "5" writes ten lines: five window rows with a blank line after each.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO2", TAB(11), DataTableCHG(3656, BCHG), TAB(13), kaikoubu.Kaiko2CHG(BCHG), TAB(15), kaikoubu.Kaikokage2CHG(BCHG), TAB(27), DataTableCHG(3658, BCHG), TAB(36), DataTableCHG(3659, BCHG), TAB(45), DataTableCHG(3660, BCHG), TAB(54), DataTableCHG(3661, BCHG), TAB(63), DataTableCHG(3662, BCHG), TAB(72), DataTableCHG(3663, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO3", TAB(11), DataTableCHG(3665, BCHG), TAB(13), kaikoubu.Kaiko3CHG(BCHG), TAB(15), kaikoubu.Kaikokage3CHG(BCHG), TAB(27), DataTableCHG(3667, BCHG), TAB(36), DataTableCHG(3668, BCHG), TAB(45), DataTableCHG(3669, BCHG), TAB(54), DataTableCHG(3670, BCHG), TAB(63), DataTableCHG(3671, BCHG), TAB(72), DataTableCHG(3672, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO4", TAB(11), DataTableCHG(3674, BCHG), TAB(13), kaikoubu.Kaiko4CHG(BCHG), TAB(15), kaikoubu.Kaikokage4CHG(BCHG), TAB(27), DataTableCHG(3676, BCHG), TAB(36), DataTableCHG(3677, BCHG), TAB(45), DataTableCHG(3678, BCHG), TAB(54), DataTableCHG(3679, BCHG), TAB(63), DataTableCHG(3680, BCHG), TAB(72), DataTableCHG(3681, BCHG))
				PrintLine(1, "")
				' MADO5 prints the window 5 slots padded above, with the same stops as the rows
				' before it.
				PrintLine(1, "MADO5", TAB(11), DataTableCHG(3683, BCHG), TAB(13), kaikoubu.Kaiko5CHG(BCHG), TAB(15), kaikoubu.Kaikokage5CHG(BCHG), TAB(27), DataTableCHG(3685, BCHG), TAB(36), DataTableCHG(3686, BCHG), TAB(45), DataTableCHG(3687, BCHG), TAB(54), DataTableCHG(3688, BCHG), TAB(63), DataTableCHG(3689, BCHG), TAB(72), DataTableCHG(3690, BCHG))
				' This ends Case "5". Window 6's rows 3692 to 3699, Kaiko6CHG and Kaikokage6CHG
				' keep their earlier contents.
				PrintLine(1, "")
			' Six windows, the largest count handled. Window 6 reads base 3692 and rows 3694 to
			' 3699, which is the last row before the count held at 3700.
			Case "6"
				
				' Case "6" pads all six windows before writing anything. That is nine fields per
				' window (the narrow DataTable value, the two kaikoubu values and the six wide
				' values), so 54 fields in all.
				DataTableCHG(3647, BCHG) = "01"
				DataTableCHG(3647, BCHG) = RSet(Module1.DataTable(3647, BCHG), Len(DataTableCHG(3647, BCHG)))
				kaikoubu.Kaiko1CHG(BCHG) = "01"
				kaikoubu.Kaiko1CHG(BCHG) = RSet(kaikoubu.Kaiko1(BCHG), Len(kaikoubu.Kaiko1CHG(BCHG)))
				kaikoubu.Kaikokage1CHG(BCHG) = "01"
				kaikoubu.Kaikokage1CHG(BCHG) = RSet(kaikoubu.Kaikokage1(BCHG), Len(kaikoubu.Kaikokage1CHG(BCHG)))
				DataTableCHG(3649, BCHG) = "012345678"
				DataTableCHG(3649, BCHG) = RSet(Module1.DataTable(3649, BCHG), Len(DataTableCHG(3649, BCHG)))
				DataTableCHG(3650, BCHG) = "012345678"
				DataTableCHG(3650, BCHG) = RSet(Module1.DataTable(3650, BCHG), Len(DataTableCHG(3650, BCHG)))
				DataTableCHG(3651, BCHG) = "012345678"
				DataTableCHG(3651, BCHG) = RSet(Module1.DataTable(3651, BCHG), Len(DataTableCHG(3651, BCHG)))
				DataTableCHG(3652, BCHG) = "012345678"
				DataTableCHG(3652, BCHG) = RSet(Module1.DataTable(3652, BCHG), Len(DataTableCHG(3652, BCHG)))
				DataTableCHG(3653, BCHG) = "012345678"
				DataTableCHG(3653, BCHG) = RSet(Module1.DataTable(3653, BCHG), Len(DataTableCHG(3653, BCHG)))
				DataTableCHG(3654, BCHG) = "012345678"
				DataTableCHG(3654, BCHG) = RSet(Module1.DataTable(3654, BCHG), Len(DataTableCHG(3654, BCHG)))
				DataTableCHG(3656, BCHG) = "01"
				DataTableCHG(3656, BCHG) = RSet(Module1.DataTable(3656, BCHG), Len(DataTableCHG(3656, BCHG)))
				kaikoubu.Kaiko2CHG(BCHG) = "01"
				kaikoubu.Kaiko2CHG(BCHG) = RSet(kaikoubu.Kaiko2(BCHG), Len(kaikoubu.Kaiko2CHG(BCHG)))
				kaikoubu.Kaikokage2CHG(BCHG) = "01"
				kaikoubu.Kaikokage2CHG(BCHG) = RSet(kaikoubu.Kaikokage2(BCHG), Len(kaikoubu.Kaikokage2CHG(BCHG)))
				DataTableCHG(3658, BCHG) = "012345678"
				DataTableCHG(3658, BCHG) = RSet(Module1.DataTable(3658, BCHG), Len(DataTableCHG(3658, BCHG)))
				DataTableCHG(3659, BCHG) = "012345678"
				DataTableCHG(3659, BCHG) = RSet(Module1.DataTable(3659, BCHG), Len(DataTableCHG(3659, BCHG)))
				DataTableCHG(3660, BCHG) = "012345678"
				DataTableCHG(3660, BCHG) = RSet(Module1.DataTable(3660, BCHG), Len(DataTableCHG(3660, BCHG)))
				DataTableCHG(3661, BCHG) = "012345678"
				DataTableCHG(3661, BCHG) = RSet(Module1.DataTable(3661, BCHG), Len(DataTableCHG(3661, BCHG)))
				DataTableCHG(3662, BCHG) = "012345678"
				DataTableCHG(3662, BCHG) = RSet(Module1.DataTable(3662, BCHG), Len(DataTableCHG(3662, BCHG)))
				DataTableCHG(3663, BCHG) = "012345678"
				DataTableCHG(3663, BCHG) = RSet(Module1.DataTable(3663, BCHG), Len(DataTableCHG(3663, BCHG)))
				DataTableCHG(3665, BCHG) = "01"
				DataTableCHG(3665, BCHG) = RSet(Module1.DataTable(3665, BCHG), Len(DataTableCHG(3665, BCHG)))
				kaikoubu.Kaiko3CHG(BCHG) = "01"
				kaikoubu.Kaiko3CHG(BCHG) = RSet(kaikoubu.Kaiko3(BCHG), Len(kaikoubu.Kaiko3CHG(BCHG)))
				kaikoubu.Kaikokage3CHG(BCHG) = "01"
				kaikoubu.Kaikokage3CHG(BCHG) = RSet(kaikoubu.Kaikokage3(BCHG), Len(kaikoubu.Kaikokage3CHG(BCHG)))
				DataTableCHG(3667, BCHG) = "012345678"
				DataTableCHG(3667, BCHG) = RSet(Module1.DataTable(3667, BCHG), Len(DataTableCHG(3667, BCHG)))
				DataTableCHG(3668, BCHG) = "012345678"
				DataTableCHG(3668, BCHG) = RSet(Module1.DataTable(3668, BCHG), Len(DataTableCHG(3668, BCHG)))
				DataTableCHG(3669, BCHG) = "012345678"
				DataTableCHG(3669, BCHG) = RSet(Module1.DataTable(3669, BCHG), Len(DataTableCHG(3669, BCHG)))
				DataTableCHG(3670, BCHG) = "012345678"
				DataTableCHG(3670, BCHG) = RSet(Module1.DataTable(3670, BCHG), Len(DataTableCHG(3670, BCHG)))
				DataTableCHG(3671, BCHG) = "012345678"
				DataTableCHG(3671, BCHG) = RSet(Module1.DataTable(3671, BCHG), Len(DataTableCHG(3671, BCHG)))
				DataTableCHG(3672, BCHG) = "012345678"
				DataTableCHG(3672, BCHG) = RSet(Module1.DataTable(3672, BCHG), Len(DataTableCHG(3672, BCHG)))
				DataTableCHG(3674, BCHG) = "01"
				DataTableCHG(3674, BCHG) = RSet(Module1.DataTable(3674, BCHG), Len(DataTableCHG(3674, BCHG)))
				kaikoubu.Kaiko4CHG(BCHG) = "01"
				kaikoubu.Kaiko4CHG(BCHG) = RSet(kaikoubu.Kaiko4(BCHG), Len(kaikoubu.Kaiko4CHG(BCHG)))
				kaikoubu.Kaikokage4CHG(BCHG) = "01"
				kaikoubu.Kaikokage4CHG(BCHG) = RSet(kaikoubu.Kaikokage4(BCHG), Len(kaikoubu.Kaikokage4CHG(BCHG)))
				DataTableCHG(3676, BCHG) = "012345678"
				DataTableCHG(3676, BCHG) = RSet(Module1.DataTable(3676, BCHG), Len(DataTableCHG(3676, BCHG)))
				DataTableCHG(3677, BCHG) = "012345678"
				DataTableCHG(3677, BCHG) = RSet(Module1.DataTable(3677, BCHG), Len(DataTableCHG(3677, BCHG)))
				DataTableCHG(3678, BCHG) = "012345678"
				DataTableCHG(3678, BCHG) = RSet(Module1.DataTable(3678, BCHG), Len(DataTableCHG(3678, BCHG)))
				DataTableCHG(3679, BCHG) = "012345678"
				DataTableCHG(3679, BCHG) = RSet(Module1.DataTable(3679, BCHG), Len(DataTableCHG(3679, BCHG)))
				DataTableCHG(3680, BCHG) = "012345678"
				DataTableCHG(3680, BCHG) = RSet(Module1.DataTable(3680, BCHG), Len(DataTableCHG(3680, BCHG)))
				DataTableCHG(3681, BCHG) = "012345678"
				DataTableCHG(3681, BCHG) = RSet(Module1.DataTable(3681, BCHG), Len(DataTableCHG(3681, BCHG)))
				DataTableCHG(3683, BCHG) = "01"
				DataTableCHG(3683, BCHG) = RSet(Module1.DataTable(3683, BCHG), Len(DataTableCHG(3683, BCHG)))
				kaikoubu.Kaiko5CHG(BCHG) = "01"
				kaikoubu.Kaiko5CHG(BCHG) = RSet(kaikoubu.Kaiko5(BCHG), Len(kaikoubu.Kaiko5CHG(BCHG)))
				kaikoubu.Kaikokage5CHG(BCHG) = "01"
				kaikoubu.Kaikokage5CHG(BCHG) = RSet(kaikoubu.Kaikokage5(BCHG), Len(kaikoubu.Kaikokage5CHG(BCHG)))
				DataTableCHG(3685, BCHG) = "012345678"
				DataTableCHG(3685, BCHG) = RSet(Module1.DataTable(3685, BCHG), Len(DataTableCHG(3685, BCHG)))
				DataTableCHG(3686, BCHG) = "012345678"
				DataTableCHG(3686, BCHG) = RSet(Module1.DataTable(3686, BCHG), Len(DataTableCHG(3686, BCHG)))
				DataTableCHG(3687, BCHG) = "012345678"
				DataTableCHG(3687, BCHG) = RSet(Module1.DataTable(3687, BCHG), Len(DataTableCHG(3687, BCHG)))
				DataTableCHG(3688, BCHG) = "012345678"
				DataTableCHG(3688, BCHG) = RSet(Module1.DataTable(3688, BCHG), Len(DataTableCHG(3688, BCHG)))
				DataTableCHG(3689, BCHG) = "012345678"
				DataTableCHG(3689, BCHG) = RSet(Module1.DataTable(3689, BCHG), Len(DataTableCHG(3689, BCHG)))
				DataTableCHG(3690, BCHG) = "012345678"
				DataTableCHG(3690, BCHG) = RSet(Module1.DataTable(3690, BCHG), Len(DataTableCHG(3690, BCHG)))
				' Window 6 begins here, with base 3692 = 3647 + 9 * 5.
				DataTableCHG(3692, BCHG) = "01"
				' Row 3692 is window 6's narrow field. Row 3691 is the unread base + 8 slot of
				' window 5.
				DataTableCHG(3692, BCHG) = RSet(Module1.DataTable(3692, BCHG), Len(DataTableCHG(3692, BCHG)))
				kaikoubu.Kaiko6CHG(BCHG) = "01"
				' Kaiko6 and Kaikokage6 are the last kaikoubu pair this method reads or pads.
				kaikoubu.Kaiko6CHG(BCHG) = RSet(kaikoubu.Kaiko6(BCHG), Len(kaikoubu.Kaiko6CHG(BCHG)))
				kaikoubu.Kaikokage6CHG(BCHG) = "01"
				kaikoubu.Kaikokage6CHG(BCHG) = RSet(kaikoubu.Kaikokage6(BCHG), Len(kaikoubu.Kaikokage6CHG(BCHG)))
				' Window 6's wide rows, 3694 to 3699, are 3649 + 45 to 3654 + 45. Its base + 8
				' slot would be 3700, the row that holds the count. A larger stride or more wide
				' values per window would therefore make window 6 run into the count row.
				DataTableCHG(3694, BCHG) = "012345678"
				DataTableCHG(3694, BCHG) = RSet(Module1.DataTable(3694, BCHG), Len(DataTableCHG(3694, BCHG)))
				DataTableCHG(3695, BCHG) = "012345678"
				DataTableCHG(3695, BCHG) = RSet(Module1.DataTable(3695, BCHG), Len(DataTableCHG(3695, BCHG)))
				DataTableCHG(3696, BCHG) = "012345678"
				DataTableCHG(3696, BCHG) = RSet(Module1.DataTable(3696, BCHG), Len(DataTableCHG(3696, BCHG)))
				DataTableCHG(3697, BCHG) = "012345678"
				DataTableCHG(3697, BCHG) = RSet(Module1.DataTable(3697, BCHG), Len(DataTableCHG(3697, BCHG)))
				DataTableCHG(3698, BCHG) = "012345678"
				DataTableCHG(3698, BCHG) = RSet(Module1.DataTable(3698, BCHG), Len(DataTableCHG(3698, BCHG)))
				DataTableCHG(3699, BCHG) = "012345678"
				DataTableCHG(3699, BCHG) = RSet(Module1.DataTable(3699, BCHG), Len(DataTableCHG(3699, BCHG)))
				' A count of "6" writes twelve lines, the most this method writes in one call.
				PrintLine(1, "MADO1", TAB(11), DataTableCHG(3647, BCHG), TAB(13), kaikoubu.Kaiko1CHG(BCHG), TAB(15), kaikoubu.Kaikokage1CHG(BCHG), TAB(27), DataTableCHG(3649, BCHG), TAB(36), DataTableCHG(3650, BCHG), TAB(45), DataTableCHG(3651, BCHG), TAB(54), DataTableCHG(3652, BCHG), TAB(63), DataTableCHG(3653, BCHG), TAB(72), DataTableCHG(3654, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO2", TAB(11), DataTableCHG(3656, BCHG), TAB(13), kaikoubu.Kaiko2CHG(BCHG), TAB(15), kaikoubu.Kaikokage2CHG(BCHG), TAB(27), DataTableCHG(3658, BCHG), TAB(36), DataTableCHG(3659, BCHG), TAB(45), DataTableCHG(3660, BCHG), TAB(54), DataTableCHG(3661, BCHG), TAB(63), DataTableCHG(3662, BCHG), TAB(72), DataTableCHG(3663, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO3", TAB(11), DataTableCHG(3665, BCHG), TAB(13), kaikoubu.Kaiko3CHG(BCHG), TAB(15), kaikoubu.Kaikokage3CHG(BCHG), TAB(27), DataTableCHG(3667, BCHG), TAB(36), DataTableCHG(3668, BCHG), TAB(45), DataTableCHG(3669, BCHG), TAB(54), DataTableCHG(3670, BCHG), TAB(63), DataTableCHG(3671, BCHG), TAB(72), DataTableCHG(3672, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO4", TAB(11), DataTableCHG(3674, BCHG), TAB(13), kaikoubu.Kaiko4CHG(BCHG), TAB(15), kaikoubu.Kaikokage4CHG(BCHG), TAB(27), DataTableCHG(3676, BCHG), TAB(36), DataTableCHG(3677, BCHG), TAB(45), DataTableCHG(3678, BCHG), TAB(54), DataTableCHG(3679, BCHG), TAB(63), DataTableCHG(3680, BCHG), TAB(72), DataTableCHG(3681, BCHG))
				PrintLine(1, "")
				PrintLine(1, "MADO5", TAB(11), DataTableCHG(3683, BCHG), TAB(13), kaikoubu.Kaiko5CHG(BCHG), TAB(15), kaikoubu.Kaikokage5CHG(BCHG), TAB(27), DataTableCHG(3685, BCHG), TAB(36), DataTableCHG(3686, BCHG), TAB(45), DataTableCHG(3687, BCHG), TAB(54), DataTableCHG(3688, BCHG), TAB(63), DataTableCHG(3689, BCHG), TAB(72), DataTableCHG(3690, BCHG))
				PrintLine(1, "")
				' The last row is followed by a blank line too, so the section always ends with
				' one whatever the count.
				PrintLine(1, "MADO6", TAB(11), DataTableCHG(3692, BCHG), TAB(13), kaikoubu.Kaiko6CHG(BCHG), TAB(15), kaikoubu.Kaikokage6CHG(BCHG), TAB(27), DataTableCHG(3694, BCHG), TAB(36), DataTableCHG(3695, BCHG), TAB(45), DataTableCHG(3696, BCHG), TAB(54), DataTableCHG(3697, BCHG), TAB(63), DataTableCHG(3698, BCHG), TAB(72), DataTableCHG(3699, BCHG))
				' After this line, control leaves the Select Case and the method returns. The next
				' output written to file number 1 follows right after this blank line.
				PrintLine(1, "")
		End Select
		
	End Sub
End Class
