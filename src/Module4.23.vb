Partial Module Module4
    ' Readers for the .Les file (OpenFile). Each is the mirror of the writer named in its
    ' comment: every Write/WriteLine there is an Input into the same variable here, in the same
    ' branches and loops. Runs of consecutive DataTable/KPSD/PSD fields are read in a For Fld loop.

    ' Mirror of HozonIso (Module4.7.vb).
    Public Sub HirakuIso()
        ' Every Input here must match, in order and count, a field of the writer. One added,
        ' dropped or moved Input shifts every later value into the wrong variable for the rest of
        ' the file, and Input raises an error once it reads past the end.
        Dim Fld As Integer
        ' The header fields come first. Namae and SpaceKazu sit between the dates and Ido here,
        ' unlike the field order on Form1, so this order is the file's and not the form's.
        Input(1, Timei)
        Input(1, Tatemono)
        Input(1, Nen)
        Input(1, Tuki)
        Input(1, Niti)
        Input(1, Namae)
        Input(1, SpaceKazu)
        Input(1, Ido)
        Input(1, Keido)
        Input(1, Nen2)
        Input(1, Tuki2)
        Input(1, Niti2)
        Input(1, Nen3)
        Input(1, Tuki3)
        Input(1, Niti3)
        Input(1, Nen4)
        Input(1, Tuki4)
        Input(1, Niti4)
        Input(1, Nen5)
        Input(1, Tuki5)
        Input(1, Niti5)
        Input(1, Nisu)
        Input(1, YobiNisu)
        ' Syurui and Hyoji are list indexes. Form1.GetForm1Data shows them only when they are
        ' numeric and below the list's item count, so an out-of-range value read here leaves that
        ' list blank.
        Input(1, Syurui)
        Input(1, Hyoji)
        ' Chk1A to Chk14A are fourteen single values read in a row, with no loop or count of their
        ' own.
        Input(1, Chk1A)
        Input(1, Chk2A)
        Input(1, Chk3A)
        Input(1, Chk4A)
        Input(1, Chk5A)
        Input(1, Chk6A)
        Input(1, Chk7A)
        Input(1, Chk8A)
        Input(1, Chk9A)
        Input(1, Chk10A)
        Input(1, Chk11A)
        Input(1, Chk12A)
        Input(1, Chk13A)
        Input(1, Chk14A)
        ' maxrec is the count of wall records that follow. WallItems later turns the same value
        ' into one list item per wall, numbered 1 to maxrec.
        Input(1, maxrec)
        Dim j As Object, i As Object
        ' When maxrec is Nothing, the branch still reads exactly one wall record into index 1, the
        ' same one-record layout the writer emits in that case. A file written that way holds one
        ' record, not zero.
        If IsNothing(maxrec) = True Then
            For i = 1 To 1 Step 1
                Input(1, PSD(1, i))
                Input(1, PSD(2, i))
                Input(1, i)
                For Fld = 3 To 34
                    Input(1, PSD(Fld, i))
                Next
                Input(1, Situgai(i))
                Input(1, Situnai(i))
            Next
        Else
            ' Each wall record is PSD(1), then PSD(2), one value read into the loop variable, the
            ' 32 fields PSD(3) to PSD(34), then Situgai and Situnai. That is 37 values per wall,
            ' so a maxrec of 3 consumes 111 values.
            For i = 1 To maxrec Step 1
                Input(1, PSD(1, i))
                Input(1, PSD(2, i))
                Input(1, i)
                ' PSD(2, k) is the text WallItems shows after "k:", so the walls are listed in
                ' this read order.
                For Fld = 3 To 34
                    Input(1, PSD(Fld, i))
                Next
                Input(1, Situgai(i))
                Input(1, Situnai(i))
            Next
        End If
        ' Max is the count of shade records. KageItems uses the same value for its list, with
        ' index k meaning shade k and index 0 meaning none.
        Input(1, Max)
        ' As with maxrec, a Nothing count still reads one shade record into index 1.
        If IsNothing(Max) = True Then
            For j = 1 To 1 Step 1
                For Fld = 1 To 11
                    Input(1, Kage(Fld, j))
                Next
                Input(1, Kage(13, j))
                Input(1, HG(j))
                Input(1, K(j))
            Next
        Else
            For j = 1 To Max Step 1
                ' Kage fields 1 to 11 are read here, then field 13 on the next Input. Field 12 is
                ' skipped by this reader, so Kage(12, j) keeps whatever it held before the file
                ' was opened.
                For Fld = 1 To 11
                    Input(1, Kage(Fld, j))
                Next
                ' After Kage(13, j) come HG(j) and K(j), making 14 values per shade. KageItems
                ' lists Kage(1, k) as each shade's name.
                Input(1, Kage(13, j))
                Input(1, HG(j))
                Input(1, K(j))
            Next
        End If
    End Sub

    ' Mirror of HozonIso4 (Module4.15.vb).
    Public Sub HirakuIso4()
        ' The record count MaxRec1 is taken as already set; this sub never reads it. Every record,
        ' or the single one when MaxRec1 is Nothing, repeats the whole block below.
        Dim Fld As Integer
        Dim RecCnt As Object
        If IsNothing(MaxRec1) Then
            For RecCnt = 1 To 1
                ' Rows 1104 to 1143 are 40 fields, eight five-row partition entries (entries 5 to
                ' 12). They are the second range that HikakuModule.SELECT31 walks with Blocks(600,
                ' 5, 4, 1104, 8).
                For Fld = 1104 To 1143
                    Input(1, DataTable(Fld, RecCnt))
                Next
                ' Maji2Heki5 to 12 are read right after their eight partition entries, one per
                ' entry in the same order.
                Input(1, Maji2Heki5(RecCnt))
                Input(1, Maji2Heki6(RecCnt))
                Input(1, Maji2Heki7(RecCnt))
                Input(1, Maji2Heki8(RecCnt))
                Input(1, Maji2Heki9(RecCnt))
                Input(1, Maji2Heki10(RecCnt))
                Input(1, Maji2Heki11(RecCnt))
                Input(1, Maji2Heki12(RecCnt))
                ' Rows 1144 to 1159 are outer-wall entries 11 and 12, eight rows each, which
                ' SELECT2 reaches through Blocks(146, 8, 10, 1144, 2). GHeki11/12 and Gkage11/12
                ' follow for those two entries.
                For Fld = 1144 To 1159
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, GHeki11(RecCnt))
                Input(1, GHeki12(RecCnt))
                Input(1, Gkage11(RecCnt))
                Input(1, Gkage12(RecCnt))
                ' Rows 1160 to 1177 are thin outer-wall entries 11 and 12, nine rows each, as in
                ' Blocks(226, 9, 10, 1160, 2). Their UHeki and Ukage values follow.
                For Fld = 1160 To 1177
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, UHeki11(RecCnt))
                Input(1, UHeki12(RecCnt))
                Input(1, Ukage11(RecCnt))
                Input(1, Ukage12(RecCnt))
                ' Rows 1178 to 1221 are glass entries 9 to 12, eleven rows each, as in Blocks(316,
                ' 11, 8, 1178, 4). For example, entry 10 starts at 1178 + 11 = 1189.
                For Fld = 1178 To 1221
                    Input(1, DataTable(Fld, RecCnt))
                Next
                ' For each of glass entries 9 to 12 come its Glass and Glasskage values. Then come
                ' its four schedule indexes DOT, DCT, EOT and ECT, each grouped by kind across the
                ' four entries, not by entry.
                Input(1, Glass9(RecCnt))
                Input(1, Glass10(RecCnt))
                Input(1, Glass11(RecCnt))
                Input(1, Glass12(RecCnt))
                Input(1, Glasskage9(RecCnt))
                Input(1, Glasskage10(RecCnt))
                Input(1, Glasskage11(RecCnt))
                Input(1, Glasskage12(RecCnt))
                Input(1, DOTIndex9(RecCnt))
                Input(1, DOTIndex10(RecCnt))
                Input(1, DOTIndex11(RecCnt))
                Input(1, DOTIndex12(RecCnt))
                Input(1, DCTIndex9(RecCnt))
                Input(1, DCTIndex10(RecCnt))
                Input(1, DCTIndex11(RecCnt))
                Input(1, DCTIndex12(RecCnt))
                Input(1, EOTIndex9(RecCnt))
                Input(1, EOTIndex10(RecCnt))
                Input(1, EOTIndex11(RecCnt))
                Input(1, EOTIndex12(RecCnt))
                Input(1, ECTIndex9(RecCnt))
                Input(1, ECTIndex10(RecCnt))
                Input(1, ECTIndex11(RecCnt))
                Input(1, ECTIndex12(RecCnt))
                ' Rows 1222 to 1241 (twenty rows) come before the four Ten2Heki values 9 to 12.
                ' Rows 1242 to 1261 come before the four Yuka2Heki values in the same pattern.
                For Fld = 1222 To 1241
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Ten2Heki9(RecCnt))
                Input(1, Ten2Heki10(RecCnt))
                Input(1, Ten2Heki11(RecCnt))
                Input(1, Ten2Heki12(RecCnt))
                For Fld = 1242 To 1261
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Yuka2Heki9(RecCnt))
                Input(1, Yuka2Heki10(RecCnt))
                Input(1, Yuka2Heki11(RecCnt))
                Input(1, Yuka2Heki12(RecCnt))
                For Fld = 1262 To 1301
                    Input(1, DataTable(Fld, RecCnt))
                Next
            Next RecCnt
        Else
            ' This branch is line for line the same as the one-record branch above, with the loop
            ' running 1 to MaxRec1. A change to the field order must be made in both.
            For RecCnt = 1 To MaxRec1
                For Fld = 1104 To 1143
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Maji2Heki5(RecCnt))
                Input(1, Maji2Heki6(RecCnt))
                Input(1, Maji2Heki7(RecCnt))
                Input(1, Maji2Heki8(RecCnt))
                Input(1, Maji2Heki9(RecCnt))
                Input(1, Maji2Heki10(RecCnt))
                Input(1, Maji2Heki11(RecCnt))
                Input(1, Maji2Heki12(RecCnt))
                For Fld = 1144 To 1159
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, GHeki11(RecCnt))
                Input(1, GHeki12(RecCnt))
                Input(1, Gkage11(RecCnt))
                Input(1, Gkage12(RecCnt))
                For Fld = 1160 To 1177
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, UHeki11(RecCnt))
                Input(1, UHeki12(RecCnt))
                Input(1, Ukage11(RecCnt))
                Input(1, Ukage12(RecCnt))
                For Fld = 1178 To 1221
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Glass9(RecCnt))
                Input(1, Glass10(RecCnt))
                Input(1, Glass11(RecCnt))
                Input(1, Glass12(RecCnt))
                Input(1, Glasskage9(RecCnt))
                Input(1, Glasskage10(RecCnt))
                Input(1, Glasskage11(RecCnt))
                Input(1, Glasskage12(RecCnt))
                Input(1, DOTIndex9(RecCnt))
                Input(1, DOTIndex10(RecCnt))
                Input(1, DOTIndex11(RecCnt))
                Input(1, DOTIndex12(RecCnt))
                Input(1, DCTIndex9(RecCnt))
                Input(1, DCTIndex10(RecCnt))
                Input(1, DCTIndex11(RecCnt))
                Input(1, DCTIndex12(RecCnt))
                Input(1, EOTIndex9(RecCnt))
                Input(1, EOTIndex10(RecCnt))
                Input(1, EOTIndex11(RecCnt))
                Input(1, EOTIndex12(RecCnt))
                Input(1, ECTIndex9(RecCnt))
                Input(1, ECTIndex10(RecCnt))
                Input(1, ECTIndex11(RecCnt))
                Input(1, ECTIndex12(RecCnt))
                For Fld = 1222 To 1241
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Ten2Heki9(RecCnt))
                Input(1, Ten2Heki10(RecCnt))
                Input(1, Ten2Heki11(RecCnt))
                Input(1, Ten2Heki12(RecCnt))
                For Fld = 1242 To 1261
                    Input(1, DataTable(Fld, RecCnt))
                Next
                Input(1, Yuka2Heki9(RecCnt))
                Input(1, Yuka2Heki10(RecCnt))
                Input(1, Yuka2Heki11(RecCnt))
                Input(1, Yuka2Heki12(RecCnt))
                For Fld = 1262 To 1301
                    Input(1, DataTable(Fld, RecCnt))
                Next
            Next RecCnt
        End If
    End Sub

    ' Mirror of HozonIso5 (Module4.16.vb).
    Public Sub HirakuIso5()
        Dim Fld As Integer
        Dim ICou2 As Object
        ' Each record is DataTable rows 1302 to 1333 (32 fields), then 16 schedule indexes. These
        ' are grouped by kind (SKDST, SKDET, SKEST, SKEET), each for slots 7 to 10.
        If IsNothing(MaxRec1) Then
            For ICou2 = 1 To 1
                For Fld = 1302 To 1333
                    Input(1, DataTable(Fld, ICou2))
                Next
                Input(1, SKDSTIndex7(ICou2))
                Input(1, SKDSTIndex8(ICou2))
                Input(1, SKDSTIndex9(ICou2))
                Input(1, SKDSTIndex10(ICou2))
                Input(1, SKDETIndex7(ICou2))
                Input(1, SKDETIndex8(ICou2))
                Input(1, SKDETIndex9(ICou2))
                Input(1, SKDETIndex10(ICou2))
                Input(1, SKESTIndex7(ICou2))
                Input(1, SKESTIndex8(ICou2))
                Input(1, SKESTIndex9(ICou2))
                Input(1, SKESTIndex10(ICou2))
                Input(1, SKEETIndex7(ICou2))
                Input(1, SKEETIndex8(ICou2))
                Input(1, SKEETIndex9(ICou2))
                Input(1, SKEETIndex10(ICou2))
            Next
        Else
            ' Same order as the single-record branch. Both branches must change together, or files
            ' written with and without a count will read differently.
            For ICou2 = 1 To MaxRec1
                For Fld = 1302 To 1333
                    Input(1, DataTable(Fld, ICou2))
                Next
                Input(1, SKDSTIndex7(ICou2))
                Input(1, SKDSTIndex8(ICou2))
                Input(1, SKDSTIndex9(ICou2))
                Input(1, SKDSTIndex10(ICou2))
                Input(1, SKDETIndex7(ICou2))
                Input(1, SKDETIndex8(ICou2))
                Input(1, SKDETIndex9(ICou2))
                Input(1, SKDETIndex10(ICou2))
                Input(1, SKESTIndex7(ICou2))
                Input(1, SKESTIndex8(ICou2))
                Input(1, SKESTIndex9(ICou2))
                Input(1, SKESTIndex10(ICou2))
                Input(1, SKEETIndex7(ICou2))
                Input(1, SKEETIndex8(ICou2))
                Input(1, SKEETIndex9(ICou2))
                Input(1, SKEETIndex10(ICou2))
            Next
        End If
    End Sub

    ' Mirror of HozonIso6 (Module4.16.vb).
    Public Sub HirakuIso6()
        Dim Fld As Integer
        Dim ICou2 As Object
        If IsNothing(MaxRec1) Then
            For ICou2 = 1 To 1
                ' Ten rows from 1334 per record. Module1.TypeSukima2Hozon15 takes the draught flag
                ' of entry e from row 1334 + e − 1, so entry 1 reads row 1334 and entry 5 reads
                ' row 1338.
                For Fld = 1334 To 1343
                    Input(1, DataTable(Fld, ICou2))
                Next
            Next
        Else
            For ICou2 = 1 To MaxRec1
                For Fld = 1334 To 1343
                    Input(1, DataTable(Fld, ICou2))
                Next
            Next
        End If
    End Sub

    ' Mirror of HozonIso7 (Module4.17.vb).
	Public Sub HirakuIso7()
		Dim Fld As Integer
		Dim CntRec1 As Object
		' Chk15A is read once, before the record loop, so it is not repeated per record.
		Input(1, Chk15A)
		If IsNothing(MaxRec1) Then
			For CntRec1 = 1 To 1
				' Each record reads rows 1344 to 1589, then a second run from 1580 to 1663. Both
				' runs are kept in the file's order, and the value read last is the one a row
				' keeps.
				For Fld = 1344 To 1589
				    Input(1, DataTable(Fld, CntRec1))
				Next
				For Fld = 1580 To 1663
				    Input(1, DataTable(Fld, CntRec1))
				Next
			Next CntRec1
		Else
			For CntRec1 = 1 To MaxRec1
				For Fld = 1344 To 1589
				    Input(1, DataTable(Fld, CntRec1))
				Next
				For Fld = 1580 To 1663
				    Input(1, DataTable(Fld, CntRec1))
				Next
			Next CntRec1
		End If
	End Sub

    ' Mirror of HozonIso8 (Module4.18.vb).
    Public Sub HirakuIso8()
        Dim Fld As Integer
        Dim HozonINDEX7 As Object
        If IsNothing(MaxRec1) Then
            For HozonINDEX7 = 1 To 1
                ' Each record is the 320 consecutive rows 1664 to 1983, with nothing else between
                ' them.
                For Fld = 1664 To 1983
                    Input(1, DataTable(Fld, HozonINDEX7))
                Next
            Next
        Else
            For HozonINDEX7 = 1 To MaxRec1
                For Fld = 1664 To 1983
                    Input(1, DataTable(Fld, HozonINDEX7))
                Next
            Next
        End If
    End Sub

    ' Mirror of HozonIso9 (Module4.19.vb).
    Public Sub HirakuIso9()
        Dim Fld As Integer
        Dim i As Object
        If IsNothing(MaxRec1) Then
            For i = 1 To 1
                ' Each record is 226 rows from 1984 to 2209, then 202 rows from 4170 to 4371. The
                ' higher range is read straight after, not at the end of the file.
                For Fld = 1984 To 2209
                    Input(1, DataTable(Fld, i))
                Next
                For Fld = 4170 To 4371
                    Input(1, DataTable(Fld, i))
                Next
            Next i
        Else
            For i = 1 To MaxRec1
                For Fld = 1984 To 2209
                    Input(1, DataTable(Fld, i))
                Next
                For Fld = 4170 To 4371
                    Input(1, DataTable(Fld, i))
                Next
            Next i
        End If
    End Sub

    ' Mirror of HozonIso12 (Module4.9.vb).
    Public Sub HirakuIso12()
        Dim Fld As Integer
        Dim IA As Object
        Dim J As Short
        ' J is a Short, which still covers row 3645, the highest index of these loops. The Fld
        ' loops that follow use Integer.
        If IsNothing(MaxRec1) Then
            For IA = 1 To 1 Step 1
                ' The loops and single reads from 2210 up to 3645 cover every row in between, 1436
                ' fields in all, in ascending order. The single Inputs only mark where the
                ' writer's own loops divide.
                For J = 2210 To 2401
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2402, IA))
                For J = 2403 To 2582
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2583, IA))
                For J = 2584 To 2775
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2776, IA))
                For J = 2777 To 2884
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2885, IA))
                For J = 2886 To 3065
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3066, IA))
                For J = 3067 To 3234
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3235, IA))
                For J = 3236 To 3439
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3440, IA))
                For J = 3441 To 3644
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3645, IA))
                ' After row 3645 the record continues with 3701 to 3704, then 3730 to 3873, then
                ' 3778 to 4169. Rows 3778 onward include the occupant and equipment schedule rows
                ' that Module1.JintaiRow and KiguRows print.
                For Fld = 3701 To 3704
                    Input(1, DataTable(Fld, IA))
                Next
                For Fld = 3730 To 3873
                    Input(1, DataTable(Fld, IA))
                Next
                For Fld = 3778 To 4169
                    Input(1, DataTable(Fld, IA))
                Next
            Next IA
        Else
            For IA = 1 To MaxRec1 Step 1
                For J = 2210 To 2401
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2402, IA))
                For J = 2403 To 2582
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2583, IA))
                For J = 2584 To 2775
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2776, IA))
                For J = 2777 To 2884
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(2885, IA))
                For J = 2886 To 3065
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3066, IA))
                For J = 3067 To 3234
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3235, IA))
                For J = 3236 To 3439
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3440, IA))
                For J = 3441 To 3644
                    Input(1, DataTable(J, IA))
                Next J
                Input(1, DataTable(3645, IA))
                For Fld = 3701 To 3704
                    Input(1, DataTable(Fld, IA))
                Next
                For Fld = 3730 To 3873
                    Input(1, DataTable(Fld, IA))
                Next
                For Fld = 3778 To 4169
                    Input(1, DataTable(Fld, IA))
                Next
            Next IA
        End If
        ' Chk16A to Chk20A are read once, after every record, so they come last in this sub's part
        ' of the file.
        Input(1, Chk16A)
        Input(1, Chk17A)
        Input(1, Chk18A)
        Input(1, Chk19A)
        Input(1, Chk20A)
    End Sub

    ' Mirror of HozonIso13 (Module4.10.vb).
    Public Sub HirakuIso13()
        Dim Fld As Integer
        Dim RecCount1 As Short
        If IsNothing(MaxRec1) Then
            For RecCount1 = 1 To 1
                For Fld = 3706 To 3729
                    Input(1, DataTable(Fld, RecCount1))
                Next
            Next
        Else
            ' CShort converts the count for the Short loop variable, so a MaxRec1 above 32767
            ' raises an overflow error here.
            For RecCount1 = 1 To CShort(MaxRec1)
                ' Each record is the 24 rows 3706 to 3729.
                For Fld = 3706 To 3729
                    Input(1, DataTable(Fld, RecCount1))
                Next
            Next
        End If
    End Sub

    ' Mirror of HozonYKKIso1 (Module4.20.vb).
	Sub HirakuZENVAVIOIso1()
		Dim Fld As Integer
		Dim i As Short
		' Kmaxrec, the count of openings, is read first. KaikoItems lists opening k as "k:"
		' followed by KPSD(1, k).
		Input(1, Kaikobu.Kmaxrec)
		' A Nothing count still reads one opening into index 1, the same rule as maxrec and Max.
		If IsNothing(Kaikobu.Kmaxrec) Then
			For i = 1 To 1
				For Fld = 1 To 141
				    Input(1, Kaikobu.KPSD(Fld, i))
				Next
			Next
		Else
			For i = 1 To Kaikobu.Kmaxrec
				' Each opening is KPSD fields 1 to 141, so two openings consume 282 values.
				For Fld = 1 To 141
				    Input(1, Kaikobu.KPSD(Fld, i))
				Next
			Next
		End If
	End Sub

    ' Mirror of HozonYKKIso2 (Module4.21.vb).
    Public Sub HirakuZENVAVIOIso2()
        Dim Fld As Integer
        Dim i As Short
        ' Only the one-record branch reads here. With MaxRec1 set, this sub reads nothing, and the
        ' per-record reading is done by HirakuZENVAVIOIso3 instead.
        If IsNothing(MaxRec1) Then
            For i = 1 To 1
                ' Rows 3646 to 3700 hold six windows. The four K*Index values of window n are
                ' interleaved with its rows: KDOTIndex after row 3650 + 9(n − 1), then KDCT, KEOT
                ' and KECT, each after the next row. Window 2 therefore has its indexes after rows
                ' 3659, 3660, 3661 and 3662.
                For Fld = 3646 To 3650
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex1(i))
                Input(1, DataTable(3651, i))
                Input(1, KDCTIndex1(i))
                Input(1, DataTable(3652, i))
                Input(1, KEOTIndex1(i))
                Input(1, DataTable(3653, i))
                Input(1, KECTIndex1(i))
                For Fld = 3654 To 3659
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex2(i))
                Input(1, DataTable(3660, i))
                Input(1, KDCTIndex2(i))
                Input(1, DataTable(3661, i))
                Input(1, KEOTIndex2(i))
                Input(1, DataTable(3662, i))
                Input(1, KECTIndex2(i))
                For Fld = 3663 To 3668
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex3(i))
                Input(1, DataTable(3669, i))
                Input(1, KDCTIndex3(i))
                Input(1, DataTable(3670, i))
                Input(1, KEOTIndex3(i))
                Input(1, DataTable(3671, i))
                Input(1, KECTIndex3(i))
                For Fld = 3672 To 3677
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex4(i))
                Input(1, DataTable(3678, i))
                Input(1, KDCTIndex4(i))
                Input(1, DataTable(3679, i))
                Input(1, KEOTIndex4(i))
                Input(1, DataTable(3680, i))
                Input(1, KECTIndex4(i))
                For Fld = 3681 To 3686
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex5(i))
                Input(1, DataTable(3687, i))
                Input(1, KDCTIndex5(i))
                Input(1, DataTable(3688, i))
                Input(1, KEOTIndex5(i))
                Input(1, DataTable(3689, i))
                Input(1, KECTIndex5(i))
                For Fld = 3690 To 3695
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex6(i))
                Input(1, DataTable(3696, i))
                Input(1, KDCTIndex6(i))
                Input(1, DataTable(3697, i))
                Input(1, KEOTIndex6(i))
                Input(1, DataTable(3698, i))
                Input(1, KECTIndex6(i))
                ' Rows 3699, 3700 and 3705 close the window block. Module1.YKKAPRows reads the
                ' window count from row 3700 and writes at most six windows from it.
                Input(1, DataTable(3699, i))
                Input(1, DataTable(3700, i))
                Input(1, DataTable(3705, i))
                ' Kaiko and Kaikokage come in pairs per window, 1 to 6, after every DataTable row
                ' of the block.
                Input(1, Kaiko1(i))
                Input(1, Kaikokage1(i))
                Input(1, Kaiko2(i))
                Input(1, Kaikokage2(i))
                Input(1, Kaiko3(i))
                Input(1, Kaikokage3(i))
                Input(1, Kaiko4(i))
                Input(1, Kaikokage4(i))
                Input(1, Kaiko5(i))
                Input(1, Kaikokage5(i))
                Input(1, Kaiko6(i))
                Input(1, Kaikokage6(i))
            Next i
        End If
    End Sub

    ' Mirror of HozonYKKIso3 (Module4.21.vb).
    Public Sub HirakuZENVAVIOIso3()
        Dim Fld As Integer
        Dim i
        ' With MaxRec1 set, this reads the same per-window layout as HirakuZENVAVIOIso2 once for
        ' each record from 1 to MaxRec1. With MaxRec1 Nothing it reads nothing.
        If IsNothing(MaxRec1) <> True Then
            For i = 1 To MaxRec1
                For Fld = 3646 To 3650
                    Input(1, DataTable(Fld, i))
                Next
                ' The field order here must stay identical to HirakuZENVAVIOIso2's single-record
                ' block, since both read the layout of the same window rows.
                Input(1, KDOTIndex1(i))
                Input(1, DataTable(3651, i))
                Input(1, KDCTIndex1(i))
                Input(1, DataTable(3652, i))
                Input(1, KEOTIndex1(i))
                Input(1, DataTable(3653, i))
                Input(1, KECTIndex1(i))
                For Fld = 3654 To 3659
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex2(i))
                Input(1, DataTable(3660, i))
                Input(1, KDCTIndex2(i))
                Input(1, DataTable(3661, i))
                Input(1, KEOTIndex2(i))
                Input(1, DataTable(3662, i))
                Input(1, KECTIndex2(i))
                For Fld = 3663 To 3668
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex3(i))
                Input(1, DataTable(3669, i))
                Input(1, KDCTIndex3(i))
                Input(1, DataTable(3670, i))
                Input(1, KEOTIndex3(i))
                Input(1, DataTable(3671, i))
                Input(1, KECTIndex3(i))
                For Fld = 3672 To 3677
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex4(i))
                Input(1, DataTable(3678, i))
                Input(1, KDCTIndex4(i))
                Input(1, DataTable(3679, i))
                Input(1, KEOTIndex4(i))
                Input(1, DataTable(3680, i))
                Input(1, KECTIndex4(i))
                For Fld = 3681 To 3686
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex5(i))
                Input(1, DataTable(3687, i))
                Input(1, KDCTIndex5(i))
                Input(1, DataTable(3688, i))
                Input(1, KEOTIndex5(i))
                Input(1, DataTable(3689, i))
                Input(1, KECTIndex5(i))
                For Fld = 3690 To 3695
                    Input(1, DataTable(Fld, i))
                Next
                Input(1, KDOTIndex6(i))
                Input(1, DataTable(3696, i))
                Input(1, KDCTIndex6(i))
                Input(1, DataTable(3697, i))
                Input(1, KEOTIndex6(i))
                Input(1, DataTable(3698, i))
                Input(1, KECTIndex6(i))
                Input(1, DataTable(3699, i))
                Input(1, DataTable(3700, i))
                Input(1, DataTable(3705, i))
                ' The Kaiko/Kaikokage pairs are the last values of each record, so the next record
                ' starts again at row 3646.
                Input(1, Kaiko1(i))
                Input(1, Kaikokage1(i))
                Input(1, Kaiko2(i))
                Input(1, Kaikokage2(i))
                Input(1, Kaiko3(i))
                Input(1, Kaikokage3(i))
                Input(1, Kaiko4(i))
                Input(1, Kaikokage4(i))
                Input(1, Kaiko5(i))
                Input(1, Kaikokage5(i))
                Input(1, Kaiko6(i))
                Input(1, Kaikokage6(i))
            Next i
        End If
    End Sub

End Module
