Option Strict Off
Option Explicit On
Partial Module HikakuModule
	
	
	''' <summary>
	''' Writes the change lines for one thin-partition slot of entry SpaceM to file number 1, which
	''' must already be open for output. SpaceK is the field code being compared. Each slot owns
	''' four codes, for name, S/NO, area and U-value, at base, base+2, base+3 and base+4. Slots ①–④
	''' have bases 620, 625, 630 and 635, and slots ⑤–⑫ have bases 1262 through 1297 in steps of 5.
	''' DataTableH holds the previous values and DataTable the new ones. A code outside these groups
	''' prints nothing and leaves SpaceK and SpaceUMajikiri unchanged.
	''' </summary>
	Public Sub SELECT3()
		' Any of a slot's four codes reaches the same case, so the slot is reported once as a
		' whole, whichever of its fields differs. Adding a slot needs a new case with its own
		' circled label and four codes, plus its base+1 code in the last case.
		Select Case SpaceK
			' Entering through 623, the area code, makes the empty tests below read DataTable(623,
			' SpaceM) and DataTableH(623, SpaceM) rather than the name at 620. Each listed code
			' therefore steers the branch by its own field, while the printed line always shows
			' all four fields.
			Case 620, 622, 623, 624
				' When SpaceNumber is 0 the "番目" entry heading is written at column 4 before the
				' section title; otherwise output starts at the section title.
				If SpaceNumber = 0 Then
					' SpaceUMajikiri counts the slots already handled for this entry. Only a count
					' of 0 prints the section title "薄い間仕切りデータ", so the title appears once above
					' that entry's partition lines.
					If SpaceUMajikiri = 0 Then
						' Only the triggering field SpaceK is tested, not the name, so an emptied
						' area or U-value alone is reported as a removal. The new-value test comes
						' first, so if new and old are both empty the slot is reported as removed.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							' CStr(SpaceM) gives the entry number; for example, SpaceM = 3 prints
							' "3番目" at column 4.
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							' In this branch the heading, the title and the detail line go out as
							' three consecutive lines. Each PrintLine call ends its own line, and
							' TAB moves to the stated column before the text is written.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' A removal prints the previous values from DataTableH, since the new
							' field is empty.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							' This branch is reached when the new value is present and the
							' previous one is empty. It is reported as an addition and printed
							' from DataTable.
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							' The addition path writes the same heading and title as the removal
							' path. Only the detail line differs, in the table it reads and in its
							' ending.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' Worked case: SpaceK = 623 with DataTableH(623, SpaceM) = "" and
							' DataTable(623, SpaceM) = "2.5" lands here. The line shows
							' DataTable's 620, 622, 623 and 624 followed by "を追加", and any
							' previous name or U-value in DataTableH is not shown.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM) & "を追加")
						Else
							
							
							' Both sides are present, so it is reported as a change. The line
							' shows all four previous fields, then " → ", then all four new
							' fields, including fields that did not differ.
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							' No equality test is made in this routine, so this change branch is
							' taken whenever both sides of the SpaceK field are non-empty. The
							' heading and title come before it, as in the other two branches.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The detail line is indented to column 12, under the section title at
							' column 8 and the entry heading at column 4.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero no "番目" heading is written; the section title
					' still goes out for the first slot of the entry only.
					If SpaceUMajikiri = 0 Then
						' This is the same three-way test as in the SpaceNumber = 0 path, in the
						' same order: empty new value first, then empty previous value, otherwise
						' a change.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							' With SpaceNumber non-zero, this title at column 8 is the first line
							' the routine writes for the entry, because no "番目" line is produced
							' in this path.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line draws all four fields from DataTableH. If only the
							' name at 620 was emptied, the line still shows the previous S/NO,
							' area and U-value from 622, 623 and 624.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							' An addition reached with a count of 0 also gets the title first, so
							' the title sits above whichever kind of line comes first for the
							' entry.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' This addition line has the same text as the one in the SpaceNumber =
							' 0 path. The two modes differ only in whether the "番目" heading comes
							' before the title.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM) & "を追加")
						Else
							
							
							' For a change at a count of 0, the title is written first, then one
							' combined previous-to-new line.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' Both halves use the same four codes, 620, 622, 623 and 624. The
							' first half reads DataTableH and the second reads DataTable, so the
							' labels repeat in the same order on each side of the arrow.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM))
						End If
					Else
						' Later slots of the entry write only the detail line at column 12, under
						' the title printed for the first slot.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							' With the count above 0, an earlier slot has already written the
							' title. A removal is then a single line at column 12, still read from
							' DataTableH.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							' For an addition under a title that is already written, one line is
							' read from DataTable and ends in "を追加".
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM) & "を追加")
						Else
							
							
							' For a change under a title that is already written, this is the same
							' combined line as at a count of 0, with no title before it.
							PrintLine(1, TAB(12), "①  薄い間仕切り名称：" & DataTableH(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(622, SpaceM) & " 面積：" & DataTableH(623, SpaceM) & " 熱貫流率：" & DataTableH(624, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(620, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(622, SpaceM) & " 面積：" & DataTable(623, SpaceM) & " 熱貫流率：" & DataTable(624, SpaceM))
						End If
					End If
				End If
				' SpaceK moves to the slot's last code, 624, whichever of 620, 622, 623 or 624
				' entered the case. The next code up, 624 + 1 = 625, is the first code of slot ②.
				SpaceK = 624
				' The count rises after every slot handled here, so later slots of this entry do
				' not repeat the section title.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ② uses 625 for the name, 627 for S/NO, 628 for the area and 629 for the
			' U-value.
			Case 625, 627, 628, 629
				' Slot ② runs the same nested tests as slot ①. For example, SpaceK = 627 makes an
				' S/NO difference decide the branch, tested at DataTable(627, SpaceM) and
				' DataTableH(627, SpaceM).
				If SpaceNumber = 0 Then
					' A count of 0 here means slot ② is the first slot handled for this entry.
					' That happens when the slot ① case has not run since the count was last 0.
					If SpaceUMajikiri = 0 Then
						' An empty new S/NO at 627 with a previous value present, for instance,
						' takes this removal path.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line for ② reads 625, 627, 628 and 629 from DataTableH.
							' The base+1 code 626 is never read or printed.
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The addition line for ② reads the same four codes from DataTable.
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ② prints the previous 625, 627, 628 and 629 from
							' DataTableH, then the arrow, then the same codes from DataTable.
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written only at a count of 0, and
					' the "番目" line is never written.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							' The title goes ahead of the ② removal line, since no earlier slot
							' has written it for this entry.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							' The title goes ahead of the ② addition line, for the same reason.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM) & "を追加")
						Else
							
							
							' The title goes ahead of the ② change line.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM))
						End If
					Else
						' With the count above 0, for example 1 after slot ① was reported, only
						' the detail line follows, under the title that slot ① printed.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							' This is the addition of slot ② under an existing title, read from
							' DataTable.
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM) & "を追加")
						Else
							
							
							' This is the change of slot ② under an existing title, previous
							' values first.
							PrintLine(1, TAB(12), "②  薄い間仕切り名称：" & DataTableH(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(627, SpaceM) & " 面積：" & DataTableH(628, SpaceM) & " 熱貫流率：" & DataTableH(629, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(625, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(627, SpaceM) & " 面積：" & DataTable(628, SpaceM) & " 熱貫流率：" & DataTable(629, SpaceM))
						End If
					End If
				End If
				' The next code up, 629 + 1 = 630, is the first code of slot ③.
				SpaceK = 629
				' Trace: if slot ① was handled first, the count goes from 0 to 1 there and from 1
				' to 2 here. A third slot then sees 2 and skips the title.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ③ uses 630 for the name, 632 for S/NO, 633 for the area and 634 for the
			' U-value.
			Case 630, 632, 633, 634
				' Slot ③'s base is 620 + 2 × 5 = 630, which gives the codes 630, 632, 633 and 634
				' tested below.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 634, only the U-value decides. An empty DataTable(634,
						' SpaceM) gives a removal even when the new name, S/NO and area are filled
						' in, and those new values are not printed.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							' This heading is written for entry SpaceM when slot ③ is the first
							' slot reported and SpaceNumber is 0.
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' In the removal line for ③, the stored values are concatenated as
							' they are, with no formatting, rounding or padding.
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The addition line for ③ reads DataTable. A previous name or area
							' held in DataTableH is not shown.
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line joins eight stored values and their labels in one
							' PrintLine call, so its length depends on the values.
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM))
							
						End If
					End If
				Else
					' The title depends on the count, not on the slot. Slot ③ writes it only when
					' no earlier slot of this entry was handled.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM) & "を追加")
						Else
							
							
							' The title goes ahead of the ③ change line at a count of 0.
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM))
						End If
					Else
						' For a later slot in the non-zero SpaceNumber mode, one detail line is
						' written, whichever of the three kinds it is.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM) & "を追加")
						Else
							
							
							' This is the change of slot ③ under an existing title.
							PrintLine(1, TAB(12), "③  薄い間仕切り名称：" & DataTableH(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(632, SpaceM) & " 面積：" & DataTableH(633, SpaceM) & " 熱貫流率：" & DataTableH(634, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(630, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(632, SpaceM) & " 面積：" & DataTable(633, SpaceM) & " 熱貫流率：" & DataTable(634, SpaceM))
						End If
					End If
				End If
				' The next code up, 634 + 1 = 635, is the first code of slot ④.
				SpaceK = 634
				' The count rises by one whichever branch ran. For example, 2 becomes 3 if slots ①
				' and ② were handled before ③.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ④ uses 635, 637, 638 and 639, the last group of the first code block.
			Case 635, 637, 638, 639
				' Slot ④'s base is 620 + 3 × 5 = 635, the last base in the 620 range.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' SpaceK = 638 makes the area decide. An empty DataTable(638, SpaceM)
						' gives a removal, and an empty DataTableH(638, SpaceM) gives an addition.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line for ④ reads DataTableH at 635, 637, 638 and 639.
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The addition line for ④ reads DataTable at the same four codes.
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ④ prints the previous values, then the arrow,
							' then the new values.
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM))
							
						End If
					End If
				Else
					' In the non-zero SpaceNumber path for ④, the title is again written only at a
					' count of 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' This is the change of slot ④ with its title, at a count of 0.
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM))
						End If
					Else
						' With the count above 0, slot ④ adds one line under the existing title.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM) & "を追加")
						Else
							
							
							' This is the change of slot ④ under an existing title.
							PrintLine(1, TAB(12), "④  薄い間仕切り名称：" & DataTableH(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(637, SpaceM) & " 面積：" & DataTableH(638, SpaceM) & " 熱貫流率：" & DataTableH(639, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(635, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(637, SpaceM) & " 面積：" & DataTable(638, SpaceM) & " 熱貫流率：" & DataTable(639, SpaceM))
						End If
					End If
				End If
				' The next code up, 639 + 1 = 640, belongs to no slot; slot ⑤ continues at 1262.
				SpaceK = 639
				' After ④ the count is at least 1, so any slot handled later for this entry writes
				' no title.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑤ opens a second code block at 1262, using 1264 for S/NO, 1265 for the area and
			' 1266 for the U-value. The same layout and branches apply as for ①–④.
			Case 1262, 1264, 1265, 1266
				' Slot ⑤'s base is 1262. Within this block each later base adds 5; for example,
				' slot ⑦ is at 1262 + 2 × 5 = 1272.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1265, the area, an empty DataTable(1265, SpaceM) means a
						' removal, whatever the other three new fields hold.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line for ⑤ reads DataTableH at 1262, 1264, 1265 and
							' 1266.
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The addition line for ⑤ reads DataTable at the same codes.
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑤ prints the previous 1262–1266 fields (skipping
							' 1263) and then the new ones.
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written at a count of 0 and no
					' heading is written.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM))
						End If
					Else
						' With the count above 0, one detail line is written for ⑤.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑤  薄い間仕切り名称：" & DataTableH(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1264, SpaceM) & " 面積：" & DataTableH(1265, SpaceM) & " 熱貫流率：" & DataTableH(1266, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1262, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1264, SpaceM) & " 面積：" & DataTable(1265, SpaceM) & " 熱貫流率：" & DataTable(1266, SpaceM))
						End If
					End If
				End If
				' The next code up, 1266 + 1 = 1267, is the first code of slot ⑥.
				SpaceK = 1266
				' The count keeps rising across both code blocks, so a title written for a slot in
				' the 620 range also covers slots from 1262 on.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑥ uses 1267 for the name, 1269 for S/NO, 1270 for the area and 1271 for the
			' U-value.
			Case 1267, 1269, 1270, 1271
				' Slot ⑥'s base is 1262 + 1 × 5 = 1267.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' Entering through 1269, the S/NO, makes the S/NO field decide between
						' removal, addition and change.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line for ⑥ reads DataTableH at 1267, 1269, 1270 and
							' 1271.
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The addition line for ⑥ reads DataTable at the same codes.
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑥ prints the previous values, then the arrow,
							' then the new values.
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written for ⑥ only if it is the
					' first slot counted.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑥.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑥  薄い間仕切り名称：" & DataTableH(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1269, SpaceM) & " 面積：" & DataTableH(1270, SpaceM) & " 熱貫流率：" & DataTableH(1271, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1267, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1269, SpaceM) & " 面積：" & DataTable(1270, SpaceM) & " 熱貫流率：" & DataTable(1271, SpaceM))
						End If
					End If
				End If
				' The next code up, 1271 + 1 = 1272, is the first code of slot ⑦.
				SpaceK = 1271
				' After ⑥ the count has risen by one, whichever branch ran.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑦ uses 1272 for the name, 1274 for S/NO, 1275 for the area and 1276 for the
			' U-value.
			Case 1272, 1274, 1275, 1276
				' Slot ⑦'s base is 1262 + 2 × 5 = 1272.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1276, the U-value, an empty new value takes this removal
						' branch even if the new name is present.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The removal line for ⑦ reads DataTableH at 1272, 1274, 1275 and
							' 1276.
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM))
							
						End If
					End If
				Else
					' In the non-zero SpaceNumber path for ⑦, the title is written at a count of
					' 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑦.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑦  薄い間仕切り名称：" & DataTableH(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1274, SpaceM) & " 面積：" & DataTableH(1275, SpaceM) & " 熱貫流率：" & DataTableH(1276, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1272, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1274, SpaceM) & " 面積：" & DataTable(1275, SpaceM) & " 熱貫流率：" & DataTable(1276, SpaceM))
						End If
					End If
				End If
				' The next code up, 1276 + 1 = 1277, is the first code of slot ⑧.
				SpaceK = 1276
				' After ⑦ the count has risen by one.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑧ uses 1277 for the name, 1279 for S/NO, 1280 for the area and 1281 for the
			' U-value.
			Case 1277, 1279, 1280, 1281
				' Slot ⑧'s base is 1262 + 3 × 5 = 1277.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1280, the area, the emptiness of the area field alone
						' picks the branch.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑧ pairs DataTableH and DataTable at 1277, 1279,
							' 1280 and 1281.
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written for ⑧ only at a count of 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑧.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑧  薄い間仕切り名称：" & DataTableH(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1279, SpaceM) & " 面積：" & DataTableH(1280, SpaceM) & " 熱貫流率：" & DataTableH(1281, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1277, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1279, SpaceM) & " 面積：" & DataTable(1280, SpaceM) & " 熱貫流率：" & DataTable(1281, SpaceM))
						End If
					End If
				End If
				' The next code up, 1281 + 1 = 1282, is the first code of slot ⑨.
				SpaceK = 1281
				' After ⑧ the count has risen by one.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑨ uses 1282 for the name, 1284 for S/NO, 1285 for the area and 1286 for the
			' U-value.
			Case 1282, 1284, 1285, 1286
				' Slot ⑨'s base is 1262 + 4 × 5 = 1282.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' When both DataTable(SpaceK, SpaceM) and DataTableH(SpaceK, SpaceM) are
						' empty, this first test still wins and a removal is printed with the
						' previous values.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑨ uses 1282, 1284, 1285 and 1286 on both sides
							' of the arrow.
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM))
							
						End If
					End If
				Else
					' In the non-zero SpaceNumber path for ⑨, the title is written at a count of
					' 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑨.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑨  薄い間仕切り名称：" & DataTableH(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1284, SpaceM) & " 面積：" & DataTableH(1285, SpaceM) & " 熱貫流率：" & DataTableH(1286, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1282, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1284, SpaceM) & " 面積：" & DataTable(1285, SpaceM) & " 熱貫流率：" & DataTable(1286, SpaceM))
						End If
					End If
				End If
				' The next code up, 1286 + 1 = 1287, is the first code of slot ⑩.
				SpaceK = 1286
				' After ⑨ the count has risen by one.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑩ uses 1287 for the name, 1289 for S/NO, 1290 for the area and 1291 for the
			' U-value.
			Case 1287, 1289, 1290, 1291
				' Slot ⑩'s base is 1262 + 5 × 5 = 1287.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1287, the name, an empty new name gives a removal, and an
						' empty previous name gives an addition.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑩ uses 1287, 1289, 1290 and 1291.
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written for ⑩ only at a count of 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑩.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑩  薄い間仕切り名称：" & DataTableH(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1289, SpaceM) & " 面積：" & DataTableH(1290, SpaceM) & " 熱貫流率：" & DataTableH(1291, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1287, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1289, SpaceM) & " 面積：" & DataTable(1290, SpaceM) & " 熱貫流率：" & DataTable(1291, SpaceM))
						End If
					End If
				End If
				' The next code up, 1291 + 1 = 1292, is the first code of slot ⑪.
				SpaceK = 1291
				' After ⑩ the count has risen by one.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑪ uses 1292 for the name, 1294 for S/NO, 1295 for the area and 1296 for the
			' U-value.
			Case 1292, 1294, 1295, 1296
				' Slot ⑪'s base is 1262 + 6 × 5 = 1292.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1294, the S/NO field alone decides the branch for ⑪.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑪ uses 1292, 1294, 1295 and 1296.
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written for ⑪ only at a count of 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑪.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑪  薄い間仕切り名称：" & DataTableH(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1294, SpaceM) & " 面積：" & DataTableH(1295, SpaceM) & " 熱貫流率：" & DataTableH(1296, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1292, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1294, SpaceM) & " 面積：" & DataTable(1295, SpaceM) & " 熱貫流率：" & DataTable(1296, SpaceM))
						End If
					End If
				End If
				' The next code up, 1296 + 1 = 1297, is the first code of slot ⑫.
				SpaceK = 1296
				' After ⑪ the count has risen by one.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Slot ⑫ uses 1297, 1299, 1300 and 1301, the highest codes this routine handles.
			Case 1297, 1299, 1300, 1301
				' Slot ⑫'s base is 1262 + 7 × 5 = 1297, and its codes run up to 1301.
				If SpaceNumber = 0 Then
					If SpaceUMajikiri = 0 Then
						' With SpaceK = 1300, the area, this test reads DataTable(1300, SpaceM).
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							' The change line for ⑫ uses 1297, 1299, 1300 and 1301.
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM))
							
						End If
					End If
				Else
					' With SpaceNumber non-zero, the title is written for ⑫ only at a count of 0.
					If SpaceUMajikiri = 0 Then
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(8), "薄い間仕切りデータ")
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM))
						End If
					Else
						' With the count above 0, a single line is written for ⑫.
						If DataTable(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & "を削除")
						ElseIf DataTableH(SpaceK, SpaceM) = "" Then
							
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM) & "を追加")
						Else
							
							
							PrintLine(1, TAB(12), "⑫  薄い間仕切り名称：" & DataTableH(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1299, SpaceM) & " 面積：" & DataTableH(1300, SpaceM) & " 熱貫流率：" & DataTableH(1301, SpaceM) & " → " & " 薄い間仕切り名称：" & DataTable(1297, SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1299, SpaceM) & " 面積：" & DataTable(1300, SpaceM) & " 熱貫流率：" & DataTable(1301, SpaceM))
						End If
					End If
				End If
				' 1301 is the last code of the last slot, so no slot follows from here.
				SpaceK = 1301
				' After ⑫ the count has risen by one, as it does for every slot case.
				SpaceUMajikiri = SpaceUMajikiri + 1
			' Each slot's base+1 code has its own empty case. It prints nothing and leaves SpaceK
			' and the SpaceUMajikiri count as they were, so it neither reports the slot nor
			' affects the section title.
			Case 621, 626, 631, 636, 1263, 1268, 1273, 1278, 1283, 1288, 1293, 1298
				'※６２１・６２６・６３１・６３６・1263の１の文字です。
				' Nothing
		End Select
	End Sub
End Module
