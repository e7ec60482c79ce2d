' Hozon10 writes up to four fixed-width text rows for column BCHG to file number 1, taking field
' values from DataTable and DomaHeki1 to DomaHeki4. Each value is right-aligned into a slot of
' DataTableCHG or DomaHekiNCHG whose width comes from a seed string. PrintLine then joins the
' padded slots at fixed tab columns. DataTable(1074) can switch the output off, and
' DataTable(1094) picks how many rows are written. File number 1 must already be open for output
' before Hozon10 runs.
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Row n (1 to 4) reads DataTable at 560+4n, 561+4n and 563+4n, with DomaHekiN as its third
	''' field. Each case repeats the rows of the lower cases, so case "3" writes rows 1, 2 and 3 in
	''' that order.
	''' </summary>
	Sub Hozon10()
		
		' A "0" here means nothing is written. The comparison is on strings, so any other value,
		' including an empty one, goes on to the row count.
		If DataTable(1074, BCHG) = "0" Then Exit Sub
		
		' Only "1" to "4" write rows; any other value falls through the Select and nothing is
		' written.
		Select Case DataTable(1094, BCHG)
			Case "1"
				' Only this seed's length matters: it sets the slot width (10 here) for the RSet
				' on the next line, which overwrites it.
				DataTableCHG(564, BCHG) = "0123456789"
				' RSet pads on the left to that width or keeps only the leftmost characters. For
				' example, "123" becomes seven spaces followed by "123", and a 12-character value
				' is cut to its first 10.
				DataTableCHG(564, BCHG) = RSet(DataTable(564, BCHG), Len(DataTableCHG(564, BCHG)))
				' The seeds set widths of 2 here, 2 for the DomaHeki slot and 9 for the fourth
				' field.
				DataTableCHG(565, BCHG) = "01"
				DataTableCHG(565, BCHG) = RSet(DataTable(565, BCHG), Len(DataTableCHG(565, BCHG)))
				DomaHeki1CHG(BCHG) = "01"
				DomaHeki1CHG(BCHG) = RSet(DomaHeki1(BCHG), Len(DomaHeki1CHG(BCHG)))
				DataTableCHG(567, BCHG) = "012345678"
				DataTableCHG(567, BCHG) = RSet(DataTable(567, BCHG), Len(DataTableCHG(567, BCHG)))
				
				' With widths 10, 2, 2 and 9, the fields land in columns 1–10, 11–12, 13–14 and
				' 18–26, and columns 15–17 stay blank. Changing a seed length without moving the
				' TAB positions would misalign the columns.
				PrintLine(1, DataTableCHG(564, BCHG), TAB(11), DataTableCHG(565, BCHG), TAB(13), DomaHeki1CHG(BCHG), TAB(18), DataTableCHG(567, BCHG))
				
			' Row 1 is built as in case "1", then row 2 from 568, 569, DomaHeki2 and 571 with the
			' same widths.
			Case "2"
				DataTableCHG(564, BCHG) = "0123456789"
				DataTableCHG(564, BCHG) = RSet(DataTable(564, BCHG), Len(DataTableCHG(564, BCHG)))
				DataTableCHG(565, BCHG) = "01"
				DataTableCHG(565, BCHG) = RSet(DataTable(565, BCHG), Len(DataTableCHG(565, BCHG)))
				DomaHeki1CHG(BCHG) = "01"
				DomaHeki1CHG(BCHG) = RSet(DomaHeki1(BCHG), Len(DomaHeki1CHG(BCHG)))
				DataTableCHG(567, BCHG) = "012345678"
				DataTableCHG(567, BCHG) = RSet(DataTable(567, BCHG), Len(DataTableCHG(567, BCHG)))
				DataTableCHG(568, BCHG) = "0123456789"
				DataTableCHG(568, BCHG) = RSet(DataTable(568, BCHG), Len(DataTableCHG(568, BCHG)))
				DataTableCHG(569, BCHG) = "01"
				DataTableCHG(569, BCHG) = RSet(DataTable(569, BCHG), Len(DataTableCHG(569, BCHG)))
				DomaHeki2CHG(BCHG) = "01"
				DomaHeki2CHG(BCHG) = RSet(DomaHeki2(BCHG), Len(DomaHeki2CHG(BCHG)))
				DataTableCHG(571, BCHG) = "012345678"
				DataTableCHG(571, BCHG) = RSet(DataTable(571, BCHG), Len(DataTableCHG(571, BCHG)))
				
				PrintLine(1, DataTableCHG(564, BCHG), TAB(11), DataTableCHG(565, BCHG), TAB(13), DomaHeki1CHG(BCHG), TAB(18), DataTableCHG(567, BCHG))
				PrintLine(1, DataTableCHG(568, BCHG), TAB(11), DataTableCHG(569, BCHG), TAB(13), DomaHeki2CHG(BCHG), TAB(18), DataTableCHG(571, BCHG))
				
			Case "3"
				DataTableCHG(564, BCHG) = "0123456789"
				DataTableCHG(564, BCHG) = RSet(DataTable(564, BCHG), Len(DataTableCHG(564, BCHG)))
				DataTableCHG(565, BCHG) = "01"
				DataTableCHG(565, BCHG) = RSet(DataTable(565, BCHG), Len(DataTableCHG(565, BCHG)))
				DomaHeki1CHG(BCHG) = "01"
				DomaHeki1CHG(BCHG) = RSet(DomaHeki1(BCHG), Len(DomaHeki1CHG(BCHG)))
				DataTableCHG(567, BCHG) = "012345678"
				DataTableCHG(567, BCHG) = RSet(DataTable(567, BCHG), Len(DataTableCHG(567, BCHG)))
				DataTableCHG(568, BCHG) = "0123456789"
				DataTableCHG(568, BCHG) = RSet(DataTable(568, BCHG), Len(DataTableCHG(568, BCHG)))
				DataTableCHG(569, BCHG) = "01"
				DataTableCHG(569, BCHG) = RSet(DataTable(569, BCHG), Len(DataTableCHG(569, BCHG)))
				DomaHeki2CHG(BCHG) = "01"
				DomaHeki2CHG(BCHG) = RSet(DomaHeki2(BCHG), Len(DomaHeki2CHG(BCHG)))
				DataTableCHG(571, BCHG) = "012345678"
				DataTableCHG(571, BCHG) = RSet(DataTable(571, BCHG), Len(DataTableCHG(571, BCHG)))
				DataTableCHG(572, BCHG) = "0123456789"
				DataTableCHG(572, BCHG) = RSet(DataTable(572, BCHG), Len(DataTableCHG(572, BCHG)))
				DataTableCHG(573, BCHG) = "01"
				DataTableCHG(573, BCHG) = RSet(DataTable(573, BCHG), Len(DataTableCHG(573, BCHG)))
				DomaHeki3CHG(BCHG) = "01"
				DomaHeki3CHG(BCHG) = RSet(DomaHeki3(BCHG), Len(DomaHeki3CHG(BCHG)))
				DataTableCHG(575, BCHG) = "012345678"
				DataTableCHG(575, BCHG) = RSet(DataTable(575, BCHG), Len(DataTableCHG(575, BCHG)))
				
				PrintLine(1, DataTableCHG(564, BCHG), TAB(11), DataTableCHG(565, BCHG), TAB(13), DomaHeki1CHG(BCHG), TAB(18), DataTableCHG(567, BCHG))
				PrintLine(1, DataTableCHG(568, BCHG), TAB(11), DataTableCHG(569, BCHG), TAB(13), DomaHeki2CHG(BCHG), TAB(18), DataTableCHG(571, BCHG))
				PrintLine(1, DataTableCHG(572, BCHG), TAB(11), DataTableCHG(573, BCHG), TAB(13), DomaHeki3CHG(BCHG), TAB(18), DataTableCHG(575, BCHG))
				
			' Four rows is the most this method writes; row 4 draws on 576, 577, DomaHeki4 and
			' 579.
			Case "4"
				DataTableCHG(564, BCHG) = "0123456789"
				DataTableCHG(564, BCHG) = RSet(DataTable(564, BCHG), Len(DataTableCHG(564, BCHG)))
				DataTableCHG(565, BCHG) = "01"
				DataTableCHG(565, BCHG) = RSet(DataTable(565, BCHG), Len(DataTableCHG(565, BCHG)))
				DomaHeki1CHG(BCHG) = "01"
				DomaHeki1CHG(BCHG) = RSet(DomaHeki1(BCHG), Len(DomaHeki1CHG(BCHG)))
				DataTableCHG(567, BCHG) = "012345678"
				DataTableCHG(567, BCHG) = RSet(DataTable(567, BCHG), Len(DataTableCHG(567, BCHG)))
				DataTableCHG(568, BCHG) = "0123456789"
				DataTableCHG(568, BCHG) = RSet(DataTable(568, BCHG), Len(DataTableCHG(568, BCHG)))
				DataTableCHG(569, BCHG) = "01"
				DataTableCHG(569, BCHG) = RSet(DataTable(569, BCHG), Len(DataTableCHG(569, BCHG)))
				DomaHeki2CHG(BCHG) = "01"
				DomaHeki2CHG(BCHG) = RSet(DomaHeki2(BCHG), Len(DomaHeki2CHG(BCHG)))
				DataTableCHG(571, BCHG) = "012345678"
				DataTableCHG(571, BCHG) = RSet(DataTable(571, BCHG), Len(DataTableCHG(571, BCHG)))
				DataTableCHG(572, BCHG) = "0123456789"
				DataTableCHG(572, BCHG) = RSet(DataTable(572, BCHG), Len(DataTableCHG(572, BCHG)))
				DataTableCHG(573, BCHG) = "01"
				DataTableCHG(573, BCHG) = RSet(DataTable(573, BCHG), Len(DataTableCHG(573, BCHG)))
				DomaHeki3CHG(BCHG) = "01"
				DomaHeki3CHG(BCHG) = RSet(DomaHeki3(BCHG), Len(DomaHeki3CHG(BCHG)))
				DataTableCHG(575, BCHG) = "012345678"
				DataTableCHG(575, BCHG) = RSet(DataTable(575, BCHG), Len(DataTableCHG(575, BCHG)))
				DataTableCHG(576, BCHG) = "0123456789"
				DataTableCHG(576, BCHG) = RSet(DataTable(576, BCHG), Len(DataTableCHG(576, BCHG)))
				DataTableCHG(577, BCHG) = "01"
				DataTableCHG(577, BCHG) = RSet(DataTable(577, BCHG), Len(DataTableCHG(577, BCHG)))
				DomaHeki4CHG(BCHG) = "01"
				DomaHeki4CHG(BCHG) = RSet(DomaHeki4(BCHG), Len(DomaHeki4CHG(BCHG)))
				DataTableCHG(579, BCHG) = "012345678"
				DataTableCHG(579, BCHG) = RSet(DataTable(579, BCHG), Len(DataTableCHG(579, BCHG)))
				
				PrintLine(1, DataTableCHG(564, BCHG), TAB(11), DataTableCHG(565, BCHG), TAB(13), DomaHeki1CHG(BCHG), TAB(18), DataTableCHG(567, BCHG))
				PrintLine(1, DataTableCHG(568, BCHG), TAB(11), DataTableCHG(569, BCHG), TAB(13), DomaHeki2CHG(BCHG), TAB(18), DataTableCHG(571, BCHG))
				PrintLine(1, DataTableCHG(572, BCHG), TAB(11), DataTableCHG(573, BCHG), TAB(13), DomaHeki3CHG(BCHG), TAB(18), DataTableCHG(575, BCHG))
				' Each PrintLine ends with a line break, so the file gets one line per row.
				PrintLine(1, DataTableCHG(576, BCHG), TAB(11), DataTableCHG(577, BCHG), TAB(13), DomaHeki4CHG(BCHG), TAB(18), DataTableCHG(579, BCHG))
		End Select
		
	End Sub
End Class
