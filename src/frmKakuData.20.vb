' Loads one stored record, the column picked by TargetRec1, into the controls of frmWetMeshGlass
' across twelve stages, which are control indices 0 to 11. Each stage reads a block of sixteen
' DataTable rows starting at 2584 + 16 × stage index. Its eight time combo boxes take their
' selections from per-stage index arrays, whose names end in the stage number 1 to 12. An empty
' array entry is rewritten to -1 in place before its combo is set. Option Strict Off lets the
' stored values convert implicitly into Text strings and SelectedIndex integers.
Option Strict Off
Option Explicit On

Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Needs TargetRec1 to be a valid column for DataTable and for every index array, and each
	''' control array on frmWetMeshGlass to have at least twelve entries. The only data it changes
	''' is empty index-array entries, which become -1. Each Text or SelectedIndex assignment raises
	''' the control's TextChanged or SelectedIndexChanged event, so any handlers on frmWetMeshGlass
	''' run during the load.
	''' </summary>
	Public Sub GetWetMeshGlass()
		
		
		'湿式メッシュ/ガラス【１段目】
		'上メッシュ
		frmWetMeshGlass.txt1(0).Text = DataTable(2584, TargetRec1)
		' Stage 1 block base is 2584: txt1 reads base + 0 and txt2 reads base + 1 = 2585.
		frmWetMeshGlass.txt2(0).Text = DataTable(2585, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(0).SelectedIndex = DataTable(2586, TargetRec1)
		' cboGlass and cboKage read base + 2 and base + 3 straight into SelectedIndex with no
		' empty guard. The stored value must therefore convert to -1 or to a position inside that
		' combo's item list, or the assignment throws.
		frmWetMeshGlass.cboKage(0).SelectedIndex = DataTable(2587, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(0).Text = DataTable(2588, TargetRec1) 'min
		' txt3, txt4 and txt5 take base + 4 to base + 6 as plain text; no check is made that the
		' min, mea and max values are in order.
		frmWetMeshGlass.txt4(0).Text = DataTable(2589, TargetRec1) 'mea
		' Rows base + 7 to base + 10 are not read here; the next four combos are filled from the
		' index arrays instead of DataTable.
		frmWetMeshGlass.txt5(0).Text = DataTable(2590, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex1(TargetRec1) = "" Then MWDOTIndex1(TargetRec1) = -1
		' The guard on the line above must run before this assignment. An empty entry becomes -1,
		' which a ComboBox takes as no selection, and it stays -1 in the array for later readers.
		' A non-empty entry is used directly as the item position.
		frmWetMeshGlass.cboHeijituOpen(0).SelectedIndex = MWDOTIndex1(TargetRec1)
		If MWDCTIndex1(TargetRec1) = "" Then MWDCTIndex1(TargetRec1) = -1
		' The D arrays feed the cboHeijitu combos and the E arrays feed the cboSyumatu combos. OT
		' entries go to Open and CT entries go to Close.
		frmWetMeshGlass.cboHeijituClose(0).SelectedIndex = MWDCTIndex1(TargetRec1)
		'終末OT
		If MWEOTIndex1(TargetRec1) = "" Then MWEOTIndex1(TargetRec1) = -1
		' Same guard-then-assign pair as above; each guard writes only to its own array element,
		' so the four combos are independent.
		frmWetMeshGlass.cboSyumatuOpen(0).SelectedIndex = MWEOTIndex1(TargetRec1)
		If MWECTIndex1(TargetRec1) = "" Then MWECTIndex1(TargetRec1) = -1
		' A non-empty entry outside -1 to Items.Count - 1 makes SelectedIndex throw, and that
		' stops the rest of the load.
		frmWetMeshGlass.cboSyumatuClose(0).SelectedIndex = MWECTIndex1(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(0).Text = DataTable(2595, TargetRec1)

		' txt6 just above reads base + 11 = 2595, the last DataTable row this stage uses. The four
		' combos that follow take their values from the MSW arrays with the same empty-to -1 rule.
		If MSWDOTIndex1(TargetRec1) = "" Then MSWDOTIndex1(TargetRec1) = -1
		' MSWDOT feeds the Start combo and MSWDCT feeds the End combo for cboHeijituSansui,
		' mirroring the Open and Close pairing above.
		frmWetMeshGlass.cboHeijituSansuiStart(0).SelectedIndex = MSWDOTIndex1(TargetRec1)
		If MSWDCTIndex1(TargetRec1) = "" Then MSWDCTIndex1(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(0).SelectedIndex = MSWDCTIndex1(TargetRec1)

		If MSWEOTIndex1(TargetRec1) = "" Then MSWEOTIndex1(TargetRec1) = -1
		' The MSWE arrays fill the cboSyumatuSansui pair in the same order as the MSWD arrays.
		frmWetMeshGlass.cboSyumatuSansuiStart(0).SelectedIndex = MSWEOTIndex1(TargetRec1)
		If MSWECTIndex1(TargetRec1) = "" Then MSWECTIndex1(TargetRec1) = -1
		' Stage 1 ends here. No DataTable row from base + 12 to base + 15 is read before stage 2
		' starts at base + 16.
		frmWetMeshGlass.cboSyumatuSansuiEnd(0).SelectedIndex = MSWECTIndex1(TargetRec1)


		'湿式メッシュ/ガラス【２段目】
		'上メッシュ
		frmWetMeshGlass.txt1(1).Text = DataTable(2600, TargetRec1)
		' Stage 2 base is 2584 + 16 × 1 = 2600, so txt2(1) reads 2601. Each later stage shifts by
		' another 16 rows.
		frmWetMeshGlass.txt2(1).Text = DataTable(2601, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(1).SelectedIndex = DataTable(2602, TargetRec1)
		' cboKage(1) reads 2600 + 3 = 2603 and has the same no-guard rule as stage 1.
		frmWetMeshGlass.cboKage(1).SelectedIndex = DataTable(2603, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(1).Text = DataTable(2604, TargetRec1) 'min
		frmWetMeshGlass.txt4(1).Text = DataTable(2605, TargetRec1) 'mea
		frmWetMeshGlass.txt5(1).Text = DataTable(2606, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex2(TargetRec1) = "" Then MWDOTIndex2(TargetRec1) = -1
		' Stage 2 combos use the arrays ending in 2, one more than control index 1. Pairing the
		' wrong suffix would show another stage's times.
		frmWetMeshGlass.cboHeijituOpen(1).SelectedIndex = MWDOTIndex2(TargetRec1)
		If MWDCTIndex2(TargetRec1) = "" Then MWDCTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituClose(1).SelectedIndex = MWDCTIndex2(TargetRec1)
		'終末OT
		If MWEOTIndex2(TargetRec1) = "" Then MWEOTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(1).SelectedIndex = MWEOTIndex2(TargetRec1)
		If MWECTIndex2(TargetRec1) = "" Then MWECTIndex2(TargetRec1) = -1
		' txt6(1), below, reads 2600 + 11 = 2611.
		frmWetMeshGlass.cboSyumatuClose(1).SelectedIndex = MWECTIndex2(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(1).Text = DataTable(2611, TargetRec1)

		If MSWDOTIndex2(TargetRec1) = "" Then MSWDOTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(1).SelectedIndex = MSWDOTIndex2(TargetRec1)
		If MSWDCTIndex2(TargetRec1) = "" Then MSWDCTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(1).SelectedIndex = MSWDCTIndex2(TargetRec1)

		If MSWEOTIndex2(TargetRec1) = "" Then MSWEOTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(1).SelectedIndex = MSWEOTIndex2(TargetRec1)
		If MSWECTIndex2(TargetRec1) = "" Then MSWECTIndex2(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(1).SelectedIndex = MSWECTIndex2(TargetRec1)


		'湿式メッシュ/ガラス【３段目】
		'上メッシュ
		frmWetMeshGlass.txt1(2).Text = DataTable(2616, TargetRec1)
		' Stage 3 base is 2584 + 32 = 2616, so txt2(2) reads 2617.
		frmWetMeshGlass.txt2(2).Text = DataTable(2617, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(2).SelectedIndex = DataTable(2618, TargetRec1)
		frmWetMeshGlass.cboKage(2).SelectedIndex = DataTable(2619, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(2).Text = DataTable(2620, TargetRec1) 'min
		frmWetMeshGlass.txt4(2).Text = DataTable(2621, TargetRec1) 'mea
		' max for stage 3 is 2616 + 6 = 2622.
		frmWetMeshGlass.txt5(2).Text = DataTable(2622, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex3(TargetRec1) = "" Then MWDOTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(2).SelectedIndex = MWDOTIndex3(TargetRec1)
		If MWDCTIndex3(TargetRec1) = "" Then MWDCTIndex3(TargetRec1) = -1
		' Arrays ending in 3 go with control index 2.
		frmWetMeshGlass.cboHeijituClose(2).SelectedIndex = MWDCTIndex3(TargetRec1)
		'終末OT
		If MWEOTIndex3(TargetRec1) = "" Then MWEOTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(2).SelectedIndex = MWEOTIndex3(TargetRec1)
		If MWECTIndex3(TargetRec1) = "" Then MWECTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(2).SelectedIndex = MWECTIndex3(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(2).Text = DataTable(2627, TargetRec1)

		If MSWDOTIndex3(TargetRec1) = "" Then MSWDOTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(2).SelectedIndex = MSWDOTIndex3(TargetRec1)
		If MSWDCTIndex3(TargetRec1) = "" Then MSWDCTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(2).SelectedIndex = MSWDCTIndex3(TargetRec1)

		If MSWEOTIndex3(TargetRec1) = "" Then MSWEOTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(2).SelectedIndex = MSWEOTIndex3(TargetRec1)
		If MSWECTIndex3(TargetRec1) = "" Then MSWECTIndex3(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(2).SelectedIndex = MSWECTIndex3(TargetRec1)


		'湿式メッシュ/ガラス【４段目】
		'上メッシュ
		frmWetMeshGlass.txt1(3).Text = DataTable(2632, TargetRec1)
		' Stage 4 base is 2584 + 48 = 2632, and txt6(3) later reads 2632 + 11 = 2643.
		frmWetMeshGlass.txt2(3).Text = DataTable(2633, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(3).SelectedIndex = DataTable(2634, TargetRec1)
		frmWetMeshGlass.cboKage(3).SelectedIndex = DataTable(2635, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(3).Text = DataTable(2636, TargetRec1) 'min
		frmWetMeshGlass.txt4(3).Text = DataTable(2637, TargetRec1) 'mea
		frmWetMeshGlass.txt5(3).Text = DataTable(2638, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex4(TargetRec1) = "" Then MWDOTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(3).SelectedIndex = MWDOTIndex4(TargetRec1)
		If MWDCTIndex4(TargetRec1) = "" Then MWDCTIndex4(TargetRec1) = -1
		' Arrays ending in 4 go with control index 3; their empty entries are also rewritten to
		' -1.
		frmWetMeshGlass.cboHeijituClose(3).SelectedIndex = MWDCTIndex4(TargetRec1)
		'終末OT
		If MWEOTIndex4(TargetRec1) = "" Then MWEOTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(3).SelectedIndex = MWEOTIndex4(TargetRec1)
		If MWECTIndex4(TargetRec1) = "" Then MWECTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(3).SelectedIndex = MWECTIndex4(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(3).Text = DataTable(2643, TargetRec1)
		If MSWDOTIndex4(TargetRec1) = "" Then MSWDOTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(3).SelectedIndex = MSWDOTIndex4(TargetRec1)
		If MSWDCTIndex4(TargetRec1) = "" Then MSWDCTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(3).SelectedIndex = MSWDCTIndex4(TargetRec1)

		If MSWEOTIndex4(TargetRec1) = "" Then MSWEOTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(3).SelectedIndex = MSWEOTIndex4(TargetRec1)
		If MSWECTIndex4(TargetRec1) = "" Then MSWECTIndex4(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(3).SelectedIndex = MSWECTIndex4(TargetRec1)


		'湿式メッシュ/ガラス【５段目】
		'上メッシュ
		frmWetMeshGlass.txt1(4).Text = DataTable(2648, TargetRec1)
		' Stage 5 base is 2584 + 64 = 2648, so txt2(4) reads 2649.
		frmWetMeshGlass.txt2(4).Text = DataTable(2649, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(4).SelectedIndex = DataTable(2650, TargetRec1)
		' cboKage(4) reads 2648 + 3 = 2651.
		frmWetMeshGlass.cboKage(4).SelectedIndex = DataTable(2651, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(4).Text = DataTable(2652, TargetRec1) 'min
		frmWetMeshGlass.txt4(4).Text = DataTable(2653, TargetRec1) 'mea
		frmWetMeshGlass.txt5(4).Text = DataTable(2654, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex5(TargetRec1) = "" Then MWDOTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(4).SelectedIndex = MWDOTIndex5(TargetRec1)
		If MWDCTIndex5(TargetRec1) = "" Then MWDCTIndex5(TargetRec1) = -1
		' Arrays ending in 5 go with control index 4.
		frmWetMeshGlass.cboHeijituClose(4).SelectedIndex = MWDCTIndex5(TargetRec1)
		'終末OT
		If MWEOTIndex5(TargetRec1) = "" Then MWEOTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(4).SelectedIndex = MWEOTIndex5(TargetRec1)
		If MWECTIndex5(TargetRec1) = "" Then MWECTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(4).SelectedIndex = MWECTIndex5(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(4).Text = DataTable(2659, TargetRec1)
		If MSWDOTIndex5(TargetRec1) = "" Then MSWDOTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(4).SelectedIndex = MSWDOTIndex5(TargetRec1)
		If MSWDCTIndex5(TargetRec1) = "" Then MSWDCTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(4).SelectedIndex = MSWDCTIndex5(TargetRec1)

		If MSWEOTIndex5(TargetRec1) = "" Then MSWEOTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(4).SelectedIndex = MSWEOTIndex5(TargetRec1)
		If MSWECTIndex5(TargetRec1) = "" Then MSWECTIndex5(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(4).SelectedIndex = MSWECTIndex5(TargetRec1)


		'湿式メッシュ/ガラス【６段目】
		'上メッシュ
		frmWetMeshGlass.txt1(5).Text = DataTable(2664, TargetRec1)
		' Stage 6 base is 2584 + 80 = 2664, and txt6(5) reads 2675.
		frmWetMeshGlass.txt2(5).Text = DataTable(2665, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(5).SelectedIndex = DataTable(2666, TargetRec1)
		frmWetMeshGlass.cboKage(5).SelectedIndex = DataTable(2667, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(5).Text = DataTable(2668, TargetRec1) 'min
		frmWetMeshGlass.txt4(5).Text = DataTable(2669, TargetRec1) 'mea
		frmWetMeshGlass.txt5(5).Text = DataTable(2670, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex6(TargetRec1) = "" Then MWDOTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(5).SelectedIndex = MWDOTIndex6(TargetRec1)
		If MWDCTIndex6(TargetRec1) = "" Then MWDCTIndex6(TargetRec1) = -1
		' Arrays ending in 6 go with control index 5.
		frmWetMeshGlass.cboHeijituClose(5).SelectedIndex = MWDCTIndex6(TargetRec1)
		'終末OT
		If MWEOTIndex6(TargetRec1) = "" Then MWEOTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(5).SelectedIndex = MWEOTIndex6(TargetRec1)
		If MWECTIndex6(TargetRec1) = "" Then MWECTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(5).SelectedIndex = MWECTIndex6(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(5).Text = DataTable(2675, TargetRec1)
		If MSWDOTIndex6(TargetRec1) = "" Then MSWDOTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(5).SelectedIndex = MSWDOTIndex6(TargetRec1)
		If MSWDCTIndex6(TargetRec1) = "" Then MSWDCTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(5).SelectedIndex = MSWDCTIndex6(TargetRec1)

		If MSWEOTIndex6(TargetRec1) = "" Then MSWEOTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(5).SelectedIndex = MSWEOTIndex6(TargetRec1)
		If MSWECTIndex6(TargetRec1) = "" Then MSWECTIndex6(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(5).SelectedIndex = MSWECTIndex6(TargetRec1)


		'湿式メッシュ/ガラス【７段目】
		'上メッシュ
		frmWetMeshGlass.txt1(6).Text = DataTable(2680, TargetRec1)
		' Stage 7 base is 2584 + 96 = 2680, so txt2(6) reads 2681.
		frmWetMeshGlass.txt2(6).Text = DataTable(2681, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(6).SelectedIndex = DataTable(2682, TargetRec1)
		frmWetMeshGlass.cboKage(6).SelectedIndex = DataTable(2683, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(6).Text = DataTable(2684, TargetRec1) 'min
		frmWetMeshGlass.txt4(6).Text = DataTable(2685, TargetRec1) 'mea
		frmWetMeshGlass.txt5(6).Text = DataTable(2686, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex7(TargetRec1) = "" Then MWDOTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(6).SelectedIndex = MWDOTIndex7(TargetRec1)
		If MWDCTIndex7(TargetRec1) = "" Then MWDCTIndex7(TargetRec1) = -1
		' Arrays ending in 7 go with control index 6.
		frmWetMeshGlass.cboHeijituClose(6).SelectedIndex = MWDCTIndex7(TargetRec1)
		'終末OT
		If MWEOTIndex7(TargetRec1) = "" Then MWEOTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(6).SelectedIndex = MWEOTIndex7(TargetRec1)
		If MWECTIndex7(TargetRec1) = "" Then MWECTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(6).SelectedIndex = MWECTIndex7(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(6).Text = DataTable(2691, TargetRec1)

		If MSWDOTIndex7(TargetRec1) = "" Then MSWDOTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(6).SelectedIndex = MSWDOTIndex7(TargetRec1)
		If MSWDCTIndex7(TargetRec1) = "" Then MSWDCTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(6).SelectedIndex = MSWDCTIndex7(TargetRec1)

		If MSWEOTIndex7(TargetRec1) = "" Then MSWEOTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(6).SelectedIndex = MSWEOTIndex7(TargetRec1)
		If MSWECTIndex7(TargetRec1) = "" Then MSWECTIndex7(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(6).SelectedIndex = MSWECTIndex7(TargetRec1)
		

		'湿式メッシュ/ガラス【８段目】
		'上メッシュ
		frmWetMeshGlass.txt1(7).Text = DataTable(2696, TargetRec1)
		' Stage 8 base is 2584 + 112 = 2696; its min, mea and max values are at 2700 to 2702.
		frmWetMeshGlass.txt2(7).Text = DataTable(2697, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(7).SelectedIndex = DataTable(2698, TargetRec1)
		frmWetMeshGlass.cboKage(7).SelectedIndex = DataTable(2699, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(7).Text = DataTable(2700, TargetRec1) 'min
		frmWetMeshGlass.txt4(7).Text = DataTable(2701, TargetRec1) 'mea
		frmWetMeshGlass.txt5(7).Text = DataTable(2702, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex8(TargetRec1) = "" Then MWDOTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(7).SelectedIndex = MWDOTIndex8(TargetRec1)
		If MWDCTIndex8(TargetRec1) = "" Then MWDCTIndex8(TargetRec1) = -1
		' Arrays ending in 8 go with control index 7.
		frmWetMeshGlass.cboHeijituClose(7).SelectedIndex = MWDCTIndex8(TargetRec1)
		'終末OT
		If MWEOTIndex8(TargetRec1) = "" Then MWEOTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(7).SelectedIndex = MWEOTIndex8(TargetRec1)
		If MWECTIndex8(TargetRec1) = "" Then MWECTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(7).SelectedIndex = MWECTIndex8(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(7).Text = DataTable(2707, TargetRec1)
		If MSWDOTIndex8(TargetRec1) = "" Then MSWDOTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(7).SelectedIndex = MSWDOTIndex8(TargetRec1)
		If MSWDCTIndex8(TargetRec1) = "" Then MSWDCTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(7).SelectedIndex = MSWDCTIndex8(TargetRec1)

		If MSWEOTIndex8(TargetRec1) = "" Then MSWEOTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(7).SelectedIndex = MSWEOTIndex8(TargetRec1)
		If MSWECTIndex8(TargetRec1) = "" Then MSWECTIndex8(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(7).SelectedIndex = MSWECTIndex8(TargetRec1)


		'湿式メッシュ/ガラス【９段目】
		'上メッシュ
		frmWetMeshGlass.txt1(8).Text = DataTable(2712, TargetRec1)
		' Stage 9 base is 2584 + 128 = 2712, and txt6(8) reads 2723.
		frmWetMeshGlass.txt2(8).Text = DataTable(2713, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(8).SelectedIndex = DataTable(2714, TargetRec1)
		frmWetMeshGlass.cboKage(8).SelectedIndex = DataTable(2715, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(8).Text = DataTable(2716, TargetRec1) 'min
		frmWetMeshGlass.txt4(8).Text = DataTable(2717, TargetRec1) 'mea
		frmWetMeshGlass.txt5(8).Text = DataTable(2718, TargetRec1) 'max
		
		'兵実OT
		If MWDOTIndex9(TargetRec1) = "" Then MWDOTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(8).SelectedIndex = MWDOTIndex9(TargetRec1)
		If MWDCTIndex9(TargetRec1) = "" Then MWDCTIndex9(TargetRec1) = -1
		' Arrays ending in 9 go with control index 8.
		frmWetMeshGlass.cboHeijituClose(8).SelectedIndex = MWDCTIndex9(TargetRec1)
		'終末OT
		If MWEOTIndex9(TargetRec1) = "" Then MWEOTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(8).SelectedIndex = MWEOTIndex9(TargetRec1)
		If MWECTIndex9(TargetRec1) = "" Then MWECTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(8).SelectedIndex = MWECTIndex9(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(8).Text = DataTable(2723, TargetRec1)

		If MSWDOTIndex9(TargetRec1) = "" Then MSWDOTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(8).SelectedIndex = MSWDOTIndex9(TargetRec1)
		If MSWDCTIndex9(TargetRec1) = "" Then MSWDCTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(8).SelectedIndex = MSWDCTIndex9(TargetRec1)

		If MSWEOTIndex9(TargetRec1) = "" Then MSWEOTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(8).SelectedIndex = MSWEOTIndex9(TargetRec1)
		If MSWECTIndex9(TargetRec1) = "" Then MSWECTIndex9(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(8).SelectedIndex = MSWECTIndex9(TargetRec1)


		'湿式メッシュ/ガラス【10段目】
		'上メッシュ
		frmWetMeshGlass.txt1(9).Text = DataTable(2728, TargetRec1)
		' Stage 10 base is 2584 + 144 = 2728, so txt2(9) reads 2729.
		frmWetMeshGlass.txt2(9).Text = DataTable(2729, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(9).SelectedIndex = DataTable(2730, TargetRec1)
		frmWetMeshGlass.cboKage(9).SelectedIndex = DataTable(2731, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(9).Text = DataTable(2732, TargetRec1) 'min
		frmWetMeshGlass.txt4(9).Text = DataTable(2733, TargetRec1) 'mea
		frmWetMeshGlass.txt5(9).Text = DataTable(2734, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex10(TargetRec1) = "" Then MWDOTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(9).SelectedIndex = MWDOTIndex10(TargetRec1)
		If MWDCTIndex10(TargetRec1) = "" Then MWDCTIndex10(TargetRec1) = -1
		' Arrays ending in 10 go with control index 9.
		frmWetMeshGlass.cboHeijituClose(9).SelectedIndex = MWDCTIndex10(TargetRec1)
		'終末OT
		If MWEOTIndex10(TargetRec1) = "" Then MWEOTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(9).SelectedIndex = MWEOTIndex10(TargetRec1)
		If MWECTIndex10(TargetRec1) = "" Then MWECTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(9).SelectedIndex = MWECTIndex10(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(9).Text = DataTable(2739, TargetRec1)

		If MSWDOTIndex10(TargetRec1) = "" Then MSWDOTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(9).SelectedIndex = MSWDOTIndex10(TargetRec1)
		If MSWDCTIndex10(TargetRec1) = "" Then MSWDCTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(9).SelectedIndex = MSWDCTIndex10(TargetRec1)

		If MSWEOTIndex10(TargetRec1) = "" Then MSWEOTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(9).SelectedIndex = MSWEOTIndex10(TargetRec1)
		If MSWECTIndex10(TargetRec1) = "" Then MSWECTIndex10(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(9).SelectedIndex = MSWECTIndex10(TargetRec1)


		'湿式メッシュ/ガラス【11段目】
		'上メッシュ
		frmWetMeshGlass.txt1(10).Text = DataTable(2744, TargetRec1)
		' Stage 11 base is 2584 + 160 = 2744, and txt6(10) reads 2755.
		frmWetMeshGlass.txt2(10).Text = DataTable(2745, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(10).SelectedIndex = DataTable(2746, TargetRec1)
		frmWetMeshGlass.cboKage(10).SelectedIndex = DataTable(2747, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(10).Text = DataTable(2748, TargetRec1) 'min
		frmWetMeshGlass.txt4(10).Text = DataTable(2749, TargetRec1) 'mea
		frmWetMeshGlass.txt5(10).Text = DataTable(2750, TargetRec1) 'max
		
		
		'兵実OT
		If MWDOTIndex11(TargetRec1) = "" Then MWDOTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(10).SelectedIndex = MWDOTIndex11(TargetRec1)
		If MWDCTIndex11(TargetRec1) = "" Then MWDCTIndex11(TargetRec1) = -1
		' Arrays ending in 11 go with control index 10.
		frmWetMeshGlass.cboHeijituClose(10).SelectedIndex = MWDCTIndex11(TargetRec1)
		'終末OT
		If MWEOTIndex11(TargetRec1) = "" Then MWEOTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(10).SelectedIndex = MWEOTIndex11(TargetRec1)
		If MWECTIndex11(TargetRec1) = "" Then MWECTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(10).SelectedIndex = MWECTIndex11(TargetRec1)

		'水押し
		frmWetMeshGlass.txt6(10).Text = DataTable(2755, TargetRec1)
		If MSWDOTIndex11(TargetRec1) = "" Then MSWDOTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(10).SelectedIndex = MSWDOTIndex11(TargetRec1)
		If MSWDCTIndex11(TargetRec1) = "" Then MSWDCTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(10).SelectedIndex = MSWDCTIndex11(TargetRec1)

		If MSWEOTIndex11(TargetRec1) = "" Then MSWEOTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(10).SelectedIndex = MSWEOTIndex11(TargetRec1)
		If MSWECTIndex11(TargetRec1) = "" Then MSWECTIndex11(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiEnd(10).SelectedIndex = MSWECTIndex11(TargetRec1)


		'湿式メッシュ/ガラス【12段目】
		'上メッシュ
		frmWetMeshGlass.txt1(11).Text = DataTable(2760, TargetRec1)
		' Stage 12 base is 2584 + 176 = 2760, the last block; txt6(11) reads 2771.
		frmWetMeshGlass.txt2(11).Text = DataTable(2761, TargetRec1)
		
		'ガラス
		frmWetMeshGlass.cboGlass(11).SelectedIndex = DataTable(2762, TargetRec1)
		frmWetMeshGlass.cboKage(11).SelectedIndex = DataTable(2763, TargetRec1)
		
		'気密度
		frmWetMeshGlass.txt3(11).Text = DataTable(2764, TargetRec1) 'min
		frmWetMeshGlass.txt4(11).Text = DataTable(2765, TargetRec1) 'mea
		frmWetMeshGlass.txt5(11).Text = DataTable(2766, TargetRec1) 'max
		
		'兵実OT
		If MWDOTIndex12(TargetRec1) = "" Then MWDOTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituOpen(11).SelectedIndex = MWDOTIndex12(TargetRec1)
		If MWDCTIndex12(TargetRec1) = "" Then MWDCTIndex12(TargetRec1) = -1
		' Arrays ending in 12 go with control index 11, the highest index written in any control
		' array here.
		frmWetMeshGlass.cboHeijituClose(11).SelectedIndex = MWDCTIndex12(TargetRec1)
		'終末OT
		If MWEOTIndex12(TargetRec1) = "" Then MWEOTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuOpen(11).SelectedIndex = MWEOTIndex12(TargetRec1)
		If MWECTIndex12(TargetRec1) = "" Then MWECTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuClose(11).SelectedIndex = MWECTIndex12(TargetRec1)
		
		'水押し
		frmWetMeshGlass.txt6(11).Text = DataTable(2771, TargetRec1)
		If MSWDOTIndex12(TargetRec1) = "" Then MSWDOTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiStart(11).SelectedIndex = MSWDOTIndex12(TargetRec1)
		If MSWDCTIndex12(TargetRec1) = "" Then MSWDCTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboHeijituSansuiEnd(11).SelectedIndex = MSWDCTIndex12(TargetRec1)

		If MSWEOTIndex12(TargetRec1) = "" Then MSWEOTIndex12(TargetRec1) = -1
		frmWetMeshGlass.cboSyumatuSansuiStart(11).SelectedIndex = MSWEOTIndex12(TargetRec1)
		If MSWECTIndex12(TargetRec1) = "" Then MSWECTIndex12(TargetRec1) = -1
		' After this, txtKazu reads 2776 = 2584 + 16 × 12, the row right after stage 12's block.
		frmWetMeshGlass.cboSyumatuSansuiEnd(11).SelectedIndex = MSWECTIndex12(TargetRec1)


		'編み数
		frmWetMeshGlass.txtKazu.Text = DataTable(2776, TargetRec1)

		'水押し3、4
		'水押し3(1段目)
        frmWetMeshGlass.txt7(0).Text = DataTable(3706, TargetRec1)

        ' The txt7 and txt8 pairs come from a separate range: stage index i reads 3706 + 2i into
        ' txt7 and 3707 + 2i into txt8, so index 0 uses 3706 and 3707.
        frmWetMeshGlass.txt8(0).Text = DataTable(3707, TargetRec1)

        '水押し3(2段目) 
        frmWetMeshGlass.txt7(1).Text = DataTable(3708, TargetRec1)

        ' Index 1 reads 3708 and 3709.
        frmWetMeshGlass.txt8(1).Text = DataTable(3709, TargetRec1)

        '水押し3(3段目)
        frmWetMeshGlass.txt7(2).Text = DataTable(3710, TargetRec1)

        ' Index 2 reads 3710 and 3711; these fields are plain text with no empty guard needed.
        frmWetMeshGlass.txt8(2).Text = DataTable(3711, TargetRec1)

        '水押し3(4段目)
        frmWetMeshGlass.txt7(3).Text = DataTable(3712, TargetRec1)

        ' Index 3 reads 3712 and 3713.
        frmWetMeshGlass.txt8(3).Text = DataTable(3713, TargetRec1)

        '水押し3(5段目)
        frmWetMeshGlass.txt7(4).Text = DataTable(3714, TargetRec1)

        ' Index 4 reads 3714 and 3715.
        frmWetMeshGlass.txt8(4).Text = DataTable(3715, TargetRec1)

        '水押し3(6段目)
        frmWetMeshGlass.txt7(5).Text = DataTable(3716, TargetRec1)

        ' Index 5 reads 3716 and 3717.
        frmWetMeshGlass.txt8(5).Text = DataTable(3717, TargetRec1)

        '水押し3(7段目)
        frmWetMeshGlass.txt7(6).Text = DataTable(3718, TargetRec1)

        ' Index 6 reads 3718 and 3719.
        frmWetMeshGlass.txt8(6).Text = DataTable(3719, TargetRec1)

        '水押し3(8段目)
        frmWetMeshGlass.txt7(7).Text = DataTable(3720, TargetRec1)

        ' Index 7 reads 3720 and 3721.
        frmWetMeshGlass.txt8(7).Text = DataTable(3721, TargetRec1)

        '水押し3(9段目)
        frmWetMeshGlass.txt7(8).Text = DataTable(3722, TargetRec1)

        ' Index 8 reads 3722 and 3723.
        frmWetMeshGlass.txt8(8).Text = DataTable(3723, TargetRec1)

        '水押し3(10段目)
        frmWetMeshGlass.txt7(9).Text = DataTable(3724, TargetRec1)

        ' Index 9 reads 3724 and 3725.
        frmWetMeshGlass.txt8(9).Text = DataTable(3725, TargetRec1)

        '水押し3(11段目)
        frmWetMeshGlass.txt7(10).Text = DataTable(3726, TargetRec1)

        ' Index 10 reads 3726 and 3727.
        frmWetMeshGlass.txt8(10).Text = DataTable(3727, TargetRec1)

        '水押し3(12段目)
        frmWetMeshGlass.txt7(11).Text = DataTable(3728, TargetRec1)

        ' Index 11 reads 3706 + 22 = 3728 and 3729, the highest DataTable row this method reads.
        frmWetMeshGlass.txt8(11).Text = DataTable(3729, TargetRec1)

    End Sub
	

End Class
