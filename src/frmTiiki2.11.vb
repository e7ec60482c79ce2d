' Records one upper-structure exterior-wall entry, parsed from the fixed-width line in Bui, into
' the DataTable column chosen by SpaceDataKazu. UsuiGaiheki adds one to that column's counter
' UGKazu, stores the new count and a "1" marker, then uses the count to pick which block of nine
' rows gets the parsed fields. Entries one to ten go to consecutive blocks from row 226 to row
' 315, and entries eleven and twelve go to blocks starting at rows 1160 and 1169. Bui, BuiNumber
' and SpaceDataKazu are only read here, so they must hold the current line and space before each
' call.
Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each call handles one line, and nothing here checks for repeats, so calling it twice for the
	''' same line counts that line twice.
	''' </summary>
	Public Sub UsuiGaiheki()
		
		'上屋外壁
		UGKazu(SpaceDataKazu) = UGKazu(SpaceDataKazu) + 1
		DataTable(1088, SpaceDataKazu) = UGKazu(SpaceDataKazu)
		' Row 1068 is set to "1" on every call, whatever the count, which marks that this space
		' has at least one such entry.
		DataTable(1068, SpaceDataKazu) = "1"
		
		' The branches differ only in their base row. The name goes to base, BuiNumber to base+1
		' and the Ukage value to base+3, and the fields at columns 18, 27, 36, 45 and 72 go to
		' base+4 through base+8; base+2 is never written here. For a count of 3 the base is 244,
		' so the name lands in 244 and the column-72 field in 252.
		If UGKazu(SpaceDataKazu) = 1 Then
			DataTable(226, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(227, SpaceDataKazu) = BuiNumber
			' Val reads the two characters at columns 15 and 16, so " 5" gives 5 and a blank or
			' non-numeric pair gives 0. The number is kept in Ukage1 as well as in the table.
			Ukage1(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(229, SpaceDataKazu) = Ukage1(SpaceDataKazu)
			' The three 9-character fields start at columns 18, 27 and 36 and are stored as raw
			' text, padding included. Columns 11 to 14, 17 and 54 to 71 are never read.
			DataTable(230, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(231, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(232, SpaceDataKazu) = Mid(Bui, 36, 9)
			' A field of spaces only gets the 0.8 default, also when Bui ends before column 53 and
			' Mid returns fewer characters or an empty string.
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(233, SpaceDataKazu) = 0.8
			Else
				DataTable(233, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			' This field at column 72 has no default, so a line shorter than 72 characters stores
			' an empty string here.
			DataTable(234, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 2 Then 
			' The second entry uses the same layout shifted nine rows to base 235, and Ukage2
			' holds its numeric value.
			DataTable(235, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(236, SpaceDataKazu) = BuiNumber
			Ukage2(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(238, SpaceDataKazu) = Ukage2(SpaceDataKazu)
			DataTable(239, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(240, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(241, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(242, SpaceDataKazu) = 0.8
			Else
				DataTable(242, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(243, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 3 Then 
			DataTable(244, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(245, SpaceDataKazu) = BuiNumber
			Ukage3(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(247, SpaceDataKazu) = Ukage3(SpaceDataKazu)
			DataTable(248, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(249, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(250, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(251, SpaceDataKazu) = 0.8
			Else
				DataTable(251, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(252, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 4 Then 
			DataTable(253, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(254, SpaceDataKazu) = BuiNumber
			Ukage4(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(256, SpaceDataKazu) = Ukage4(SpaceDataKazu)
			DataTable(257, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(258, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(259, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(260, SpaceDataKazu) = 0.8
			Else
				DataTable(260, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(261, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 5 Then 
			DataTable(262, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(263, SpaceDataKazu) = BuiNumber
			Ukage5(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(265, SpaceDataKazu) = Ukage5(SpaceDataKazu)
			DataTable(266, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(267, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(268, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(269, SpaceDataKazu) = 0.8
			Else
				DataTable(269, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(270, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 6 Then 
			DataTable(271, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(272, SpaceDataKazu) = BuiNumber
			Ukage6(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(274, SpaceDataKazu) = Ukage6(SpaceDataKazu)
			DataTable(275, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(276, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(277, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(278, SpaceDataKazu) = 0.8
			Else
				DataTable(278, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(279, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 7 Then 
			DataTable(280, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(281, SpaceDataKazu) = BuiNumber
			Ukage7(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(283, SpaceDataKazu) = Ukage7(SpaceDataKazu)
			DataTable(284, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(285, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(286, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(287, SpaceDataKazu) = 0.8
			Else
				DataTable(287, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(288, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 8 Then 
			DataTable(289, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(290, SpaceDataKazu) = BuiNumber
			Ukage8(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(292, SpaceDataKazu) = Ukage8(SpaceDataKazu)
			DataTable(293, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(294, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(295, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(296, SpaceDataKazu) = 0.8
			Else
				DataTable(296, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(297, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 9 Then 
			DataTable(298, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(299, SpaceDataKazu) = BuiNumber
			Ukage9(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(301, SpaceDataKazu) = Ukage9(SpaceDataKazu)
			DataTable(302, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(303, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(304, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(305, SpaceDataKazu) = 0.8
			Else
				DataTable(305, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(306, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 10 Then 
			' The tenth entry fills rows 307 to 315, the end of the first range; later entries
			' jump to a separate range.
			DataTable(307, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(308, SpaceDataKazu) = BuiNumber
			Ukage10(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(310, SpaceDataKazu) = Ukage10(SpaceDataKazu)
			DataTable(311, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(312, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(313, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(314, SpaceDataKazu) = 0.8
			Else
				DataTable(314, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(315, SpaceDataKazu) = Mid(Bui, 72, 9)
			
			'------屋外壁２回目
		ElseIf UGKazu(SpaceDataKazu) = 11 Then 
			' From the eleventh entry the blocks restart at row 1160, still nine rows apart, so
			' row 1162 is the skipped base+2 and entry 12 uses base 1169.
			DataTable(1160, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1161, SpaceDataKazu) = BuiNumber
			Ukage11(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(1163, SpaceDataKazu) = Ukage11(SpaceDataKazu)
			DataTable(1164, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(1165, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(1166, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(1167, SpaceDataKazu) = 0.8
			Else
				DataTable(1167, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(1168, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		ElseIf UGKazu(SpaceDataKazu) = 12 Then 
			' The twelfth entry is the last one with a block; any call after it only advances the
			' counter and rewrites rows 1088 and 1068.
			DataTable(1169, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1170, SpaceDataKazu) = BuiNumber
			Ukage12(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
			DataTable(1172, SpaceDataKazu) = Ukage12(SpaceDataKazu)
			DataTable(1173, SpaceDataKazu) = Mid(Bui, 18, 9)
			DataTable(1174, SpaceDataKazu) = Mid(Bui, 27, 9)
			DataTable(1175, SpaceDataKazu) = Mid(Bui, 36, 9)
			If Trim(Mid(Bui, 45, 9)) = "" Then
				DataTable(1176, SpaceDataKazu) = 0.8
			Else
				DataTable(1176, SpaceDataKazu) = Mid(Bui, 45, 9)
			End If 
			DataTable(1177, SpaceDataKazu) = Mid(Bui, 72, 9)
			
		End If 
		
	End Sub
End Class
