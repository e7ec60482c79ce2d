' Adds one more entry for the record at index SpaceDataKazu. It first raises that record's counter
' in TenjyoKazu, then copies pieces cut from the fixed-position string Bui, plus BuiNumber, into
' the DataTable rows set aside for that entry's ordinal. Entries 1 to 8 go into five-row blocks
' starting at row 444, and entries 9 to 12 go into five-row blocks starting at row 1222. The
' number taken from characters 13–14 is also kept in the matching Ten2Heki array. Set
' SpaceDataKazu, Bui and BuiNumber before each call, because the method takes no parameters and
' reads only these shared values.
Imports System.IO                               'ファイル、ディレクトリの読書きするのに必要
Imports System.Math
Imports System.Runtime.InteropServices.Marshal  'プリンタDC使用に必要
Imports System.Text                             'SJIS->UNICODE変換に必要

Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Each call fills exactly one slot, picked by the count after the increment, so calling it
	''' twice with the same Bui stores that Bui in two slots of the same record.
	''' </summary>
	Public Sub Tenjyo()
		
		' The increment must come before the ElseIf chain so the chain sees the new count; a count
		' of 0 before the call becomes 1 and fills rows 444–448.
		TenjyoKazu(SpaceDataKazu) = TenjyoKazu(SpaceDataKazu) + 1 '添字TenjyoKazu() は 伺い表番号(1番から)所有者数
		' Row 1091 always tracks the counter, even after the count passes 12 and no slot rows are
		' written.
		DataTable(1091, SpaceDataKazu) = TenjyoKazu(SpaceDataKazu) '添字１へ伺い表マイナス１にて実際に記録されている数を知る
		
		'転記されている
		DataTable(1071, SpaceDataKazu) = "1"
		
		' Declared once as Object and reused by whichever branch runs; it holds the one-character
		' string cut from position 17.
		Dim kairyoCode As Object
		' Slot n for n = 1..8 starts at row 444 + 5*(n-1), e.g. n = 3 gives rows 454–458; for n =
		' 9..12 it starts at 1222 + 5*(n-9), e.g. n = 11 gives rows 1232–1236. A count above 12
		' matches no branch, so only rows 1071 and 1091 change.
		If TenjyoKazu(SpaceDataKazu) = 1 Then
			' Mid is 1-based and does not pad, so a Bui shorter than 10 characters is stored
			' whole.
			DataTable(444, SpaceDataKazu) = Mid(Bui, 1, 10)
			' BuiNumber is stored as given, with no conversion or check.
			DataTable(445, SpaceDataKazu) = BuiNumber
			' Characters 13–14 go through Val, so "05" gives 5 and a non-numeric pair gives 0. The
			' raw number stays in Ten2Heki1, while the table gets the number minus one, e.g. 5
			' becomes 4 and 0 becomes -1. Positions 11–12 and 15–16 are never read.
			Ten2Heki1(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(446, SpaceDataKazu) = Ten2Heki1(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			' Turns a hex letter A–F at position 17 into its decimal value as a string, e.g. "C"
			' becomes "12". Digits and any other character pass through unchanged, so this column
			' holds "0" to "15" only when position 17 is a hex digit.
			Select Case kairyoCode
				Case "A"
					DataTable(447, SpaceDataKazu) = "10"
				Case "B"
					DataTable(447, SpaceDataKazu) = "11"
				Case "C"
					DataTable(447, SpaceDataKazu) = "12"
				Case "D"
					DataTable(447, SpaceDataKazu) = "13"
				Case "E"
					DataTable(447, SpaceDataKazu) = "14"
				Case "F"
					DataTable(447, SpaceDataKazu) = "15"
				Case Else
					DataTable(447, SpaceDataKazu) = kairyoCode
			End Select
            ' Takes the nine characters at positions 18–26; anything after position 26 is dropped.
            DataTable(448, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 2 Then 
			DataTable(449, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(450, SpaceDataKazu) = BuiNumber
			Ten2Heki2(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(451, SpaceDataKazu) = Ten2Heki2(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(452, SpaceDataKazu) = "10"
				Case "B"
					DataTable(452, SpaceDataKazu) = "11"
				Case "C"
					DataTable(452, SpaceDataKazu) = "12"
				Case "D"
					DataTable(452, SpaceDataKazu) = "13"
				Case "E"
					DataTable(452, SpaceDataKazu) = "14"
				Case "F"
					DataTable(452, SpaceDataKazu) = "15"
				Case Else
					DataTable(452, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(453, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 3 Then 
			DataTable(454, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(455, SpaceDataKazu) = BuiNumber
			Ten2Heki3(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(456, SpaceDataKazu) = Ten2Heki3(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(457, SpaceDataKazu) = "10"
				Case "B"
					DataTable(457, SpaceDataKazu) = "11"
				Case "C"
					DataTable(457, SpaceDataKazu) = "12"
				Case "D"
					DataTable(457, SpaceDataKazu) = "13"
				Case "E"
					DataTable(457, SpaceDataKazu) = "14"
				Case "F"
					DataTable(457, SpaceDataKazu) = "15"
				Case Else
					DataTable(457, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(458, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 4 Then 
			' In slot 4, rows 459–463 follow the same order as the other slots: prefix, BuiNumber,
			' number minus one, converted code, nine-character tail.
			DataTable(459, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(460, SpaceDataKazu) = BuiNumber
			Ten2Heki4(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(461, SpaceDataKazu) = Ten2Heki4(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(462, SpaceDataKazu) = "10"
				Case "B"
					DataTable(462, SpaceDataKazu) = "11"
				Case "C"
					DataTable(462, SpaceDataKazu) = "12"
				Case "D"
					DataTable(462, SpaceDataKazu) = "13"
				Case "E"
					DataTable(462, SpaceDataKazu) = "14"
				Case "F"
					DataTable(462, SpaceDataKazu) = "15"
				Case Else
					DataTable(462, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(463, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 5 Then 
			DataTable(464, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(465, SpaceDataKazu) = BuiNumber
			Ten2Heki5(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(466, SpaceDataKazu) = Ten2Heki5(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(467, SpaceDataKazu) = "10"
				Case "B"
					DataTable(467, SpaceDataKazu) = "11"
				Case "C"
					DataTable(467, SpaceDataKazu) = "12"
				Case "D"
					DataTable(467, SpaceDataKazu) = "13"
				Case "E"
					DataTable(467, SpaceDataKazu) = "14"
				Case "F"
					DataTable(467, SpaceDataKazu) = "15"
				Case Else
					DataTable(467, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(468, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 6 Then 
			DataTable(469, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(470, SpaceDataKazu) = BuiNumber
			Ten2Heki6(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(471, SpaceDataKazu) = Ten2Heki6(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(472, SpaceDataKazu) = "10"
				Case "B"
					DataTable(472, SpaceDataKazu) = "11"
				Case "C"
					DataTable(472, SpaceDataKazu) = "12"
				Case "D"
					DataTable(472, SpaceDataKazu) = "13"
				Case "E"
					DataTable(472, SpaceDataKazu) = "14"
				Case "F"
					DataTable(472, SpaceDataKazu) = "15"
				Case Else
					DataTable(472, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(473, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 7 Then 
			DataTable(474, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(475, SpaceDataKazu) = BuiNumber
			Ten2Heki7(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(476, SpaceDataKazu) = Ten2Heki7(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(477, SpaceDataKazu) = "10"
				Case "B"
					DataTable(477, SpaceDataKazu) = "11"
				Case "C"
					DataTable(477, SpaceDataKazu) = "12"
				Case "D"
					DataTable(477, SpaceDataKazu) = "13"
				Case "E"
					DataTable(477, SpaceDataKazu) = "14"
				Case "F"
					DataTable(477, SpaceDataKazu) = "15"
				Case Else
					DataTable(477, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(478, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 8 Then 
			' Slot 8 ends at row 483, the last row of the first group of blocks.
			DataTable(479, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(480, SpaceDataKazu) = BuiNumber
			Ten2Heki8(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(481, SpaceDataKazu) = Ten2Heki8(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(482, SpaceDataKazu) = "10"
				Case "B"
					DataTable(482, SpaceDataKazu) = "11"
				Case "C"
					DataTable(482, SpaceDataKazu) = "12"
				Case "D"
					DataTable(482, SpaceDataKazu) = "13"
				Case "E"
					DataTable(482, SpaceDataKazu) = "14"
				Case "F"
					DataTable(482, SpaceDataKazu) = "15"
				Case Else
					DataTable(482, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(483, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 9 Then 
			DataTable(1222, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1223, SpaceDataKazu) = BuiNumber
			Ten2Heki9(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(1224, SpaceDataKazu) = Ten2Heki9(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(1225, SpaceDataKazu) = "10"
				Case "B"
					DataTable(1225, SpaceDataKazu) = "11"
				Case "C"
					DataTable(1225, SpaceDataKazu) = "12"
				Case "D"
					DataTable(1225, SpaceDataKazu) = "13"
				Case "E"
					DataTable(1225, SpaceDataKazu) = "14"
				Case "F"
					DataTable(1225, SpaceDataKazu) = "15"
				Case Else
					DataTable(1225, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(1226, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 10 Then 
			DataTable(1227, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1228, SpaceDataKazu) = BuiNumber
			Ten2Heki10(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(1229, SpaceDataKazu) = Ten2Heki10(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(1230, SpaceDataKazu) = "10"
				Case "B"
					DataTable(1230, SpaceDataKazu) = "11"
				Case "C"
					DataTable(1230, SpaceDataKazu) = "12"
				Case "D"
					DataTable(1230, SpaceDataKazu) = "13"
				Case "E"
					DataTable(1230, SpaceDataKazu) = "14"
				Case "F"
					DataTable(1230, SpaceDataKazu) = "15"
				Case Else
					DataTable(1230, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(1231, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 11 Then 
			DataTable(1232, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1233, SpaceDataKazu) = BuiNumber
			Ten2Heki11(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(1234, SpaceDataKazu) = Ten2Heki11(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(1235, SpaceDataKazu) = "10"
				Case "B"
					DataTable(1235, SpaceDataKazu) = "11"
				Case "C"
					DataTable(1235, SpaceDataKazu) = "12"
				Case "D"
					DataTable(1235, SpaceDataKazu) = "13"
				Case "E"
					DataTable(1235, SpaceDataKazu) = "14"
				Case "F"
					DataTable(1235, SpaceDataKazu) = "15"
				Case Else
					DataTable(1235, SpaceDataKazu) = kairyoCode
			End Select
            DataTable(1236, SpaceDataKazu) = Mid(Bui, 18, 9)
		ElseIf TenjyoKazu(SpaceDataKazu) = 12 Then 
			DataTable(1237, SpaceDataKazu) = Mid(Bui, 1, 10)
			DataTable(1238, SpaceDataKazu) = BuiNumber
			Ten2Heki12(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
			DataTable(1239, SpaceDataKazu) = Ten2Heki12(SpaceDataKazu) - 1
			kairyoCode = Mid(Bui, 17, 1)
			Select Case kairyoCode
				Case "A"
					DataTable(1240, SpaceDataKazu) = "10"
				Case "B"
					DataTable(1240, SpaceDataKazu) = "11"
				Case "C"
					DataTable(1240, SpaceDataKazu) = "12"
				Case "D"
					DataTable(1240, SpaceDataKazu) = "13"
				Case "E"
					DataTable(1240, SpaceDataKazu) = "14"
				Case "F"
					DataTable(1240, SpaceDataKazu) = "15"
				Case Else
					DataTable(1240, SpaceDataKazu) = kairyoCode
			End Select
            ' Like the other tails, this stores only positions 18–26 of Bui and drops anything
            ' after them.
            DataTable(1241, SpaceDataKazu) = Mid(Bui, 18, 9)
		End If
		
	End Sub
End Class
