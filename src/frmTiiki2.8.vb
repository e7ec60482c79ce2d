' Parses one fixed-column text record held in Bui and files it into the next of up to eight
' numbered slots for the entry that SpaceDataKazu selects. Shomei raises that entry's running
' count in ShomeiKazu and records the count and a flag in DataTable. It then uses the count to
' pick which block of eight DataTable rows and which per-slot arrays to fill. Bui, BuiNumber and
' SpaceDataKazu are read as shared form state, so the caller must set them before each call.
' Successive calls with the same SpaceDataKazu fill slots 1, 2, 3 and onward in order, as long as
' nothing changes ShomeiKazu between them.
Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each slot n writes DataTable rows 731 + 8 × (n − 1) through that value plus 7, so slot 3
	''' fills rows 747 to 754. The eight branches differ only in these row numbers and in which
	''' numbered arrays they write.
	''' </summary>
	Public Sub Shomei()
		' The count is raised before any branch test, so every call advances it, also past 8. At
		' that point no branch matches and only rows 1100 and 1081 change.
		ShomeiKazu(SpaceDataKazu) = ShomeiKazu(SpaceDataKazu) + 1
		' Row 1100 keeps the number of records filed for this entry so far, matching ShomeiKazu
		' after the increment.
		DataTable(1100, SpaceDataKazu) = ShomeiKazu(SpaceDataKazu)
		' Row 1081 is set to "1" on every call, whichever slot is filled.
		DataTable(1081, SpaceDataKazu) = "1"
		If ShomeiKazu(SpaceDataKazu) = 1 Then
			' Row offset 0 takes columns 1 to 10 of the record, and offset 1 takes BuiNumber
			' unchanged.
			DataTable(731, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(732, SpaceDataKazu) = BuiNumber
			' Columns 13 and 14 are read with Val, which skips spaces and yields 0 for text that
			' is not numeric, so "12" gives 12.
			Shomei1(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			' Offset 2 stores the value minus one, so "12" is stored as 11 and a blank or
			' non-numeric pair as -1.
			DataTable(733, SpaceDataKazu) = Shomei1(SpaceDataKazu) - 1
			' Offset 3 keeps columns 18 to 26 as text; columns 27 to 44 are not read.
			DataTable(734, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(735, SpaceDataKazu) = Mid(Bui, 45, 9)
			' A field of spaces only counts as blank, also when the record is shorter than 80
			' characters and Mid returns a short or empty field.
			If Trim(DataTable(735, SpaceDataKazu)) = "" Then
				' -1 marks an empty field in the index array, distinct from any value a filled
				' field produces, since those are Val plus one.
				SHDOnTIndex1(SpaceDataKazu) = -1
			Else
				' A filled field becomes its numeric value plus one, so "        5" gives 6. Text
				' that Val cannot read gives 1, not -1, so it is not treated as blank.
				SHDOnTIndex1(SpaceDataKazu) = Val(DataTable(735, SpaceDataKazu)) + 1
			End If
			' Offsets 5, 6 and 7 repeat the same blank-or-plus-one rule for the 9-column fields
			' starting at columns 54, 63 and 72, each filling its own index array.
			DataTable(736, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(736, SpaceDataKazu)) = "" Then
				SHDOffTIndex1(SpaceDataKazu) = -1
			Else
				SHDOffTIndex1(SpaceDataKazu) = Val(DataTable(736, SpaceDataKazu)) + 1
			End If
			DataTable(737, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(737, SpaceDataKazu)) = "" Then
				SHEOnTIndex1(SpaceDataKazu) = -1
			Else
				SHEOnTIndex1(SpaceDataKazu) = Val(DataTable(737, SpaceDataKazu)) + 1
			End If
			' The field at column 72 ends at column 80, the last column read from the record.
			DataTable(738, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(738, SpaceDataKazu)) = "" Then
				SHEOffTIndex1(SpaceDataKazu) = -1
			Else
				SHEOffTIndex1(SpaceDataKazu) = Val(DataTable(738, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 2 Then 
			DataTable(739, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(740, SpaceDataKazu) = BuiNumber
			Shomei2(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(741, SpaceDataKazu) = Shomei2(SpaceDataKazu) - 1
			DataTable(742, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(743, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(743, SpaceDataKazu)) = "" Then
				SHDOnTIndex2(SpaceDataKazu) = -1
			Else
				SHDOnTIndex2(SpaceDataKazu) = Val(DataTable(743, SpaceDataKazu)) + 1
			End If
			DataTable(744, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(744, SpaceDataKazu)) = "" Then
				SHDOffTIndex2(SpaceDataKazu) = -1
			Else
				SHDOffTIndex2(SpaceDataKazu) = Val(DataTable(744, SpaceDataKazu)) + 1
			End If
			DataTable(745, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(745, SpaceDataKazu)) = "" Then
				SHEOnTIndex2(SpaceDataKazu) = -1
			Else
				SHEOnTIndex2(SpaceDataKazu) = Val(DataTable(745, SpaceDataKazu)) + 1
			End If
			DataTable(746, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(746, SpaceDataKazu)) = "" Then
				SHEOffTIndex2(SpaceDataKazu) = -1
			Else
				SHEOffTIndex2(SpaceDataKazu) = Val(DataTable(746, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 3 Then 
			DataTable(747, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(748, SpaceDataKazu) = BuiNumber
			Shomei3(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(749, SpaceDataKazu) = Shomei3(SpaceDataKazu) - 1
			DataTable(750, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(751, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(751, SpaceDataKazu)) = "" Then
				SHDOnTIndex3(SpaceDataKazu) = -1
			Else
				SHDOnTIndex3(SpaceDataKazu) = Val(DataTable(751, SpaceDataKazu)) + 1
			End If
			DataTable(752, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(752, SpaceDataKazu)) = "" Then
				SHDOffTIndex3(SpaceDataKazu) = -1
			Else
				SHDOffTIndex3(SpaceDataKazu) = Val(DataTable(752, SpaceDataKazu)) + 1
			End If
			DataTable(753, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(753, SpaceDataKazu)) = "" Then
				SHEOnTIndex3(SpaceDataKazu) = -1
			Else
				SHEOnTIndex3(SpaceDataKazu) = Val(DataTable(753, SpaceDataKazu)) + 1
			End If
			DataTable(754, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(754, SpaceDataKazu)) = "" Then
				SHEOffTIndex3(SpaceDataKazu) = -1
			Else
				SHEOffTIndex3(SpaceDataKazu) = Val(DataTable(754, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 4 Then 
			DataTable(755, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(756, SpaceDataKazu) = BuiNumber
			Shomei4(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(757, SpaceDataKazu) = Shomei4(SpaceDataKazu) - 1
			DataTable(758, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(759, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(759, SpaceDataKazu)) = "" Then
				SHDOnTIndex4(SpaceDataKazu) = -1
			Else
				SHDOnTIndex4(SpaceDataKazu) = Val(DataTable(759, SpaceDataKazu)) + 1
			End If
			DataTable(760, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(760, SpaceDataKazu)) = "" Then
				SHDOffTIndex4(SpaceDataKazu) = -1
			Else
				SHDOffTIndex4(SpaceDataKazu) = Val(DataTable(760, SpaceDataKazu)) + 1
			End If
			DataTable(761, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(761, SpaceDataKazu)) = "" Then
				SHEOnTIndex4(SpaceDataKazu) = -1
			Else
				SHEOnTIndex4(SpaceDataKazu) = Val(DataTable(761, SpaceDataKazu)) + 1
			End If
			DataTable(762, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(762, SpaceDataKazu)) = "" Then
				SHEOffTIndex4(SpaceDataKazu) = -1
			Else
				SHEOffTIndex4(SpaceDataKazu) = Val(DataTable(762, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 5 Then 
			DataTable(763, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(764, SpaceDataKazu) = BuiNumber
			Shomei5(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(765, SpaceDataKazu) = Shomei5(SpaceDataKazu) - 1
			DataTable(766, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(767, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(767, SpaceDataKazu)) = "" Then
				SHDOnTIndex5(SpaceDataKazu) = -1
			Else
				SHDOnTIndex5(SpaceDataKazu) = Val(DataTable(767, SpaceDataKazu)) + 1
			End If
			DataTable(768, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(768, SpaceDataKazu)) = "" Then
				SHDOffTIndex5(SpaceDataKazu) = -1
			Else
				SHDOffTIndex5(SpaceDataKazu) = Val(DataTable(768, SpaceDataKazu)) + 1
			End If
			DataTable(769, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(769, SpaceDataKazu)) = "" Then
				SHEOnTIndex5(SpaceDataKazu) = -1
			Else
				SHEOnTIndex5(SpaceDataKazu) = Val(DataTable(769, SpaceDataKazu)) + 1
			End If
			DataTable(770, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(770, SpaceDataKazu)) = "" Then
				SHEOffTIndex5(SpaceDataKazu) = -1
			Else
				SHEOffTIndex5(SpaceDataKazu) = Val(DataTable(770, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 6 Then 
			DataTable(771, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(772, SpaceDataKazu) = BuiNumber
			Shomei6(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(773, SpaceDataKazu) = Shomei6(SpaceDataKazu) - 1
			DataTable(774, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(775, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(775, SpaceDataKazu)) = "" Then
				SHDOnTIndex6(SpaceDataKazu) = -1
			Else
				SHDOnTIndex6(SpaceDataKazu) = Val(DataTable(775, SpaceDataKazu)) + 1
			End If
			DataTable(776, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(776, SpaceDataKazu)) = "" Then
				SHDOffTIndex6(SpaceDataKazu) = -1
			Else
				SHDOffTIndex6(SpaceDataKazu) = Val(DataTable(776, SpaceDataKazu)) + 1
			End If
			DataTable(777, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(777, SpaceDataKazu)) = "" Then
				SHEOnTIndex6(SpaceDataKazu) = -1
			Else
				SHEOnTIndex6(SpaceDataKazu) = Val(DataTable(777, SpaceDataKazu)) + 1
			End If
			DataTable(778, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(778, SpaceDataKazu)) = "" Then
				SHEOffTIndex6(SpaceDataKazu) = -1
			Else
				SHEOffTIndex6(SpaceDataKazu) = Val(DataTable(778, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 7 Then 
			DataTable(779, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(780, SpaceDataKazu) = BuiNumber
			Shomei7(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(781, SpaceDataKazu) = Shomei7(SpaceDataKazu) - 1
			DataTable(782, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(783, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(783, SpaceDataKazu)) = "" Then
				SHDOnTIndex7(SpaceDataKazu) = -1
			Else
				SHDOnTIndex7(SpaceDataKazu) = Val(DataTable(783, SpaceDataKazu)) + 1
			End If
			DataTable(784, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(784, SpaceDataKazu)) = "" Then
				SHDOffTIndex7(SpaceDataKazu) = -1
			Else
				SHDOffTIndex7(SpaceDataKazu) = Val(DataTable(784, SpaceDataKazu)) + 1
			End If
			DataTable(785, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(785, SpaceDataKazu)) = "" Then
				SHEOnTIndex7(SpaceDataKazu) = -1
			Else
				SHEOnTIndex7(SpaceDataKazu) = Val(DataTable(785, SpaceDataKazu)) + 1
			End If
			DataTable(786, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(786, SpaceDataKazu)) = "" Then
				SHEOffTIndex7(SpaceDataKazu) = -1
			Else
				SHEOffTIndex7(SpaceDataKazu) = Val(DataTable(786, SpaceDataKazu)) + 1
			End If
		ElseIf ShomeiKazu(SpaceDataKazu) = 8 Then 
			DataTable(787, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(788, SpaceDataKazu) = BuiNumber
			Shomei8(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(789, SpaceDataKazu) = Shomei8(SpaceDataKazu) - 1
			DataTable(790, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(791, SpaceDataKazu) = Mid(Bui, 45, 9)
			If Trim(DataTable(791, SpaceDataKazu)) = "" Then
				SHDOnTIndex8(SpaceDataKazu) = -1
			Else
				SHDOnTIndex8(SpaceDataKazu) = Val(DataTable(791, SpaceDataKazu)) + 1
			End If
			DataTable(792, SpaceDataKazu) = Mid(Bui, 54, 9)
			If Trim(DataTable(792, SpaceDataKazu)) = "" Then
				SHDOffTIndex8(SpaceDataKazu) = -1
			Else
				SHDOffTIndex8(SpaceDataKazu) = Val(DataTable(792, SpaceDataKazu)) + 1
			End If
			DataTable(793, SpaceDataKazu) = Mid(Bui, 63, 9)
			If Trim(DataTable(793, SpaceDataKazu)) = "" Then
				SHEOnTIndex8(SpaceDataKazu) = -1
			Else
				SHEOnTIndex8(SpaceDataKazu) = Val(DataTable(793, SpaceDataKazu)) + 1
			End If
			DataTable(794, SpaceDataKazu) = Mid(Bui, 72, 9)
			If Trim(DataTable(794, SpaceDataKazu)) = "" Then
				SHEOffTIndex8(SpaceDataKazu) = -1
			Else
				SHEOffTIndex8(SpaceDataKazu) = Val(DataTable(794, SpaceDataKazu)) + 1
			End If
		End If
	End Sub
End Class
