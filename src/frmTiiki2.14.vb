' Loads a fixed-column input file into the program's shared tables when Command1 is clicked, then
' walks each loaded record through a series of follow-up forms. Control runs top to bottom. The
' checked option button fixes a station name and two numbers, and three header lines set the date,
' period and flag fields. Terminated blocks of material, shadow and space lines then fill PSD,
' Kage and DataTable, along with per-space element counters. After file 1 closes, Form4, frmKage1
' and frmSpace are shown in turn, and each record passes through their set and get routines before
' frmMenu is shown maximized. Errors before the space block go to Error1, errors inside it end
' reading and continue to the forms, and a wrong weather type or too many elements stop the load
' and call Syokika.
Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
	
	'9/8輸出するデータの設定９／１３更新
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' The wait cursor set here is put back to the arrow on every exit label below (Close0,
		' Error1, Error2, Close1), so any new early exit must reset it as well.
		MDIForm1.Cursor = System.Windows.Forms.Cursors.WaitCursor
		' HikakuNumber is zeroed and Syokika2 runs before any field is read; the failure paths
		' further down call Syokika instead.
		HikakuNumber = 0
		Syokika2()
		'まずは気象データの設定を行う
		If Option1.Checked = True Then
			Timei = "sapporo"
			Ido = 43.05
			Keido = 141.333
		ElseIf Option2.Checked = True Then
			Timei = "asahikawa"
			Ido = 43.767
			Keido = 142.367
		ElseIf Option3.Checked = True Then
			Timei = "nemuro"
			Ido = 43.333
			Keido = 145.583
		ElseIf Option4.Checked = True Then
			Timei = "muroran"
			Ido = 42.333
			Keido = 140.967
		ElseIf Option5.Checked = True Then
			Timei = "akita"
			Ido = 39.717
			Keido = 140.1
		ElseIf Option6.Checked = True Then
			Timei = "morioka"
			Ido = 39.7
			Keido = 141.167
		ElseIf Option7.Checked = True Then
			Timei = "aomori"
			Ido = 40.817
			Keido = 140.767
		ElseIf Option8.Checked = True Then
			Timei = "hachinohe"
			Ido = 40.533
			Keido = 141.533
		ElseIf Option9.Checked = True Then
			Timei = "sendai"
			Ido = 38.267
			Keido = 140.9
		ElseIf Option10.Checked = True Then
			Timei = "yamagata"
			Ido = 38.25
			Keido = 140.35
		ElseIf Option11.Checked = True Then
			Timei = "fukushima"
			Ido = 37.75
			Keido = 140.467
		ElseIf Option12.Checked = True Then
			Timei = "niigata"
			Ido = 37.915
			Keido = 139.05
		ElseIf Option13.Checked = True Then
			Timei = "toyama"
			Ido = 36.7
			Keido = 137.2
		ElseIf Option14.Checked = True Then
			Timei = "utunomiya"
			Ido = 36.55
			Keido = 139.876
		ElseIf Option15.Checked = True Then
			Timei = "matumoto"
			Ido = 36.25
			Keido = 137.967
		ElseIf Option16.Checked = True Then
			Timei = "maebashi"
			Ido = 36.4
			Keido = 139.067
		ElseIf Option17.Checked = True Then
			Timei = "Tokyo"
			Ido = 35.683
			Keido = 139.767
		ElseIf Option18.Checked = True Then
			Timei = "osaka"
			Ido = 34.683
			Keido = 135.517
		ElseIf Option19.Checked = True Then
			Timei = "nagoya"
			Ido = 35.167
			Keido = 136.967
		ElseIf Option20.Checked = True Then
			Timei = "shizuoka"
			Ido = 34.967
			Keido = 138.4
		ElseIf Option21.Checked = True Then
			Timei = "yonago"
			Ido = 35.433
			Keido = 133.35
		ElseIf Option22.Checked = True Then
			Timei = "hiroshima"
			Ido = 34.4
			Keido = 132.467
		ElseIf Option23.Checked = True Then
			Timei = "fukuoka"
			Ido = 33.583
			Keido = 130.383
		ElseIf Option24.Checked = True Then
			Timei = "kumamoto"
			Ido = 32.817
			Keido = 130.717
		ElseIf Option25.Checked = True Then
			Timei = "takamatu"
			Ido = 34.317
			Keido = 134.05
		ElseIf Option26.Checked = True Then
			Timei = "kochi"
			Ido = 33.55
			Keido = 133.533
		ElseIf Option27.Checked = True Then
			Timei = "kagoshima"
			Ido = 31.567
			Keido = 130.55
		ElseIf Option28.Checked = True Then
			Timei = "naha"
			Ido = 26.2
			' Each branch writes all three values together, so a station added here must set all
			' three, or a value from an earlier selection is left behind.
			Keido = 127.683
		End If
		
		' From here until the space block, any run-time error jumps to Error1, which closes file 1
		' and abandons the load. That includes a missing file, LineInput reading past the last
		' line, or CShort overflowing on a five-character field such as 99999.
		On Error GoTo Error1
		
		' File number 1 stays open for the whole parse and is closed on every exit path. Filename2
		' must already hold the path when this runs.
		FileOpen(1, Filename2, OpenMode.Input)
		' The file name is appended straight after the title text with no separator; the failure
		' paths restore the bare title.
		MDIForm1.Text = "LESCOM SIMULATER" & Filename2
		'気象データのテーブル設定////////////////////////////////
		Gaiyo1 = LineInput(1)
		
		Tatemono = Mid(Gaiyo1, 11, 24) 'VBの仕様＜－スペースも数に入る
		
		' These Short locals hold the raw year, month, day and weather-type numbers only long
		' enough to choose a case.
		Dim NVal As Short
		Dim TVal As Short
		Dim NCVal As Short
		Dim SVal As Short
		
		'读入并解析文件第一行的年月日
		NVal = CShort(Val(Mid(Gaiyo1, 39, 2)))
		' Only 98, 99 and 0 are recognised; every other value, 97 included, falls to 1997 with
		' NenA 0. Because Val of blanks or non-digits is 0, a year field of two spaces selects
		' 2000 with NenA 3, not 1997.
		Select Case NVal
			Case 98
				NenC = "98"
				Nen = 1998
				NenA = 1
			Case 99
				NenC = "99"
				Nen = 1999
				NenA = 2
			Case 0
				NenC = "00"
				Nen = 2000
				NenA = 3
			Case Else
				NenC = "97"
				Nen = 1997
				NenA = 0
		End Select
		' Months 1 to 12 set Tuki and a zero-based TukiA one lower, e.g. 7 gives Tuki 7 and TukiA
		' 6. There is no Case Else, so 0 or 13 leaves both holding their earlier values.
		TVal = CShort(Val(Mid(Gaiyo1, 42, 2)))
		Select Case TVal
			Case 1
				Tuki = 1
				TukiA = 0
			Case 2
				Tuki = 2
				TukiA = 1
			Case 3
				Tuki = 3
				TukiA = 2
			Case 4
				Tuki = 4
				TukiA = 3
			Case 5
				Tuki = 5
				TukiA = 4
			Case 6
				Tuki = 6
				TukiA = 5
			Case 7
				Tuki = 7
				TukiA = 6
			Case 8
				Tuki = 8
				TukiA = 7
			Case 9
				Tuki = 9
				TukiA = 8
			Case 10
				Tuki = 10
				TukiA = 9
			Case 11
				Tuki = 11
				TukiA = 10
			Case 12
				Tuki = 12
				TukiA = 11
		End Select
		' The day uses the same mapping: 1 to 31 gives Niti and NitiA = Niti - 1, e.g. 15 gives
		' 14. The day is not checked against the month, and a value outside 1 to 31 leaves both
		' unchanged.
		NCVal = CShort(Val(Mid(Gaiyo1, 45, 2)))
		Select Case NCVal
			Case 1
				Niti = 1
				NitiA = 0
			Case 2
				Niti = 2
				NitiA = 1
			Case 3
				Niti = 3
				NitiA = 2
			Case 4
				Niti = 4
				NitiA = 3
			Case 5
				Niti = 5
				NitiA = 4
			Case 6
				Niti = 6
				NitiA = 5
			Case 7
				Niti = 7
				NitiA = 6
			Case 8
				Niti = 8
				NitiA = 7
			Case 9
				Niti = 9
				NitiA = 8
			Case 10
				Niti = 10
				NitiA = 9
			Case 11
				Niti = 11
				NitiA = 10
			Case 12
				Niti = 12
				NitiA = 11
			Case 13
				Niti = 13
				NitiA = 12
			Case 14
				Niti = 14
				NitiA = 13
			Case 15
				Niti = 15
				NitiA = 14
			Case 16
				Niti = 16
				NitiA = 15
			Case 17
				Niti = 17
				NitiA = 16
			Case 18
				Niti = 18
				NitiA = 17
			Case 19
				Niti = 19
				NitiA = 18
			Case 20
				Niti = 20
				NitiA = 19
			Case 21
				Niti = 21
				NitiA = 20
			Case 22
				Niti = 22
				NitiA = 21
			Case 23
				Niti = 23
				NitiA = 22
			Case 24
				Niti = 24
				NitiA = 23
			Case 25
				Niti = 25
				NitiA = 24
			Case 26
				Niti = 26
				NitiA = 25
			Case 27
				Niti = 27
				NitiA = 26
			Case 28
				Niti = 28
				NitiA = 27
			Case 29
				Niti = 29
				NitiA = 28
			Case 30
				Niti = 30
				NitiA = 29
			Case 31
				Niti = 31
				NitiA = 30
		End Select
		
		' Namae keeps characters 51 to 66 as raw text, trailing spaces included.
		Namae = Mid(Gaiyo1, 51, 16)
		'9/13気象データ２の追加
		'9/19曖昧であったテーブル設定を明確化した
		Gaiyo2 = LineInput(1)
		' SpaceKazu keeps the two leading characters of the second header line as text. The space
		' loop below does not use it as a bound; it stops on its own terminator line instead.
		SpaceKazu = Mid(Gaiyo2, 1, 2)
		
		' All four period years start at 1997. Only Nen5 can change, to 1998, in the year-end case
		' below.
		Nen2 = 1997
		Nen3 = 1997
		Nen4 = 1997
		Nen5 = 1997
		
		' Period 2's month and day come from columns 32 and 35, and period 3's from 38 and 41. The
		' suffixed copies differ: Tuki2A and Tuki2B equal Tuki2, while Niti2A, Tuki3A and Niti3A
		' are one lower, so a day of 1 gives Niti2A 0.
		Tuki2 = Val(Mid(Gaiyo2, 32, 2))
		Tuki2A = Tuki2
		Tuki2B = Tuki2
		Niti2 = Val(Mid(Gaiyo2, 35, 2))
		Niti2A = Niti2 - 1
		Niti2B = Niti2
		Tuki3 = Val(Mid(Gaiyo2, 38, 2))
		Tuki3A = Tuki3 - 1
		Niti3 = Val(Mid(Gaiyo2, 41, 2))
		Niti3A = Niti3 - 1
		
		'12/31〜1/1を含む冬季設計用期間の処理
		Dim Val1 As Short
		Dim Val2 As Short
		Dim Val3 As Short
		Dim Val4 As Short
		
		' Val1 to Val4 are read only to detect a period running from 12/31 to 1/1; they are not
		' stored anywhere.
		Val1 = CShort(Val(Mid(Gaiyo2, 58, 2))) '書き込む月の初期値
		Val2 = CShort(Val(Mid(Gaiyo2, 61, 2))) '書き込む日の初期値
		Val3 = CShort(Val(Mid(Gaiyo2, 65, 2))) '書き込む月の初期値
		Val4 = CShort(Val(Mid(Gaiyo2, 68, 2))) '書き込む日の初期値
		
		' When the four fields read 12, 31, 1 and 1, period 5's month and day come from columns 71
		' and 74 and Nen5 becomes 1998. Otherwise they come from columns 58 and 61, the same place
		' Val1 and Val2 were read. Example: 03 at column 71 gives Tuki5 3 and Tuki5A 2. Tuki4 and
		' Niti4 are read the same way in both branches.
		If Val1 = 12 And Val2 = 31 And Val3 = 1 And Val4 = 1 Then
			Nen5 = 1998
			Tuki4 = Val(Mid(Gaiyo2, 52, 2))
			Tuki4A = Tuki4
			Tuki4B = Tuki4
			Niti4 = Val(Mid(Gaiyo2, 55, 2))
			Niti4A = Niti4 - 1
			Niti4B = Niti4
			Tuki5 = Val(Mid(Gaiyo2, 71, 2))
			Tuki5A = Tuki5 - 1
			Niti5 = Val(Mid(Gaiyo2, 74, 2))
			Niti5A = Niti5 - 1
		Else
			Tuki4 = Val(Mid(Gaiyo2, 52, 2))
			Tuki4A = Tuki4
			Tuki4B = Tuki4
			Niti4 = Val(Mid(Gaiyo2, 55, 2))
			Niti4A = Niti4 - 1
			Niti4B = Niti4
			Tuki5 = Val(Mid(Gaiyo2, 58, 2))
			Tuki5A = Tuki5 - 1
			Niti5 = Val(Mid(Gaiyo2, 61, 2))
			Niti5A = Niti5 - 1
		End If
		
		' Third header line: Nisu and YobiNisu stay as five-character text. Columns 11 to 12 must
		' hold 1, or control jumps to Error2 and the load stops there.
		Gaiyo3 = LineInput(1)
		Nisu = Mid(Gaiyo3, 1, 5)
		YobiNisu = Mid(Gaiyo3, 6, 5)
		SVal = CShort(Val(Mid(Gaiyo3, 11, 2)))
		Select Case SVal
			Case 1
				Syurui = 1
				SyuruiA = 0
			Case Else
				GoTo Error2
		End Select
		' Hyoji and HyojiA receive the same number, taken from columns 13 to 14.
		Hyoji = Val(Mid(Gaiyo3, 13, 2))
		HyojiA = Hyoji
		' Thirteen two-character flags follow at columns 16, 18 and so on up to 40. Exactly two
		' spaces give 0 and anything else gives 1. A line too short to reach a flag makes Mid
		' return less than two spaces, so that flag becomes 1.
		Select Case Mid(Gaiyo3, 16, 2)
			Case "  "
				Chk1A = 0
			Case Else
				Chk1A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 18, 2)
			Case "  "
				Chk2A = 0
			Case Else
				Chk2A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 20, 2)
			Case "  "
				Chk3A = 0
			Case Else
				Chk3A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 22, 2)
			Case "  "
				Chk4A = 0
			Case Else
				Chk4A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 24, 2)
			Case "  "
				Chk5A = 0
			Case Else
				Chk5A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 26, 2)
			Case "  "
				Chk6A = 0
			Case Else
				Chk6A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 28, 2)
			Case "  "
				Chk7A = 0
			Case Else
				Chk7A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 30, 2)
			Case "  "
				Chk8A = 0
			Case Else
				Chk8A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 32, 2)
			Case "  "
				Chk9A = 0
			Case Else
				Chk9A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 34, 2)
			Case "  "
				Chk10A = 0
			Case Else
				Chk10A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 36, 2)
			Case "  "
				Chk11A = 0
			Case Else
				Chk11A = 1
		End Select
		
		Select Case Mid(Gaiyo3, 38, 2)
			Case "  "
				Chk12A = 0
			Case Else
				Chk12A = 1
		End Select
		Select Case Mid(Gaiyo3, 40, 2)
			Case "  "
				Chk13A = 0
			Case Else
				Chk13A = 1
		End Select
		'部材情報セット
		BuzaiDataKazu = 1
		' Sosu starts at 100 only so the Do Until test lets the first pass in. Each material
		' record begins with a line whose columns 1 to 5 give Sosu. A 0 there ends the block, but
		' that terminating line is still stored at BuzaiDataKazu before the loop exits.
		Sosu = 100
		Do Until Sosu = 0
			Buzai1(BuzaiDataKazu) = LineInput(1)
			Sosu = CShort(Val(Mid(Buzai1(BuzaiDataKazu), 1, 5)))
			' PSD(1) holds Sosu - 2, which is also the number of four-slot layers filled below,
			' e.g. Sosu 5 gives 3 layers. Layer k starts at PSD(4k - 1): layer 1 at PSD(3) and
			' layer 8 at PSD(31). PSD(2) keeps characters 11 to 30 as text.
			PSD(1, BuzaiDataKazu) = Sosu - 2
			PSD(2, BuzaiDataKazu) = Mid(Buzai1(BuzaiDataKazu), 11, 20)
			' Sosu decides how many more lines belong to the record: 3 and 4 read two, 5 and 6
			' read three, 7 and 8 read four, and 9 and 10 read five. Any other nonzero Sosu reads
			' none, so the following lines would be taken as new record headers.
			If Sosu = 3 Then
				Buzai2(BuzaiDataKazu) = LineInput(1)
				' The second line carries Netudentatu at columns 31 to 40, then the first layer as
				' four ten-character fields from column 41. The second field is multiplied by
				' 1000, e.g. 0.012 becomes 12, and Names1 repeats the layer's name text.
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				' With an odd Sosu the classification value sits at columns 31 to 40 of a line of
				' its own. 20 gives type A, a value equal to Netudentatu gives B, and anything
				' else gives C. Case 20 is tested first, so when Netudentatu is also 20 the record
				' is A.
				Select Case CShort(Val(Mid(Buzai3(BuzaiDataKazu), 31, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						' Only type C records get Cnameindex -1 and the four C fields, copied from
						' the first 40 characters of the same line. A and B records leave those
						' slots as they were.
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				End Select
			ElseIf Sosu = 4 Then
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				' With an even Sosu the third line holds two 40-character halves. Columns 1 to 40
				' fill the next layer, PSD(7) to PSD(10), with the same times-1000 rule on the
				' second field.
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				' Here the classification value is read from columns 71 to 80 of the layer line
				' itself, and a type C record takes its four fields from columns 41 to 80, rather
				' than reading a separate line as the odd counts do.
				Select Case CShort(Val(Mid(Buzai3(BuzaiDataKazu), 71, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				End Select
			ElseIf Sosu = 5 Then
				' Sosu 5 repeats the Sosu 4 layout, adds a third layer from the right half of the
				' third line into PSD(11) to PSD(14) and Names3, and then reads a fourth line that
				' holds only the classification at columns 31 to 40.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				Select Case CShort(Val(Mid(Buzai4(BuzaiDataKazu), 31, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				End Select
			ElseIf Sosu = 6 Then
				' Sosu 6 fills the fourth line's left half into PSD(15) to PSD(18) and Names4, and
				' takes its classification from columns 71 to 80 of that same line.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				PSD(15, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
				PSD(16, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
				PSD(17, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
				PSD(18, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				Names4(BuzaiDataKazu) = PSD(15, BuzaiDataKazu)
				
				Select Case CShort(Val(Mid(Buzai4(BuzaiDataKazu), 71, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 41, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 51, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 61, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 71, 10)
				End Select
			ElseIf Sosu = 7 Then
				' Sosu 7 fills both halves of the fourth line, up to PSD(22) and Names5, then
				' reads a fifth line for the classification.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				PSD(15, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
				PSD(16, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
				PSD(17, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
				PSD(18, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				Names4(BuzaiDataKazu) = PSD(15, BuzaiDataKazu)
				PSD(19, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 41, 10)
				PSD(20, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 51, 10)) * 1000
				PSD(21, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 61, 10)
				PSD(22, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 71, 10)
				Names5(BuzaiDataKazu) = PSD(19, BuzaiDataKazu)
				Buzai5(BuzaiDataKazu) = LineInput(1)
				Select Case CShort(Val(Mid(Buzai5(BuzaiDataKazu), 31, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 1, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 11, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 21, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 31, 10)
				End Select
			ElseIf Sosu = 8 Then
				' Sosu 8 adds the fifth line's left half as PSD(23) to PSD(26) and Names6, with
				' the classification at columns 71 to 80 of that line.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				PSD(15, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
				PSD(16, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
				PSD(17, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
				PSD(18, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				Names4(BuzaiDataKazu) = PSD(15, BuzaiDataKazu)
				PSD(19, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 41, 10)
				PSD(20, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 51, 10)) * 1000
				PSD(21, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 61, 10)
				PSD(22, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 71, 10)
				Names5(BuzaiDataKazu) = PSD(19, BuzaiDataKazu)
				Buzai5(BuzaiDataKazu) = LineInput(1)
				PSD(23, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 1, 10)
				PSD(24, BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 11, 10)) * 1000
				PSD(25, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 21, 10)
				PSD(26, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 31, 10)
				Names6(BuzaiDataKazu) = PSD(23, BuzaiDataKazu)
				Select Case CShort(Val(Mid(Buzai5(BuzaiDataKazu), 71, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 41, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 51, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 61, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 71, 10)
				End Select
			ElseIf Sosu = 9 Then
				' Sosu 9 fills both halves of the fifth line, up to PSD(30) and Names7, and reads
				' a sixth line for the classification.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				PSD(15, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
				PSD(16, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
				PSD(17, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
				PSD(18, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				Names4(BuzaiDataKazu) = PSD(15, BuzaiDataKazu)
				PSD(19, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 41, 10)
				PSD(20, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 51, 10)) * 1000
				PSD(21, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 61, 10)
				PSD(22, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 71, 10)
				Names5(BuzaiDataKazu) = PSD(19, BuzaiDataKazu)
				Buzai5(BuzaiDataKazu) = LineInput(1)
				PSD(23, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 1, 10)
				PSD(24, BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 11, 10)) * 1000
				PSD(25, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 21, 10)
				PSD(26, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 31, 10)
				Names6(BuzaiDataKazu) = PSD(23, BuzaiDataKazu)
				PSD(27, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 41, 10)
				PSD(28, BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 51, 10)) * 1000
				PSD(29, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 61, 10)
				PSD(30, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 71, 10)
				Names7(BuzaiDataKazu) = PSD(27, BuzaiDataKazu)
				Buzai6(BuzaiDataKazu) = LineInput(1)
				Select Case CShort(Val(Mid(Buzai6(BuzaiDataKazu), 31, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 1, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai6(BuzaiDataKazu), 11, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 21, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 31, 10)
				End Select
			ElseIf Sosu = 10 Then
				' Sosu 10 is the largest handled: eight layers ending at PSD(34) and Names8, with
				' the classification at columns 71 to 80 of the sixth line.
				Buzai2(BuzaiDataKazu) = LineInput(1)
				Netudentatu(BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 31, 10))
				PSD(3, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				PSD(4, BuzaiDataKazu) = Val(Mid(Buzai2(BuzaiDataKazu), 51, 10)) * 1000
				PSD(5, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 61, 10)
				PSD(6, BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 71, 10)
				Names1(BuzaiDataKazu) = Mid(Buzai2(BuzaiDataKazu), 41, 10)
				Buzai3(BuzaiDataKazu) = LineInput(1)
				PSD(7, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 1, 10)
				PSD(8, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 11, 10)) * 1000
				PSD(9, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 21, 10)
				PSD(10, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 31, 10)
				Names2(BuzaiDataKazu) = PSD(7, BuzaiDataKazu)
				PSD(11, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 41, 10)
				PSD(12, BuzaiDataKazu) = Val(Mid(Buzai3(BuzaiDataKazu), 51, 10)) * 1000
				PSD(13, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 61, 10)
				PSD(14, BuzaiDataKazu) = Mid(Buzai3(BuzaiDataKazu), 71, 10)
				Names3(BuzaiDataKazu) = PSD(11, BuzaiDataKazu)
				Buzai4(BuzaiDataKazu) = LineInput(1)
				PSD(15, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 1, 10)
				PSD(16, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 11, 10)) * 1000
				PSD(17, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 21, 10)
				PSD(18, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 31, 10)
				Names4(BuzaiDataKazu) = PSD(15, BuzaiDataKazu)
				PSD(19, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 41, 10)
				PSD(20, BuzaiDataKazu) = Val(Mid(Buzai4(BuzaiDataKazu), 51, 10)) * 1000
				PSD(21, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 61, 10)
				PSD(22, BuzaiDataKazu) = Mid(Buzai4(BuzaiDataKazu), 71, 10)
				Names5(BuzaiDataKazu) = PSD(19, BuzaiDataKazu)
				Buzai5(BuzaiDataKazu) = LineInput(1)
				PSD(23, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 1, 10)
				PSD(24, BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 11, 10)) * 1000
				PSD(25, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 21, 10)
				PSD(26, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 31, 10)
				Names6(BuzaiDataKazu) = PSD(23, BuzaiDataKazu)
				PSD(27, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 41, 10)
				PSD(28, BuzaiDataKazu) = Val(Mid(Buzai5(BuzaiDataKazu), 51, 10)) * 1000
				PSD(29, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 61, 10)
				PSD(30, BuzaiDataKazu) = Mid(Buzai5(BuzaiDataKazu), 71, 10)
				Names7(BuzaiDataKazu) = PSD(27, BuzaiDataKazu)
				Buzai6(BuzaiDataKazu) = LineInput(1)
				PSD(31, BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 1, 10)
				PSD(32, BuzaiDataKazu) = Val(Mid(Buzai6(BuzaiDataKazu), 11, 10)) * 1000
				PSD(33, BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 21, 10)
				PSD(34, BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 31, 10)
				Names8(BuzaiDataKazu) = PSD(31, BuzaiDataKazu)
				Select Case CShort(Val(Mid(Buzai6(BuzaiDataKazu), 71, 10)))
					Case 20
						HType(BuzaiDataKazu) = "A"
						HTypeIndex(BuzaiDataKazu) = 0
					Case Netudentatu(BuzaiDataKazu)
						HType(BuzaiDataKazu) = "B"
						HTypeIndex(BuzaiDataKazu) = 1
					Case Else
						HType(BuzaiDataKazu) = "C"
						HTypeIndex(BuzaiDataKazu) = 2
						Cnameindex(BuzaiDataKazu) = -1
						Cname(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 41, 10)
						CAtusa(BuzaiDataKazu) = Val(Mid(Buzai6(BuzaiDataKazu), 51, 10)) * 1000
						CNetuyoryo(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 61, 10)
						CNetuden(BuzaiDataKazu) = Mid(Buzai6(BuzaiDataKazu), 71, 10)
				End Select
			End If
			' The index also advances for the terminating line, so after the loop it is two past
			' the last real record.
			BuzaiDataKazu = BuzaiDataKazu + 1
		Loop
		' Trace: three records followed by a 0 line leave BuzaiDataKazu at 5, so maxrec is 3 and
		' row 4 holds the terminator. That row's first two PSD slots are cleared here; PSD(1)
		' there would otherwise read -2. A block that starts with 0 gives maxrec 0.
		maxrec = BuzaiDataKazu - 2
		PSD(1, maxrec + 1) = Nothing
		PSD(2, maxrec + 1) = Nothing
		
		'影をセット///////////////////////////////////////////////////
		KageDataKazu = 1
		' Shadow lines follow the same pattern. Columns 11 to 12 give KageNumber, and 0 ends the
		' block after that line is stored. Each line splits into a ten-character name, nine
		' six-character fields into Kage(3) to Kage(11), and HG from column 68, all kept as text.
		KageNumber = 100
		Do Until KageNumber = 0
			Kage2(KageDataKazu) = LineInput(1)
			KageNumber = CShort(Val(Mid(Kage2(KageDataKazu), 11, 2)))
			Kage(2, KageDataKazu) = KageNumber
			Kage(1, KageDataKazu) = Mid(Kage2(KageDataKazu), 1, 10)
			Kage(3, KageDataKazu) = Mid(Kage2(KageDataKazu), 14, 6)
			Kage(4, KageDataKazu) = Mid(Kage2(KageDataKazu), 20, 6)
			Kage(5, KageDataKazu) = Mid(Kage2(KageDataKazu), 26, 6)
			Kage(6, KageDataKazu) = Mid(Kage2(KageDataKazu), 32, 6)
			Kage(7, KageDataKazu) = Mid(Kage2(KageDataKazu), 38, 6)
			Kage(8, KageDataKazu) = Mid(Kage2(KageDataKazu), 44, 6)
			Kage(9, KageDataKazu) = Mid(Kage2(KageDataKazu), 50, 6)
			Kage(10, KageDataKazu) = Mid(Kage2(KageDataKazu), 56, 6)
			Kage(11, KageDataKazu) = Mid(Kage2(KageDataKazu), 62, 6)
			HG(KageDataKazu) = Mid(Kage2(KageDataKazu), 68, 6)
			KageDataKazu = KageDataKazu + 1
		Loop
		' Max is the number of shadow records, two less than the index for the same reason as
		' maxrec. Every slot of the terminator row is cleared so it cannot be taken for a record.
		Max = KageDataKazu - 2
		Kage(2, Max + 1) = Nothing
		Kage(1, Max + 1) = Nothing
		Kage(3, Max + 1) = Nothing
		Kage(4, Max + 1) = Nothing
		Kage(5, Max + 1) = Nothing
		Kage(6, Max + 1) = Nothing
		Kage(7, Max + 1) = Nothing
		Kage(8, Max + 1) = Nothing
		Kage(9, Max + 1) = Nothing
		Kage(10, Max + 1) = Nothing
		Kage(11, Max + 1) = Nothing
		HG(Max + 1) = Nothing
		
		' From here on, any error jumps to Error0, including LineInput running past the end of the
		' file. Error0 is also the normal exit of the space loop, so a file that ends inside the
		' space block still loads and goes on to the forms.
		On Error GoTo Error0
		
		SpaceDataKazu = 1
		' Both numbers start at 100 only so the outer and inner loops enter at least once.
		SpaceNumber1 = 100
		BuiNumber = 100
		
		' Each space record is a header line, three lines of six numbers plus flags, and then
		' element lines up to one with 0 at columns 11 to 12. The test is at the top, so a header
		' reading 0 still has its following lines read and processed before the loop ends.
		Do Until SpaceNumber1 = 0
			Space1(SpaceDataKazu) = LineInput(1)
			SpaceNumber1 = CShort(Val(Mid(Space1(SpaceDataKazu), 1, 2)))
			' DataTable(1) to (4) come from the header: the number, a two-character field, 22
			' characters from column 5 and ten from column 27, all kept as text except the number.
			DataTable(1, SpaceDataKazu) = SpaceNumber1
			DataTable(2, SpaceDataKazu) = Mid(Space1(SpaceDataKazu), 3, 2)
			DataTable(3, SpaceDataKazu) = Mid(Space1(SpaceDataKazu), 5, 22)
			DataTable(4, SpaceDataKazu) = Mid(Space1(SpaceDataKazu), 27, 10)
			Space2(SpaceDataKazu) = LineInput(1)
			' These are declared As Object, so the arithmetic below is late bound, which Option
			' Strict Off at the top of the file allows.
			Dim MTime As Object
			Dim Hour As Object
			Dim MinT As Object
			Dim SunrisT As Object
			Dim SunSetT As Object
			Dim WeatherT As Object
			' Columns 6 to 35 hold six five-character numbers. The first three are stored as read
			' in DataTable(5) to (7). Each of them is also the temperature used with one of the
			' last three: the first with the fourth, the second with the fifth, and the third with
			' the sixth.
			MTime = Val(Mid(Space2(SpaceDataKazu), 6, 5))
			Hour = Val(Mid(Space2(SpaceDataKazu), 11, 5))
			MinT = Val(Mid(Space2(SpaceDataKazu), 16, 5))
			SunrisT = Val(Mid(Space2(SpaceDataKazu), 21, 5))
			SunSetT = Val(Mid(Space2(SpaceDataKazu), 26, 5))
			'９／１０修正
			WeatherT = Val(Mid(Space2(SpaceDataKazu), 31, 5))
			DataTable(5, SpaceDataKazu) = MTime
			DataTable(6, SpaceDataKazu) = Hour
			DataTable(7, SpaceDataKazu) = MinT
			Dim Res1_1 As Object
			Dim ESXXX1_1 As Object
			' Res1_1 is log10 of the Goff-Gratch saturation vapour pressure over water, with the
			' temperature in degrees Celsius shifted by 273.16. At 0 the five terms sum to about
			' 0.786, so ESXXX1_1 comes out near 6.11.
			Res1_1 = -7.90298 * (373.16 / (273.16 + MTime) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MTime)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MTime) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MTime) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			' The stored value is 1033 * x * 100 / (es * (622 + x)), where x is the paired field
			' and es is the value just computed. For x = 3.8 at 0 this gives 392540 / (6.11 *
			' 625.8), about 102.7.
			DataTable(8, SpaceDataKazu) = 1033 * SunrisT * 100 / (ESXXX1_1 * (622 + SunrisT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + Hour) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + Hour)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + Hour) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + Hour) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(9, SpaceDataKazu) = 1033 * SunSetT * 100 / (ESXXX1_1 * (622 + SunSetT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + MinT) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MinT)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MinT) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MinT) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(10, SpaceDataKazu) = 1033 * WeatherT * 100 / (ESXXX1_1 * (622 + WeatherT))
			' Three characters at columns 39 to 41 are kept as text.
			DataTable(11, SpaceDataKazu) = Mid(Space2(SpaceDataKazu), 39, 3)
			Dim TVal2 As Object
			' Twelve three-character fields follow, at columns 43 to 60 and 63 to 80, with 61 and
			' 62 skipped. A 0, blank or non-numeric field stores -1 in DataTable and 0 in the ON
			' or OFF array. Any other value n stores n + 1 and n, e.g. 8 gives 9 and 8.
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 43, 3))
			If TVal2 = 0 Then
				DataTable(12, SpaceDataKazu) = -1
				ON1(SpaceDataKazu) = 0
			Else
				DataTable(12, SpaceDataKazu) = TVal2 + 1
				ON1(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 46, 3))
			If TVal2 = 0 Then
				DataTable(13, SpaceDataKazu) = -1
				OFF1(SpaceDataKazu) = 0
			Else
				DataTable(13, SpaceDataKazu) = TVal2 + 1
				OFF1(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 49, 3))
			If TVal2 = 0 Then
				DataTable(14, SpaceDataKazu) = -1
				ON2(SpaceDataKazu) = 0
			Else
				DataTable(14, SpaceDataKazu) = TVal2 + 1
				ON2(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 52, 3))
			If TVal2 = 0 Then
				DataTable(15, SpaceDataKazu) = -1
				OFF2(SpaceDataKazu) = 0
			Else
				DataTable(15, SpaceDataKazu) = TVal2 + 1
				OFF2(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 55, 3))
			If TVal2 = 0 Then
				DataTable(16, SpaceDataKazu) = -1
				ON3(SpaceDataKazu) = 0
			Else
				DataTable(16, SpaceDataKazu) = TVal2 + 1
				ON3(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 58, 3))
			If TVal2 = 0 Then
				DataTable(17, SpaceDataKazu) = -1
				OFF3(SpaceDataKazu) = 0
			Else
				DataTable(17, SpaceDataKazu) = TVal2 + 1
				OFF3(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 63, 3))
			If TVal2 = 0 Then
				DataTable(18, SpaceDataKazu) = -1
				ON4(SpaceDataKazu) = 0
			Else
				DataTable(18, SpaceDataKazu) = TVal2 + 1
				ON4(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 66, 3))
			If TVal2 = 0 Then
				DataTable(19, SpaceDataKazu) = -1
				OFF4(SpaceDataKazu) = 0
			Else
				DataTable(19, SpaceDataKazu) = TVal2 + 1
				OFF4(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 69, 3))
			If TVal2 = 0 Then
				DataTable(20, SpaceDataKazu) = -1
				ON5(SpaceDataKazu) = 0
			Else
				DataTable(20, SpaceDataKazu) = TVal2 + 1
				ON5(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 72, 3))
			If TVal2 = 0 Then
				DataTable(21, SpaceDataKazu) = -1
				OFF5(SpaceDataKazu) = 0
			Else
				DataTable(21, SpaceDataKazu) = TVal2 + 1
				OFF5(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 75, 3))
			If TVal2 = 0 Then
				DataTable(22, SpaceDataKazu) = -1
				ON6(SpaceDataKazu) = 0
			Else
				DataTable(22, SpaceDataKazu) = TVal2 + 1
				ON6(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space2(SpaceDataKazu), 78, 3))
			If TVal2 = 0 Then
				DataTable(23, SpaceDataKazu) = -1
				OFF6(SpaceDataKazu) = 0
			Else
				DataTable(23, SpaceDataKazu) = TVal2 + 1
				OFF6(SpaceDataKazu) = TVal2
			End If
			' The second numeric line repeats the same layout one block further on, into
			' DataTable(24) to (42) and ON7 to OFF12, 19 slots after the first line's.
			Space3(SpaceDataKazu) = LineInput(1)
			MTime = Val(Mid(Space3(SpaceDataKazu), 6, 5))
			Hour = Val(Mid(Space3(SpaceDataKazu), 11, 5))
			MinT = Val(Mid(Space3(SpaceDataKazu), 16, 5))
			SunrisT = Val(Mid(Space3(SpaceDataKazu), 21, 5))
			SunSetT = Val(Mid(Space3(SpaceDataKazu), 26, 5))
			WeatherT = Val(Mid(Space3(SpaceDataKazu), 31, 5))
			DataTable(24, SpaceDataKazu) = MTime
			DataTable(25, SpaceDataKazu) = Hour
			DataTable(26, SpaceDataKazu) = MinT
			Res1_1 = -7.90298 * (373.16 / (273.16 + MTime) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MTime)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MTime) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MTime) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(27, SpaceDataKazu) = 1033 * SunrisT * 100 / (ESXXX1_1 * (622 + SunrisT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + Hour) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + Hour)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + Hour) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + Hour) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(28, SpaceDataKazu) = 1033 * SunSetT * 100 / (ESXXX1_1 * (622 + SunSetT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + MinT) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MinT)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MinT) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MinT) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(29, SpaceDataKazu) = 1033 * WeatherT * 100 / (ESXXX1_1 * (622 + WeatherT))
			DataTable(30, SpaceDataKazu) = Mid(Space3(SpaceDataKazu), 39, 3)
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 43, 3))
			If TVal2 = 0 Then
				DataTable(31, SpaceDataKazu) = -1
				ON7(SpaceDataKazu) = 0
			Else
				DataTable(31, SpaceDataKazu) = TVal2 + 1
				ON7(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 46, 3))
			If TVal2 = 0 Then
				DataTable(32, SpaceDataKazu) = -1
				OFF7(SpaceDataKazu) = 0
			Else
				DataTable(32, SpaceDataKazu) = TVal2 + 1
				OFF7(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 49, 3))
			If TVal2 = 0 Then
				DataTable(33, SpaceDataKazu) = -1
				ON8(SpaceDataKazu) = 0
			Else
				DataTable(33, SpaceDataKazu) = TVal2 + 1
				ON8(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 52, 3))
			If TVal2 = 0 Then
				DataTable(34, SpaceDataKazu) = -1
				OFF8(SpaceDataKazu) = 0
			Else
				DataTable(34, SpaceDataKazu) = TVal2 + 1
				OFF8(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 55, 3))
			If TVal2 = 0 Then
				DataTable(35, SpaceDataKazu) = -1
				ON9(SpaceDataKazu) = 0
			Else
				DataTable(35, SpaceDataKazu) = TVal2 + 1
				ON9(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 58, 3))
			If TVal2 = 0 Then
				DataTable(36, SpaceDataKazu) = -1
				OFF9(SpaceDataKazu) = 0
			Else
				DataTable(36, SpaceDataKazu) = TVal2 + 1
				OFF9(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 63, 3))
			If TVal2 = 0 Then
				DataTable(37, SpaceDataKazu) = -1
				ON10(SpaceDataKazu) = 0
			Else
				DataTable(37, SpaceDataKazu) = TVal2 + 1
				ON10(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 66, 3))
			If TVal2 = 0 Then
				DataTable(38, SpaceDataKazu) = -1
				OFF10(SpaceDataKazu) = 0
			Else
				DataTable(38, SpaceDataKazu) = TVal2 + 1
				OFF10(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 69, 3))
			If TVal2 = 0 Then
				DataTable(39, SpaceDataKazu) = -1
				ON11(SpaceDataKazu) = 0
			Else
				DataTable(39, SpaceDataKazu) = TVal2 + 1
				ON11(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 72, 3))
			If TVal2 = 0 Then
				DataTable(40, SpaceDataKazu) = -1
				OFF11(SpaceDataKazu) = 0
			Else
				DataTable(40, SpaceDataKazu) = TVal2 + 1
				OFF11(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 75, 3))
			If TVal2 = 0 Then
				DataTable(41, SpaceDataKazu) = -1
				ON12(SpaceDataKazu) = 0
			Else
				DataTable(41, SpaceDataKazu) = TVal2 + 1
				ON12(SpaceDataKazu) = TVal2
			End If
			TVal2 = Val(Mid(Space3(SpaceDataKazu), 78, 3))
			If TVal2 = 0 Then
				DataTable(42, SpaceDataKazu) = -1
				OFF12(SpaceDataKazu) = 0
			Else
				DataTable(42, SpaceDataKazu) = TVal2 + 1
				OFF12(SpaceDataKazu) = TVal2
			End If
			' The third numeric line supplies only the six numbers and the text field, into
			' DataTable(43) to (49); it has no on/off fields.
			Space4(SpaceDataKazu) = LineInput(1)
			MTime = Val(Mid(Space4(SpaceDataKazu), 6, 5))
			Hour = Val(Mid(Space4(SpaceDataKazu), 11, 5))
			MinT = Val(Mid(Space4(SpaceDataKazu), 16, 5))
			SunrisT = Val(Mid(Space4(SpaceDataKazu), 21, 5))
			SunSetT = Val(Mid(Space4(SpaceDataKazu), 26, 5))
			WeatherT = Val(Mid(Space4(SpaceDataKazu), 31, 5))
			DataTable(43, SpaceDataKazu) = MTime
			DataTable(44, SpaceDataKazu) = Hour
			DataTable(45, SpaceDataKazu) = MinT
			Res1_1 = -7.90298 * (373.16 / (273.16 + MTime) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MTime)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MTime) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MTime) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(46, SpaceDataKazu) = 1033 * SunrisT * 100 / (ESXXX1_1 * (622 + SunrisT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + Hour) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + Hour)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + Hour) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + Hour) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(47, SpaceDataKazu) = 1033 * SunSetT * 100 / (ESXXX1_1 * (622 + SunSetT))
			Res1_1 = -7.90298 * (373.16 / (273.16 + MinT) - 1) + 5.02808 * (System.Math.Log(373.16 / (273.16 + MinT)) / System.Math.Log(10)) - 1.3816 * 10 ^ (-7) * (10 ^ (11.344 * (1 - (273.16 + MinT) / 373.16)) - 1) + 8.1328 * 10 ^ (-3) * (10 ^ (-3.49149 * (373.16 / (273.16 + MinT) - 1)) - 1) + System.Math.Log(1013.246) / System.Math.Log(10)
			ESXXX1_1 = 10 ^ Res1_1
			DataTable(48, SpaceDataKazu) = 1033 * WeatherT * 100 / (ESXXX1_1 * (622 + WeatherT))
			DataTable(49, SpaceDataKazu) = Mid(Space4(SpaceDataKazu), 39, 3)
			
			' The per-space element counters restart at zero here, and the caps tested after each
			' element routine read these counters. Kagu and Gaiki have no counter reset here and
			' no cap.
			YaneKazu(SpaceDataKazu) = 0
			GKazu(SpaceDataKazu) = 0
			UGKazu(SpaceDataKazu) = 0
			GlassKazu(SpaceDataKazu) = 0
			TenjyoKazu(SpaceDataKazu) = 0
			YukaKazu(SpaceDataKazu) = 0
			DomaKazu(SpaceDataKazu) = 0
			MajiKazu(SpaceDataKazu) = 0
			UMajiKazu(SpaceDataKazu) = 0
			Sukima1Kazu(SpaceDataKazu) = 0
			Sukima2Kazu(SpaceDataKazu) = 0
			ShomeiKazu(SpaceDataKazu) = 0
			JintaiKazu(SpaceDataKazu) = 0
			KiguKazu(SpaceDataKazu) = 0
			
			' Each element line gives its kind at columns 11 to 12 and is left in Bui for the
			' routine called. Kinds 5 and 6, 7 and 8, and 10 and 11 share a routine. A 0 ends this
			' space's elements, and numbers above 19 read the line and do nothing.
			Do Until BuiNumber = 0
				Bui = LineInput(1)
				BuiNumber = CShort(Val(Mid(Bui, 11, 2)))
				If BuiNumber = 1 Then
					Yane()
					' Each cap is tested right after its routine, so the load stops as soon as the
					' counter reaches it: 13 for most kinds, 5 for kind 9, 6 for kind 13, 7 for
					' kind 14 and 9 for kind 16. The message appears before the jump, because
					' Close1 shows none.
					If YaneKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの屋根データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 2 Then
					GAIHEKI()
					If GKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの外壁データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 3 Then
					UsuiGaiheki()
					If UGKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの薄い外壁データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 4 Then
					GLASS()
					If GlassKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルのガラスデータが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 5 Or BuiNumber = 6 Then
					Tenjyo()
					If TenjyoKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの天井データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 7 Or BuiNumber = 8 Then
					Yuka()
					If YukaKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの床データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 9 Then
					Doma()
					If DomaKazu(SpaceDataKazu) = 5 Then
						MsgBox("旧ファイルの土間床データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 10 Or BuiNumber = 11 Then
					Maji()
					If MajiKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの間仕切りデータが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 12 Then
					UMaji()
					If UMajiKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの薄い間仕切りデータが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 13 Then
					Sukima1()
					If Sukima1Kazu(SpaceDataKazu) = 6 Then
						MsgBox("旧ファイルの隙間風（１）データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 14 Then
					Sukima2()
					If Sukima2Kazu(SpaceDataKazu) = 7 Then
						MsgBox("旧ファイルの隙間風（2）データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 15 Then
					' Kind 15 calls Kagu with no count check, and kind 19 likewise calls Gaiki
					' with none.
					Kagu()
				ElseIf BuiNumber = 16 Then
					Shomei()
					If ShomeiKazu(SpaceDataKazu) = 9 Then
						MsgBox("旧ファイルの照明データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 17 Then
					Jintai()
					If JintaiKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの人体データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 18 Then
					Kigu()
					If KiguKazu(SpaceDataKazu) = 13 Then
						MsgBox("旧ファイルの器具データが多くてこのアプリケーションには読み込めません", MsgBoxStyle.Critical, "LESCOM")
						GoTo Close1
					End If
				ElseIf BuiNumber = 19 Then
					Gaiki()
				End If
			Loop
			' BuiNumber is still 0 from the inner loop's last line, so without this reset the next
			' space would skip its element lines entirely.
			BuiNumber = 100
			SpaceDataKazu = SpaceDataKazu + 1
		Loop
' Reached both by the normal end of the space loop and by any error raised after the handler
' switch above.
Error0:
		FileClose(1)
		' If the block ends with a 0 header whose later lines are all present, SpaceDataKazu has
		' moved past that row and MaxRec1 includes it. If reading fails partway through record n,
		' SpaceDataKazu is still n and MaxRec1 is n - 1, leaving out the partial record.
		MaxRec1 = SpaceDataKazu - 1
		TargetRec1 = 1
		Rec = 1
		' Form4 must be showing before the loop, because the loop writes its lblRec and moves
		' focus to its txtHekitai.
		Form4.Show()
		TargetRec = 1
		Record = 1
		
		'部材レコードセット
		Do Until TargetRec = maxrec + 1
			' Each pass calls the routines in a fixed order around the two counters. Remake3,
			' SetData2 and Remake4 run for the current record, both counters then advance, and
			' Complete2 and GetData2 run with the next one. Remake4 repeats only while a next
			' record exists, and with maxrec 0 the loop never runs.
			Remake3()
			SetData2()
			Remake4()
			TargetRec = TargetRec + 1
			Record = Record + 1
			Complete2()
			GetData2()
			If TargetRec <> maxrec + 1 Then
				Remake4()
			End If
			' Record has already advanced, so the button follows the type of the record one past
			' the one just set. It is visible only for type C, index 2.
			If HTypeIndex(Record) = 2 Then
				Form4.cmdSansyo.Visible = True
			Else
				Form4.cmdSansyo.Visible = False
			End If
			' The label shows the advanced TargetRec against maxrec, e.g. 2/3 after the first
			' pass.
			Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
			Form4.txtHekitai.Focus()
		Loop
		Form4.Close()
		
		' Shadow records go through frmKage1 in the same way: KageSetData for Target, then Target
		' and R advance, then KageGetData. With Max 0 nothing runs.
		frmKage1.Show()
		Target = 1
		R = 1
		Do Until Target = Max + 1
			KageSetData()
			Target = Target + 1
			R = R + 1
			KageGetData()
			frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))
		Loop
		frmKage1.Close()
		frmSpace.Show()
		TargetRec1 = 1
		Rec = 1
		
		' Unlike the two loops above, this one leaves through GoTo Close0 right after the last
		' record is set. SpaceClear, SpaceGetFirstData and the label update therefore run only
		' when a further record exists.
		Do Until TargetRec1 = MaxRec1 + 1
			SpaceSetFirstData()
			SpaceSetFirstData2()
			TargetRec1 = TargetRec1 + 1
			Rec = Rec + 1
			If TargetRec1 = MaxRec1 + 1 Then
				GoTo Close0
			End If
			SpaceClear()
			SpaceGetFirstData()
			frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
		Loop
Close0:
		' Form1 is shown and closed at once, then this form closes before frmMenu appears
		' maximized. TargetRec1 and Rec are set back to 1 once the loading is finished.
		frmSpace.Close()
		Form1.Show()
		Form1.Close()
		Me.Close()
		frmMenu.Show()
		frmMenu.WindowState = System.Windows.Forms.FormWindowState.Maximized
		TargetRec1 = 1
		Rec = 1
		MDIForm1.Cursor = System.Windows.Forms.Cursors.Arrow
		Exit Sub
		
' Error1 handles any failure before the space block. After the message it closes file 1 and this
' form, runs Syokika, and restores the bare window title and the arrow cursor.
Error1:
		MsgBox("ファイルを開くときにエラーが発生しました。", MsgBoxStyle.Critical, "LESCOM")
		FileClose(1)
		Me.Close()
		Syokika()
		MDIForm1.Text = "LESCOM SIMULATER"
		MDIForm1.Cursor = System.Windows.Forms.Cursors.Arrow
		Exit Sub
		
' Reached only from the weather-type check on the third header line; the cleanup that follows
' matches Error1 step for step.
Error2:
		MsgBox("気象データの種類が標準でないものは読み込めません。", MsgBoxStyle.Critical, "LESCOM")
		FileClose(1)
		Me.Close()
		Syokika()
		MDIForm1.Text = "LESCOM SIMULATER"
		MDIForm1.Cursor = System.Windows.Forms.Cursors.Arrow
		Exit Sub
' Reached when an element cap is hit. The message naming the element was already shown, so this
' path only closes file 1 and this form, runs Syokika, and restores the title and cursor.
Close1:
		FileClose(1)
		Me.Close()
		Syokika()
		MDIForm1.Text = "LESCOM SIMULATER"
		MDIForm1.Cursor = System.Windows.Forms.Cursors.Arrow
	End Sub
End Class
