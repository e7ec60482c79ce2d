' Yuka parses one fixed-width entry from the shared string Bui and records it for the space
' indexed by SpaceDataKazu, in that space's column of DataTable. The caller must set Bui,
' BuiNumber and SpaceDataKazu before each call. Each call raises the per-space counter YukaKazu,
' and the new count picks a block of five DataTable rows for this entry's fields. Counts 1 to 8
' start at row 524 + 5 × (count − 1), and counts 9 to 12 start at row 1242 + 5 × (count − 9). The
' numeric field also goes into one of twelve per-space arrays, Yuka2Heki1 to Yuka2Heki12, chosen
' by the same count.
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
#Region "区域文字を配列格納"
	
	''' <summary>
	''' Mid does not throw when Bui is shorter than 26 characters; the missing fields come out
	''' shorter or empty instead, so a truncated Bui still fills every row of its block.
	''' </summary>
	Public Sub Yuka
		' The counter is raised before any field is written, so the first call for a space sees 1
		' and fills the first block. Because nothing resets it here, calling twice for the same
		' entry stores it twice in consecutive blocks.
		YukaKazu(SpaceDataKazu)=YukaKazu(SpaceDataKazu) +1
		' Row 1093 holds the running count on every call, including calls past 12. Row 1073 is set
		' to "1" on each call, so it only shows that the space has received at least one entry.
		DataTable(1093, SpaceDataKazu)=YukaKazu(SpaceDataKazu)
		DataTable(1073, SpaceDataKazu)="1"
        If YukaKazu(SpaceDataKazu)=1 Then
			' Bui is read as fields at characters 1–10, 13–14, 17 and 18–26. Characters 11–12 and
			' 15–16 are never read.
			DataTable(524, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(525, SpaceDataKazu)=BuiNumber
			' Val reads the leading digits, so "05" stores 5 here and 4 in row 526. A blank or
			' non-numeric pair gives 0, which stores −1 in the row, while the array keeps the
			' value before the subtraction.
			Yuka2Heki1(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(526, SpaceDataKazu)=Yuka2Heki1(SpaceDataKazu)-1
			' A single hexadecimal letter A to F becomes its decimal value as text, for example
			' "C" gives "12". Any other character, such as a digit "7", is copied unchanged, so
			' the row always holds text.
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(527, SpaceDataKazu)="10"
				Case "B"
					DataTable(527, SpaceDataKazu)="11"
				Case "C"
					DataTable(527, SpaceDataKazu)="12"
				Case "D"
					DataTable(527, SpaceDataKazu)="13"
				Case "E"
					DataTable(527, SpaceDataKazu)="14"
				Case "F"
					DataTable(527, SpaceDataKazu)="15"
				Case Else
					DataTable(527, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			' The last field takes at most nine characters and ends at character 26. Anything past
			' that in Bui is ignored.
			DataTable(528, SpaceDataKazu)=Mid(Bui, 18, 9)
        ElseIf YukaKazu(SpaceDataKazu)=2 Then
			' The second entry repeats the same layout five rows further on, in rows 529–533, with
			' its numeric field kept in Yuka2Heki2.
			DataTable(529, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(530, SpaceDataKazu)=BuiNumber
			Yuka2Heki2(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(531, SpaceDataKazu)=Yuka2Heki2(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(532, SpaceDataKazu)="10"
				Case "B"
					DataTable(532, SpaceDataKazu)="11"
				Case "C"
					DataTable(532, SpaceDataKazu)="12"
				Case "D"
					DataTable(532, SpaceDataKazu)="13"
				Case "E"
					DataTable(532, SpaceDataKazu)="14"
				Case "F"
					DataTable(532, SpaceDataKazu)="15"
				Case Else
					DataTable(532, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(533, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=3 Then
			' Third entry, in rows 534–538 and Yuka2Heki3, shifted five rows from the second.
			DataTable(534, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(535, SpaceDataKazu)=BuiNumber
			Yuka2Heki3(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(536, SpaceDataKazu)=Yuka2Heki3(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(537, SpaceDataKazu)="10"
				Case "B"
					DataTable(537, SpaceDataKazu)="11"
				Case "C"
					DataTable(537, SpaceDataKazu)="12"
				Case "D"
					DataTable(537, SpaceDataKazu)="13"
				Case "E"
					DataTable(537, SpaceDataKazu)="14"
				Case "F"
					DataTable(537, SpaceDataKazu)="15"
				Case Else
					DataTable(537, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(538, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=4 Then
			' Fourth entry, in rows 539–543 and Yuka2Heki4.
			DataTable(539, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(540, SpaceDataKazu)=BuiNumber
			Yuka2Heki4(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(541, SpaceDataKazu)=Yuka2Heki4(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(542, SpaceDataKazu)="10"
				Case "B"
					DataTable(542, SpaceDataKazu)="11"
				Case "C"
					DataTable(542, SpaceDataKazu)="12"
				Case "D"
					DataTable(542, SpaceDataKazu)="13"
				Case "E"
					DataTable(542, SpaceDataKazu)="14"
				Case "F"
					DataTable(542, SpaceDataKazu)="15"
				Case Else
					DataTable(542, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(543, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=5 Then
			' Fifth entry, in rows 544–548 and Yuka2Heki5.
			DataTable(544, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(545, SpaceDataKazu)=BuiNumber
			Yuka2Heki5(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(546, SpaceDataKazu)=Yuka2Heki5(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(547, SpaceDataKazu)="10"
				Case "B"
					DataTable(547, SpaceDataKazu)="11"
				Case "C"
					DataTable(547, SpaceDataKazu)="12"
				Case "D"
					DataTable(547, SpaceDataKazu)="13"
				Case "E"
					DataTable(547, SpaceDataKazu)="14"
				Case "F"
					DataTable(547, SpaceDataKazu)="15"
				Case Else
					DataTable(547, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(548, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=6 Then
			' Sixth entry, in rows 549–553 and Yuka2Heki6.
			DataTable(549, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(550, SpaceDataKazu)=BuiNumber
			Yuka2Heki6(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(551, SpaceDataKazu)=Yuka2Heki6(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(552, SpaceDataKazu)="10"
				Case "B"
					DataTable(552, SpaceDataKazu)="11"
				Case "C"
					DataTable(552, SpaceDataKazu)="12"
				Case "D"
					DataTable(552, SpaceDataKazu)="13"
				Case "E"
					DataTable(552, SpaceDataKazu)="14"
				Case "F"
					DataTable(552, SpaceDataKazu)="15"
				Case Else
					DataTable(552, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(553, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=7 Then
			' Seventh entry, in rows 554–558 and Yuka2Heki7.
			DataTable(554, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(555, SpaceDataKazu)=BuiNumber
			Yuka2Heki7(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(556, SpaceDataKazu)=Yuka2Heki7(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(557, SpaceDataKazu)="10"
				Case "B"
					DataTable(557, SpaceDataKazu)="11"
				Case "C"
					DataTable(557, SpaceDataKazu)="12"
				Case "D"
					DataTable(557, SpaceDataKazu)="13"
				Case "E"
					DataTable(557, SpaceDataKazu)="14"
				Case "F"
					DataTable(557, SpaceDataKazu)="15"
				Case Else
					DataTable(557, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(558, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=8 Then
			' Eighth entry, in rows 559–563, which is the last block in the first range: 524 + 5 ×
			' 7 = 559.
			DataTable(559, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(560, SpaceDataKazu)=BuiNumber
			Yuka2Heki8(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(561, SpaceDataKazu)=Yuka2Heki8(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(562, SpaceDataKazu)="10"
				Case "B"
					DataTable(562, SpaceDataKazu)="11"
				Case "C"
					DataTable(562, SpaceDataKazu)="12"
				Case "D"
					DataTable(562, SpaceDataKazu)="13"
				Case "E"
					DataTable(562, SpaceDataKazu)="14"
				Case "F"
					DataTable(562, SpaceDataKazu)="15"
				Case Else
					DataTable(562, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(563, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=9 Then
			' From the ninth entry the rows jump to a second range starting at 1242. Rows 564 to
			' 1241 are never written by this method.
			DataTable(1242, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(1243, SpaceDataKazu)=BuiNumber
			Yuka2Heki9(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(1244, SpaceDataKazu)=Yuka2Heki9(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(1245, SpaceDataKazu)="10"
				Case "B"
					DataTable(1245, SpaceDataKazu)="11"
				Case "C"
					DataTable(1245, SpaceDataKazu)="12"
				Case "D"
					DataTable(1245, SpaceDataKazu)="13"
				Case "E"
					DataTable(1245, SpaceDataKazu)="14"
				Case "F"
					DataTable(1245, SpaceDataKazu)="15"
				Case Else
					DataTable(1245, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(1246, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=10 Then
			' Tenth entry, in rows 1247–1251: 1242 + 5 × (10 − 9) = 1247.
			DataTable(1247, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(1248, SpaceDataKazu)=BuiNumber
			Yuka2Heki10(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(1249, SpaceDataKazu)=Yuka2Heki10(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(1250, SpaceDataKazu)="10"
				Case "B"
					DataTable(1250, SpaceDataKazu)="11"
				Case "C"
					DataTable(1250, SpaceDataKazu)="12"
				Case "D"
					DataTable(1250, SpaceDataKazu)="13"
				Case "E"
					DataTable(1250, SpaceDataKazu)="14"
				Case "F"
					DataTable(1250, SpaceDataKazu)="15"
				Case Else
					DataTable(1250, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(1251, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=11 Then
			' Eleventh entry, in rows 1252–1256 and Yuka2Heki11.
			DataTable(1252, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(1253, SpaceDataKazu)=BuiNumber
			Yuka2Heki11(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(1254, SpaceDataKazu)=Yuka2Heki11(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(1255, SpaceDataKazu)="10"
				Case "B"
					DataTable(1255, SpaceDataKazu)="11"
				Case "C"
					DataTable(1255, SpaceDataKazu)="12"
				Case "D"
					DataTable(1255, SpaceDataKazu)="13"
				Case "E"
					DataTable(1255, SpaceDataKazu)="14"
				Case "F"
					DataTable(1255, SpaceDataKazu)="15"
				Case Else
					DataTable(1255, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(1256, SpaceDataKazu)=Mid(Bui, 18, 9)
		ElseIf YukaKazu(SpaceDataKazu)=12 Then
			' The twelfth entry, in rows 1257–1261, is the last one with storage. On a thirteenth
			' or later call, no branch matches. Only the counter, row 1093 and row 1073 change;
			' the fields of Bui and BuiNumber are not kept anywhere.
			DataTable(1257, SpaceDataKazu)=Mid(Bui, 1, 10)
			DataTable(1258, SpaceDataKazu)=BuiNumber
			Yuka2Heki12(SpaceDataKazu)=Val(Mid(Bui, 13, 2))
			DataTable(1259, SpaceDataKazu)=Yuka2Heki12(SpaceDataKazu)-1
			Select Case Mid(Bui, 17, 1)
				Case "A"
					DataTable(1260, SpaceDataKazu)="10"
				Case "B"
					DataTable(1260, SpaceDataKazu)="11"
				Case "C"
					DataTable(1260, SpaceDataKazu)="12"
				Case "D"
					DataTable(1260, SpaceDataKazu)="13"
				Case "E"
					DataTable(1260, SpaceDataKazu)="14"
				Case "F"
					DataTable(1260, SpaceDataKazu)="15"
				Case Else
					DataTable(1260, SpaceDataKazu)=Mid(Bui, 17, 1)
			End Select
			DataTable(1261, SpaceDataKazu)=Mid(Bui, 18, 9)
		End If
	End Sub
#End Region
End Class
