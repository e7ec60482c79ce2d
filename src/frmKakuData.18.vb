Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills frmWetGlass from the record selected by TargetRec1. TargetRec1 must lie within the
	''' bounds of DataTable's second dimension and of every time index array. Whenever an assignment
	''' changes a combo box's SelectedIndex, any SelectedIndexChanged handler on frmWetGlass runs at
	''' once, while the fields after it still hold their old values.
	''' </summary>
	Public Sub GetWetGlassData()
		
		' Item k (0 to 11) reads its DataTable rows starting at 1344 + 16 * k. Offsets 0 and 1 go
		' to txt1 and txt2, 2 and 3 to cboGlass and cboKage, 4 to 6 to txt3 through txt5, and 11
		' to txt6. The times do not come from DataTable but from the arrays whose name ends in k +
		' 1.
		frmWetGlass.txt1(0).Text = DataTable(1344, TargetRec1)
		' Offset 1 of the first block. Both text fields are filled before either combo box of this
		' item, so a SelectedIndexChanged handler on cboGlass(0) already sees this record's
		' txt1(0) and txt2(0), but still sees the earlier text in txt3(0) through txt6(0).
		frmWetGlass.txt2(0).Text = DataTable(1345, TargetRec1)
		' The glass and shading indexes have no empty-string guard, unlike the time fields.
		' DataTable(1346) and DataTable(1347) must already hold whole numbers from -1 up to one
		' less than the combo box item count. Any other value throws and leaves every later field
		' of the form unfilled.
		frmWetGlass.cboGlass(0).SelectedIndex = DataTable(1346, TargetRec1)
		' cboKage(0) is set after cboGlass(0), so a handler on cboGlass(0) runs while cboKage(0)
		' still shows the earlier selection. For example, a value of 2 in DataTable(1347,
		' TargetRec1) selects the third item, and -1 clears the selection.
		frmWetGlass.cboKage(0).SelectedIndex = DataTable(1347, TargetRec1)
		' Offsets 4 to 6 land in rows 1348 to 1350. This method does not read offsets 7 to 10,
		' which are rows 1351 to 1354. The same four-row gap recurs in every block, for example
		' rows 1367 to 1370 in the second.
		frmWetGlass.txt3(0).Text = DataTable(1348, TargetRec1)
		frmWetGlass.txt4(0).Text = DataTable(1349, TargetRec1)
		frmWetGlass.txt5(0).Text = DataTable(1350, TargetRec1)
		' The empty check must run before the assignment below it. An empty string cannot be
		' converted to the Integer SelectedIndex and throws InvalidCastException, whereas -1
		' clears the selection. The -1 is written back into WDOTIndex1 itself, so the shared array
		' changes for this record: any later reader sees -1 where an empty value used to be. Every
		' time field of every item repeats this guard-then-assign pattern.
		If WDOTIndex1(TargetRec1) = "" Then
			WDOTIndex1(TargetRec1) = -1
		End If
		' A stored index at or above the item count of cboHeijituOpen(0) throws
		' ArgumentOutOfRangeException and stops the load partway. The saved index arrays and the
		' combo box item lists must therefore keep the same order and length.
		frmWetGlass.cboHeijituOpen(0).SelectedIndex = WDOTIndex1(TargetRec1)
		' The first four time combo boxes are cboHeijituOpen, cboHeijituClose, cboSyumatuOpen and
		' cboSyumatuClose. They read WDOTIndex1, WDCTIndex1, WEOTIndex1 and WECTIndex1 in that
		' order. Each array uses the same TargetRec1 index as DataTable's second dimension, so all
		' of them must already hold an element for that record.
		If WDCTIndex1(TargetRec1) = "" Then
			WDCTIndex1(TargetRec1) = -1
		End If
		' The guard tests only for the exact empty string. A value such as " " or "abc" passes it,
		' then fails the conversion to Integer and throws, so cboHeijituClose(0) and every later
		' field are not set. A value of "4" selects the fifth item.
		frmWetGlass.cboHeijituClose(0).SelectedIndex = WDCTIndex1(TargetRec1)
		If WEOTIndex1(TargetRec1) = "" Then
			WEOTIndex1(TargetRec1) = -1
		End If
		' The guard rewrites only the element at TargetRec1. Elements of other records keep
		' whatever they hold, empty or not, until their own record is loaded through this method.
		frmWetGlass.cboSyumatuOpen(0).SelectedIndex = WEOTIndex1(TargetRec1)
		If WECTIndex1(TargetRec1) = "" Then
			WECTIndex1(TargetRec1) = -1
		End If
		' This is the last of the four W-array combo boxes of the first item. txt6(0) is written
		' after it, so handlers on these four combo boxes still see the earlier text in txt6(0).
		frmWetGlass.cboSyumatuClose(0).SelectedIndex = WECTIndex1(TargetRec1)
		' txt6 is offset 11 of its block: 1344 + 11 = 1355 here, and 1360 + 11 = 1371 for the
		' second item.
		frmWetGlass.txt6(0).Text = DataTable(1355, TargetRec1)
		' The second group of four reads the SW arrays. SWDOTIndex1, SWDCTIndex1, SWEOTIndex1 and
		' SWECTIndex1 go to cboHeijituSansuiStart, cboHeijituSansuiEnd, cboSyumatuSansuiStart and
		' cboSyumatuSansuiEnd. Each item therefore uses eight time arrays, 96 in all across the
		' twelve items.
		If SWDOTIndex1(TargetRec1) = "" Then
			SWDOTIndex1(TargetRec1) = -1
		End If
		' This follows the same contract as the W arrays. An empty string becomes -1 in
		' SWDOTIndex1 and clears the selection. Any other value must convert to a whole number
		' within the item range of cboHeijituSansuiStart(0).
		frmWetGlass.cboHeijituSansuiStart(0).SelectedIndex = SWDOTIndex1(TargetRec1)
		If SWDCTIndex1(TargetRec1) = "" Then
			SWDCTIndex1(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(0).SelectedIndex = SWDCTIndex1(TargetRec1)
		If SWEOTIndex1(TargetRec1) = "" Then
			SWEOTIndex1(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(0).SelectedIndex = SWEOTIndex1(TargetRec1)
		If SWECTIndex1(TargetRec1) = "" Then
			SWECTIndex1(TargetRec1) = -1
		End If
		' This is the last field of the first item. Control index 0 has now been filled from rows
		' 1344 to 1350, row 1355 and eight time arrays, and the second item starts from nothing
		' shared with the first.
		frmWetGlass.cboSyumatuSansuiEnd(0).SelectedIndex = SWECTIndex1(TargetRec1)
		
		
		' Second item, control index 1: rows start at 1360 = 1344 + 16, and the time arrays end in
		' 2.
		frmWetGlass.txt1(1).Text = DataTable(1360, TargetRec1)
		' Offset 1 of the second block: 1360 + 1 = 1361. The control index (1) is one less than
		' the suffix of the time arrays used below (2). That pairing is what ties each row of
		' controls to its own saved times.
		frmWetGlass.txt2(1).Text = DataTable(1361, TargetRec1)
		' Rows 1362 = 1360 + 2 and 1363 = 1360 + 3 are unguarded, like the first item's. A bad
		' value here throws after the first item is complete but only txt1(1) and txt2(1) of the
		' second item are set.
		frmWetGlass.cboGlass(1).SelectedIndex = DataTable(1362, TargetRec1)
		frmWetGlass.cboKage(1).SelectedIndex = DataTable(1363, TargetRec1)
		frmWetGlass.txt3(1).Text = DataTable(1364, TargetRec1)
		frmWetGlass.txt4(1).Text = DataTable(1365, TargetRec1)
		frmWetGlass.txt5(1).Text = DataTable(1366, TargetRec1)
		If WDOTIndex2(TargetRec1) = "" Then
			WDOTIndex2(TargetRec1) = -1
		End If
		' The guard just above may already have rewritten WDOTIndex2(TargetRec1) to -1 before this
		' line reads it back.
		frmWetGlass.cboHeijituOpen(1).SelectedIndex = WDOTIndex2(TargetRec1)
		If WDCTIndex2(TargetRec1) = "" Then
			WDCTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(1).SelectedIndex = WDCTIndex2(TargetRec1)
		If WEOTIndex2(TargetRec1) = "" Then
			WEOTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(1).SelectedIndex = WEOTIndex2(TargetRec1)
		If WECTIndex2(TargetRec1) = "" Then
			WECTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(1).SelectedIndex = WECTIndex2(TargetRec1)
		' txt6(1) reads row 1360 + 11 = 1371. As in the first item, it is written between the W
		' group and the SW group.
		frmWetGlass.txt6(1).Text = DataTable(1371, TargetRec1)
		If SWDOTIndex2(TargetRec1) = "" Then
			SWDOTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(1).SelectedIndex = SWDOTIndex2(TargetRec1)
		If SWDCTIndex2(TargetRec1) = "" Then
			SWDCTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(1).SelectedIndex = SWDCTIndex2(TargetRec1)
		If SWEOTIndex2(TargetRec1) = "" Then
			SWEOTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(1).SelectedIndex = SWEOTIndex2(TargetRec1)
		If SWECTIndex2(TargetRec1) = "" Then
			SWECTIndex2(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(1).SelectedIndex = SWECTIndex2(TargetRec1)
		
		
		' Third item, control index 2: rows start at 1376 = 1344 + 32, and the time arrays end in
		' 3.
		frmWetGlass.txt1(2).Text = DataTable(1376, TargetRec1)
		frmWetGlass.txt2(2).Text = DataTable(1377, TargetRec1)
		' Rows 1378 and 1379 are offsets 2 and 3 of the block starting at 1376.
		frmWetGlass.cboGlass(2).SelectedIndex = DataTable(1378, TargetRec1)
		frmWetGlass.cboKage(2).SelectedIndex = DataTable(1379, TargetRec1)
		frmWetGlass.txt3(2).Text = DataTable(1380, TargetRec1)
		frmWetGlass.txt4(2).Text = DataTable(1381, TargetRec1)
		frmWetGlass.txt5(2).Text = DataTable(1382, TargetRec1)
		If WDOTIndex3(TargetRec1) = "" Then
			WDOTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(2).SelectedIndex = WDOTIndex3(TargetRec1)
		If WDCTIndex3(TargetRec1) = "" Then
			WDCTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(2).SelectedIndex = WDCTIndex3(TargetRec1)
		If WEOTIndex3(TargetRec1) = "" Then
			WEOTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(2).SelectedIndex = WEOTIndex3(TargetRec1)
		If WECTIndex3(TargetRec1) = "" Then
			WECTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(2).SelectedIndex = WECTIndex3(TargetRec1)
		' Row 1376 + 11 = 1387.
		frmWetGlass.txt6(2).Text = DataTable(1387, TargetRec1)
		If SWDOTIndex3(TargetRec1) = "" Then
			SWDOTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(2).SelectedIndex = SWDOTIndex3(TargetRec1)
		If SWDCTIndex3(TargetRec1) = "" Then
			SWDCTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(2).SelectedIndex = SWDCTIndex3(TargetRec1)
		If SWEOTIndex3(TargetRec1) = "" Then
			SWEOTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(2).SelectedIndex = SWEOTIndex3(TargetRec1)
		If SWECTIndex3(TargetRec1) = "" Then
			SWECTIndex3(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(2).SelectedIndex = SWECTIndex3(TargetRec1)
		
		
		' Fourth item, control index 3: rows start at 1392 = 1344 + 16 * 3, and the time arrays
		' end in 4. Rows 1392 to 1398 and 1403 are read, and rows 1399 to 1402 are not.
		frmWetGlass.txt1(3).Text = DataTable(1392, TargetRec1)
		frmWetGlass.txt2(3).Text = DataTable(1393, TargetRec1)
		frmWetGlass.cboGlass(3).SelectedIndex = DataTable(1394, TargetRec1)
		frmWetGlass.cboKage(3).SelectedIndex = DataTable(1395, TargetRec1)
		frmWetGlass.txt3(3).Text = DataTable(1396, TargetRec1)
		frmWetGlass.txt4(3).Text = DataTable(1397, TargetRec1)
		frmWetGlass.txt5(3).Text = DataTable(1398, TargetRec1)
		If WDOTIndex4(TargetRec1) = "" Then
			WDOTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(3).SelectedIndex = WDOTIndex4(TargetRec1)
		If WDCTIndex4(TargetRec1) = "" Then
			WDCTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(3).SelectedIndex = WDCTIndex4(TargetRec1)
		If WEOTIndex4(TargetRec1) = "" Then
			WEOTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(3).SelectedIndex = WEOTIndex4(TargetRec1)
		If WECTIndex4(TargetRec1) = "" Then
			WECTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(3).SelectedIndex = WECTIndex4(TargetRec1)
		' Row 1392 + 11 = 1403.
		frmWetGlass.txt6(3).Text = DataTable(1403, TargetRec1)
		If SWDOTIndex4(TargetRec1) = "" Then
			SWDOTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(3).SelectedIndex = SWDOTIndex4(TargetRec1)
		If SWDCTIndex4(TargetRec1) = "" Then
			SWDCTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(3).SelectedIndex = SWDCTIndex4(TargetRec1)
		If SWEOTIndex4(TargetRec1) = "" Then
			SWEOTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(3).SelectedIndex = SWEOTIndex4(TargetRec1)
		If SWECTIndex4(TargetRec1) = "" Then
			SWECTIndex4(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(3).SelectedIndex = SWECTIndex4(TargetRec1)
		
		
		' Fifth item, control index 4: rows start at 1408 = 1344 + 64, and the time arrays end in
		' 5.
		frmWetGlass.txt1(4).Text = DataTable(1408, TargetRec1)
		frmWetGlass.txt2(4).Text = DataTable(1409, TargetRec1)
		frmWetGlass.cboGlass(4).SelectedIndex = DataTable(1410, TargetRec1)
		frmWetGlass.cboKage(4).SelectedIndex = DataTable(1411, TargetRec1)
		frmWetGlass.txt3(4).Text = DataTable(1412, TargetRec1)
		frmWetGlass.txt4(4).Text = DataTable(1413, TargetRec1)
		frmWetGlass.txt5(4).Text = DataTable(1414, TargetRec1)
		If WDOTIndex5(TargetRec1) = "" Then
			WDOTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(4).SelectedIndex = WDOTIndex5(TargetRec1)
		If WDCTIndex5(TargetRec1) = "" Then
			WDCTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(4).SelectedIndex = WDCTIndex5(TargetRec1)
		If WEOTIndex5(TargetRec1) = "" Then
			WEOTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(4).SelectedIndex = WEOTIndex5(TargetRec1)
		If WECTIndex5(TargetRec1) = "" Then
			WECTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(4).SelectedIndex = WECTIndex5(TargetRec1)
		' Row 1408 + 11 = 1419.
		frmWetGlass.txt6(4).Text = DataTable(1419, TargetRec1)
		If SWDOTIndex5(TargetRec1) = "" Then
			SWDOTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(4).SelectedIndex = SWDOTIndex5(TargetRec1)
		If SWDCTIndex5(TargetRec1) = "" Then
			SWDCTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(4).SelectedIndex = SWDCTIndex5(TargetRec1)
		If SWEOTIndex5(TargetRec1) = "" Then
			SWEOTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(4).SelectedIndex = SWEOTIndex5(TargetRec1)
		If SWECTIndex5(TargetRec1) = "" Then
			SWECTIndex5(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(4).SelectedIndex = SWECTIndex5(TargetRec1)
		
		
		' Sixth item, control index 5: rows start at 1424 = 1344 + 80, and the time arrays end in
		' 6.
		frmWetGlass.txt1(5).Text = DataTable(1424, TargetRec1)
		frmWetGlass.txt2(5).Text = DataTable(1425, TargetRec1)
		frmWetGlass.cboGlass(5).SelectedIndex = DataTable(1426, TargetRec1)
		frmWetGlass.cboKage(5).SelectedIndex = DataTable(1427, TargetRec1)
		frmWetGlass.txt3(5).Text = DataTable(1428, TargetRec1)
		frmWetGlass.txt4(5).Text = DataTable(1429, TargetRec1)
		frmWetGlass.txt5(5).Text = DataTable(1430, TargetRec1)
		If WDOTIndex6(TargetRec1) = "" Then
			WDOTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(5).SelectedIndex = WDOTIndex6(TargetRec1)
		If WDCTIndex6(TargetRec1) = "" Then
			WDCTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(5).SelectedIndex = WDCTIndex6(TargetRec1)
		If WEOTIndex6(TargetRec1) = "" Then
			WEOTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(5).SelectedIndex = WEOTIndex6(TargetRec1)
		If WECTIndex6(TargetRec1) = "" Then
			WECTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(5).SelectedIndex = WECTIndex6(TargetRec1)
		' Row 1424 + 11 = 1435.
		frmWetGlass.txt6(5).Text = DataTable(1435, TargetRec1)
		If SWDOTIndex6(TargetRec1) = "" Then
			SWDOTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(5).SelectedIndex = SWDOTIndex6(TargetRec1)
		If SWDCTIndex6(TargetRec1) = "" Then
			SWDCTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(5).SelectedIndex = SWDCTIndex6(TargetRec1)
		If SWEOTIndex6(TargetRec1) = "" Then
			SWEOTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(5).SelectedIndex = SWEOTIndex6(TargetRec1)
		If SWECTIndex6(TargetRec1) = "" Then
			SWECTIndex6(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(5).SelectedIndex = SWECTIndex6(TargetRec1)
		
		
		' Seventh item, control index 6: rows start at 1440 = 1344 + 96, and the time arrays end
		' in 7.
		frmWetGlass.txt1(6).Text = DataTable(1440, TargetRec1)
		frmWetGlass.txt2(6).Text = DataTable(1441, TargetRec1)
		frmWetGlass.cboGlass(6).SelectedIndex = DataTable(1442, TargetRec1)
		frmWetGlass.cboKage(6).SelectedIndex = DataTable(1443, TargetRec1)
		frmWetGlass.txt3(6).Text = DataTable(1444, TargetRec1)
		frmWetGlass.txt4(6).Text = DataTable(1445, TargetRec1)
		frmWetGlass.txt5(6).Text = DataTable(1446, TargetRec1)
		If WDOTIndex7(TargetRec1) = "" Then
			WDOTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(6).SelectedIndex = WDOTIndex7(TargetRec1)
		If WDCTIndex7(TargetRec1) = "" Then
			WDCTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(6).SelectedIndex = WDCTIndex7(TargetRec1)
		If WEOTIndex7(TargetRec1) = "" Then
			WEOTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(6).SelectedIndex = WEOTIndex7(TargetRec1)
		If WECTIndex7(TargetRec1) = "" Then
			WECTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(6).SelectedIndex = WECTIndex7(TargetRec1)
		' Row 1440 + 11 = 1451.
		frmWetGlass.txt6(6).Text = DataTable(1451, TargetRec1)
		If SWDOTIndex7(TargetRec1) = "" Then
			SWDOTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(6).SelectedIndex = SWDOTIndex7(TargetRec1)
		If SWDCTIndex7(TargetRec1) = "" Then
			SWDCTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(6).SelectedIndex = SWDCTIndex7(TargetRec1)
		If SWEOTIndex7(TargetRec1) = "" Then
			SWEOTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(6).SelectedIndex = SWEOTIndex7(TargetRec1)
		If SWECTIndex7(TargetRec1) = "" Then
			SWECTIndex7(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(6).SelectedIndex = SWECTIndex7(TargetRec1)
		
		
		' Eighth item, control index 7: rows start at 1456 = 1344 + 112, and the time arrays end
		' in 8.
		frmWetGlass.txt1(7).Text = DataTable(1456, TargetRec1)
		frmWetGlass.txt2(7).Text = DataTable(1457, TargetRec1)
		frmWetGlass.cboGlass(7).SelectedIndex = DataTable(1458, TargetRec1)
		frmWetGlass.cboKage(7).SelectedIndex = DataTable(1459, TargetRec1)
		frmWetGlass.txt3(7).Text = DataTable(1460, TargetRec1)
		frmWetGlass.txt4(7).Text = DataTable(1461, TargetRec1)
		frmWetGlass.txt5(7).Text = DataTable(1462, TargetRec1)
		If WDOTIndex8(TargetRec1) = "" Then
			WDOTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(7).SelectedIndex = WDOTIndex8(TargetRec1)
		If WDCTIndex8(TargetRec1) = "" Then
			WDCTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(7).SelectedIndex = WDCTIndex8(TargetRec1)
		If WEOTIndex8(TargetRec1) = "" Then
			WEOTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(7).SelectedIndex = WEOTIndex8(TargetRec1)
		If WECTIndex8(TargetRec1) = "" Then
			WECTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(7).SelectedIndex = WECTIndex8(TargetRec1)
		' Row 1456 + 11 = 1467.
		frmWetGlass.txt6(7).Text = DataTable(1467, TargetRec1)
		If SWDOTIndex8(TargetRec1) = "" Then
			SWDOTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(7).SelectedIndex = SWDOTIndex8(TargetRec1)
		If SWDCTIndex8(TargetRec1) = "" Then
			SWDCTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(7).SelectedIndex = SWDCTIndex8(TargetRec1)
		If SWEOTIndex8(TargetRec1) = "" Then
			SWEOTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(7).SelectedIndex = SWEOTIndex8(TargetRec1)
		If SWECTIndex8(TargetRec1) = "" Then
			SWECTIndex8(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(7).SelectedIndex = SWECTIndex8(TargetRec1)
		
		
		' Ninth item, control index 8: rows start at 1472 = 1344 + 128, and the time arrays end in
		' 9.
		frmWetGlass.txt1(8).Text = DataTable(1472, TargetRec1)
		frmWetGlass.txt2(8).Text = DataTable(1473, TargetRec1)
		frmWetGlass.cboGlass(8).SelectedIndex = DataTable(1474, TargetRec1)
		frmWetGlass.cboKage(8).SelectedIndex = DataTable(1475, TargetRec1)
		frmWetGlass.txt3(8).Text = DataTable(1476, TargetRec1)
		frmWetGlass.txt4(8).Text = DataTable(1477, TargetRec1)
		frmWetGlass.txt5(8).Text = DataTable(1478, TargetRec1)
		If WDOTIndex9(TargetRec1) = "" Then
			WDOTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(8).SelectedIndex = WDOTIndex9(TargetRec1)
		If WDCTIndex9(TargetRec1) = "" Then
			WDCTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(8).SelectedIndex = WDCTIndex9(TargetRec1)
		If WEOTIndex9(TargetRec1) = "" Then
			WEOTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(8).SelectedIndex = WEOTIndex9(TargetRec1)
		If WECTIndex9(TargetRec1) = "" Then
			WECTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(8).SelectedIndex = WECTIndex9(TargetRec1)
		' Row 1472 + 11 = 1483.
		frmWetGlass.txt6(8).Text = DataTable(1483, TargetRec1)
		If SWDOTIndex9(TargetRec1) = "" Then
			SWDOTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(8).SelectedIndex = SWDOTIndex9(TargetRec1)
		If SWDCTIndex9(TargetRec1) = "" Then
			SWDCTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(8).SelectedIndex = SWDCTIndex9(TargetRec1)
		If SWEOTIndex9(TargetRec1) = "" Then
			SWEOTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(8).SelectedIndex = SWEOTIndex9(TargetRec1)
		If SWECTIndex9(TargetRec1) = "" Then
			SWECTIndex9(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(8).SelectedIndex = SWECTIndex9(TargetRec1)
		
		
		' Tenth item, control index 9: rows start at 1488 = 1344 + 144. From here the array suffix
		' has two digits, as in WDOTIndex10, while the control index stays one lower.
		frmWetGlass.txt1(9).Text = DataTable(1488, TargetRec1)
		frmWetGlass.txt2(9).Text = DataTable(1489, TargetRec1)
		frmWetGlass.cboGlass(9).SelectedIndex = DataTable(1490, TargetRec1)
		frmWetGlass.cboKage(9).SelectedIndex = DataTable(1491, TargetRec1)
		frmWetGlass.txt3(9).Text = DataTable(1492, TargetRec1)
		frmWetGlass.txt4(9).Text = DataTable(1493, TargetRec1)
		frmWetGlass.txt5(9).Text = DataTable(1494, TargetRec1)
		If WDOTIndex10(TargetRec1) = "" Then
			WDOTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(9).SelectedIndex = WDOTIndex10(TargetRec1)
		If WDCTIndex10(TargetRec1) = "" Then
			WDCTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(9).SelectedIndex = WDCTIndex10(TargetRec1)
		If WEOTIndex10(TargetRec1) = "" Then
			WEOTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(9).SelectedIndex = WEOTIndex10(TargetRec1)
		If WECTIndex10(TargetRec1) = "" Then
			WECTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(9).SelectedIndex = WECTIndex10(TargetRec1)
		' Row 1488 + 11 = 1499.
		frmWetGlass.txt6(9).Text = DataTable(1499, TargetRec1)
		If SWDOTIndex10(TargetRec1) = "" Then
			SWDOTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(9).SelectedIndex = SWDOTIndex10(TargetRec1)
		If SWDCTIndex10(TargetRec1) = "" Then
			SWDCTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(9).SelectedIndex = SWDCTIndex10(TargetRec1)
		If SWEOTIndex10(TargetRec1) = "" Then
			SWEOTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(9).SelectedIndex = SWEOTIndex10(TargetRec1)
		If SWECTIndex10(TargetRec1) = "" Then
			SWECTIndex10(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(9).SelectedIndex = SWECTIndex10(TargetRec1)
		
		' Eleventh item, control index 10: rows start at 1504 = 1344 + 16 * 10, and the time
		' arrays end in 11.
		frmWetGlass.txt1(10).Text = DataTable(1504, TargetRec1)
		frmWetGlass.txt2(10).Text = DataTable(1505, TargetRec1)
		frmWetGlass.cboGlass(10).SelectedIndex = DataTable(1506, TargetRec1)
		frmWetGlass.cboKage(10).SelectedIndex = DataTable(1507, TargetRec1)
		frmWetGlass.txt3(10).Text = DataTable(1508, TargetRec1)
		frmWetGlass.txt4(10).Text = DataTable(1509, TargetRec1)
		frmWetGlass.txt5(10).Text = DataTable(1510, TargetRec1)
		If WDOTIndex11(TargetRec1) = "" Then
			WDOTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituOpen(10).SelectedIndex = WDOTIndex11(TargetRec1)
		If WDCTIndex11(TargetRec1) = "" Then
			WDCTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(10).SelectedIndex = WDCTIndex11(TargetRec1)
		If WEOTIndex11(TargetRec1) = "" Then
			WEOTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(10).SelectedIndex = WEOTIndex11(TargetRec1)
		If WECTIndex11(TargetRec1) = "" Then
			WECTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(10).SelectedIndex = WECTIndex11(TargetRec1)
		' Row 1504 + 11 = 1515.
		frmWetGlass.txt6(10).Text = DataTable(1515, TargetRec1)
		If SWDOTIndex11(TargetRec1) = "" Then
			SWDOTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(10).SelectedIndex = SWDOTIndex11(TargetRec1)
		If SWDCTIndex11(TargetRec1) = "" Then
			SWDCTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(10).SelectedIndex = SWDCTIndex11(TargetRec1)
		If SWEOTIndex11(TargetRec1) = "" Then
			SWEOTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(10).SelectedIndex = SWEOTIndex11(TargetRec1)
		If SWECTIndex11(TargetRec1) = "" Then
			SWECTIndex11(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiEnd(10).SelectedIndex = SWECTIndex11(TargetRec1)
		
		' Twelfth and last item: rows start at 1520 = 1344 + 16 * 11. Every control array used
		' here, txt1 through cboSyumatuSansuiEnd, needs at least twelve elements, indexes 0 to 11.
		frmWetGlass.txt1(11).Text = DataTable(1520, TargetRec1)
		frmWetGlass.txt2(11).Text = DataTable(1521, TargetRec1)
		frmWetGlass.cboGlass(11).SelectedIndex = DataTable(1522, TargetRec1)
		frmWetGlass.cboKage(11).SelectedIndex = DataTable(1523, TargetRec1)
		frmWetGlass.txt3(11).Text = DataTable(1524, TargetRec1)
		frmWetGlass.txt4(11).Text = DataTable(1525, TargetRec1)
		frmWetGlass.txt5(11).Text = DataTable(1526, TargetRec1)
		If WDOTIndex12(TargetRec1) = "" Then
			WDOTIndex12(TargetRec1) = -1
		End If
		' The twelfth item's W arrays end in 12 and are read at control index 11. The same
		' empty-to -1 rewrite applies to each of them.
		frmWetGlass.cboHeijituOpen(11).SelectedIndex = WDOTIndex12(TargetRec1)
		If WDCTIndex12(TargetRec1) = "" Then
			WDCTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituClose(11).SelectedIndex = WDCTIndex12(TargetRec1)
		If WEOTIndex12(TargetRec1) = "" Then
			WEOTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuOpen(11).SelectedIndex = WEOTIndex12(TargetRec1)
		If WECTIndex12(TargetRec1) = "" Then
			WECTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuClose(11).SelectedIndex = WECTIndex12(TargetRec1)
		' Row 1520 + 11 = 1531 is the highest row any item reads. Together with the txtKazu row of
		' 1536, DataTable's first dimension must reach at least 1536.
		frmWetGlass.txt6(11).Text = DataTable(1531, TargetRec1)
		If SWDOTIndex12(TargetRec1) = "" Then
			SWDOTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiStart(11).SelectedIndex = SWDOTIndex12(TargetRec1)
		If SWDCTIndex12(TargetRec1) = "" Then
			SWDCTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboHeijituSansuiEnd(11).SelectedIndex = SWDCTIndex12(TargetRec1)
		If SWEOTIndex12(TargetRec1) = "" Then
			SWEOTIndex12(TargetRec1) = -1
		End If
		frmWetGlass.cboSyumatuSansuiStart(11).SelectedIndex = SWEOTIndex12(TargetRec1)
		If SWECTIndex12(TargetRec1) = "" Then
			SWECTIndex12(TargetRec1) = -1
		End If
		' This is the last time field. The assignments run strictly in order and this method has
		' no error handling. An exception on any earlier line therefore leaves this combo box and
		' txtKazu showing earlier values, so the form can mix two records.
		frmWetGlass.cboSyumatuSansuiEnd(11).SelectedIndex = SWECTIndex12(TargetRec1)
		
		' txtKazu reads row 1536 = 1344 + 16 * 12, the first row after the twelfth item's block. A
		' thirteenth item laid out with the same stride would start on this row.
		frmWetGlass.txtKazu.Text = DataTable(1536, TargetRec1)
	End Sub
End Class
