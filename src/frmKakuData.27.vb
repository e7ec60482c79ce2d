Option Strict Off
Option Explicit On

Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Loads twelve wall rows of frmWetUsuiGaiheki from record TargetRec1; DataTable is indexed by
	''' column first, then record. Control index k in each control array matches wall k + 1 and the
	''' UGSW arrays ending in k + 1. Keep these numberings aligned when a wall is added or moved.
	''' </summary>
	Sub GetWetUsuiGaiheki()
		
		' Each wall reads a block of 13 columns starting at 2044 + 13 × wall index. Only the first
		' nine offsets are read, in the order txt1, txt2, cboKage, txt3, txt4, txt5, txt6, txt8,
		' txt9. The four time choices come from the UGSW arrays instead, indexed by the same
		' record.
		frmWetUsuiGaiheki.txt1(0).Text = DataTable(2044, TargetRec1)
		' The text boxes take the cell's value as converted under Option Strict Off, with no
		' trimming or validation, so the box shows the stored value's string form unchanged. Each
		' assignment raises TextChanged on that box.
		frmWetUsuiGaiheki.txt2(0).Text = DataTable(2045, TargetRec1)
		' Unlike the time choices, this cell gets no blank check. With Option Strict Off it is
		' converted at run time, so it must hold an integer within the list's range. An empty or
		' non-numeric cell makes the conversion throw.
		frmWetUsuiGaiheki.cboKage(0).SelectedIndex = DataTable(2046, TargetRec1)
		' txt1 and txt2 sit at offsets 0 and 1, one below their numbers. After cboKage takes
		' offset 2, txt3 through txt6 match their offsets 3 to 6 exactly.
		frmWetUsuiGaiheki.txt3(0).Text = DataTable(2047, TargetRec1)
		frmWetUsuiGaiheki.txt4(0).Text = DataTable(2048, TargetRec1)
		frmWetUsuiGaiheki.txt5(0).Text = DataTable(2049, TargetRec1)
		frmWetUsuiGaiheki.txt6(0).Text = DataTable(2050, TargetRec1)
		' No txt7 is filled here. Offset 7 feeds txt8 and offset 8 feeds txt9, so for the first
		' wall 2051 lands in txt8 and 2052 in txt9, and any renumbering of these boxes has to keep
		' that mapping.
		frmWetUsuiGaiheki.txt8(0).Text = DataTable(2051, TargetRec1)
		' After txt9 at 2052, the next wall begins at 2057, so this method never touches columns
		' 2053 through 2056 of the first wall.
		frmWetUsuiGaiheki.txt9(0).Text = DataTable(2052, TargetRec1)
		' A blank stored choice is rewritten in place to -1 before use, so after this call the
		' record itself holds -1 rather than blank, and later code testing these arrays for ""
		' will no longer see the blank. The same rewrite is repeated for all four time choices of
		' every wall.
		If UGSWDOTIndex1(TargetRec1) = "" Then UGSWDOTIndex1(TargetRec1) = -1
		' SelectedIndex accepts -1, which clears the selection, or 0 up to the item count minus
		' one. Any other value throws ArgumentOutOfRangeException, so the combo box must already
		' hold its items before this runs. Each change of index raises SelectedIndexChanged on
		' frmWetUsuiGaiheki.
		frmWetUsuiGaiheki.cboHeijituStart(0).SelectedIndex = UGSWDOTIndex1(TargetRec1)
		' The end choice is set after the start choice. A SelectedIndexChanged handler that
		' compares the two therefore sees the end box still holding its earlier selection while
		' the start box changes.
		If UGSWDCTIndex1(TargetRec1) = "" Then UGSWDCTIndex1(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(0).SelectedIndex = UGSWDCTIndex1(TargetRec1)
		' The weekday pair is loaded first and the weekend pair second. Each of the four arrays
		' has its own blank check, so a blank in one leaves the other three as stored.
		If UGSWEOTIndex1(TargetRec1) = "" Then UGSWEOTIndex1(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(0).SelectedIndex = UGSWEOTIndex1(TargetRec1)
		If UGSWECTIndex1(TargetRec1) = "" Then UGSWECTIndex1(TargetRec1) = -1
		' A value that is not blank but does not convert to an integer passes the blank check, so
		' this assignment throws on the conversion rather than clearing the box.
		frmWetUsuiGaiheki.cboSyumatuEnd(0).SelectedIndex = UGSWECTIndex1(TargetRec1)
		
		' Second wall starts at 2044 + 13 × 1 = 2057, and its ninth field lands at 2065.
		frmWetUsuiGaiheki.txt1(1).Text = DataTable(2057, TargetRec1)
		' Every wall repeats the first wall's pattern, adding the same offsets to its own start
		' column. From block to block only the start column, the control index and the array
		' suffix change.
		frmWetUsuiGaiheki.txt2(1).Text = DataTable(2058, TargetRec1)
		' The same conversion rule as the first wall applies here: column 2059 must hold an
		' integer that is a valid index in cboKage(1).
		frmWetUsuiGaiheki.cboKage(1).SelectedIndex = DataTable(2059, TargetRec1)
		frmWetUsuiGaiheki.txt3(1).Text = DataTable(2060, TargetRec1)
		frmWetUsuiGaiheki.txt4(1).Text = DataTable(2061, TargetRec1)
		frmWetUsuiGaiheki.txt5(1).Text = DataTable(2062, TargetRec1)
		frmWetUsuiGaiheki.txt6(1).Text = DataTable(2063, TargetRec1)
		frmWetUsuiGaiheki.txt8(1).Text = DataTable(2064, TargetRec1)
		frmWetUsuiGaiheki.txt9(1).Text = DataTable(2065, TargetRec1)
		' Suffix 2 on these arrays pairs with control index 1. Mixing the two numberings would
		' load one wall's times into another wall's row without any error.
		If UGSWDOTIndex2(TargetRec1) = "" Then UGSWDOTIndex2(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(1).SelectedIndex = UGSWDOTIndex2(TargetRec1)
		If UGSWDCTIndex2(TargetRec1) = "" Then UGSWDCTIndex2(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(1).SelectedIndex = UGSWDCTIndex2(TargetRec1)
		If UGSWEOTIndex2(TargetRec1) = "" Then UGSWEOTIndex2(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(1).SelectedIndex = UGSWEOTIndex2(TargetRec1)
		If UGSWECTIndex2(TargetRec1) = "" Then UGSWECTIndex2(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(1).SelectedIndex = UGSWECTIndex2(TargetRec1)
		
		' Third wall: 2044 + 13 × 2 = 2070, which puts cboKage at 2072 and txt9 at 2078. Columns
		' 2079 to 2082 are skipped.
		frmWetUsuiGaiheki.txt1(2).Text = DataTable(2070, TargetRec1)
		frmWetUsuiGaiheki.txt2(2).Text = DataTable(2071, TargetRec1)
		frmWetUsuiGaiheki.cboKage(2).SelectedIndex = DataTable(2072, TargetRec1)
		frmWetUsuiGaiheki.txt3(2).Text = DataTable(2073, TargetRec1)
		frmWetUsuiGaiheki.txt4(2).Text = DataTable(2074, TargetRec1)
		frmWetUsuiGaiheki.txt5(2).Text = DataTable(2075, TargetRec1)
		frmWetUsuiGaiheki.txt6(2).Text = DataTable(2076, TargetRec1)
		frmWetUsuiGaiheki.txt8(2).Text = DataTable(2077, TargetRec1)
		frmWetUsuiGaiheki.txt9(2).Text = DataTable(2078, TargetRec1)
		' If any step throws, the walls already processed keep their new values and their blank
		' choices stay rewritten to -1. Every later row keeps whatever it showed before the call.
		If UGSWDOTIndex3(TargetRec1) = "" Then UGSWDOTIndex3(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(2).SelectedIndex = UGSWDOTIndex3(TargetRec1)
		If UGSWDCTIndex3(TargetRec1) = "" Then UGSWDCTIndex3(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(2).SelectedIndex = UGSWDCTIndex3(TargetRec1)
		If UGSWEOTIndex3(TargetRec1) = "" Then UGSWEOTIndex3(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(2).SelectedIndex = UGSWEOTIndex3(TargetRec1)
		If UGSWECTIndex3(TargetRec1) = "" Then UGSWECTIndex3(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(2).SelectedIndex = UGSWECTIndex3(TargetRec1)
		
		' Fourth wall: 2044 + 13 × 3 = 2083, so its cboKage cell is 2085 and its last read cell is
		' 2091.
		frmWetUsuiGaiheki.txt1(3).Text = DataTable(2083, TargetRec1)
		frmWetUsuiGaiheki.txt2(3).Text = DataTable(2084, TargetRec1)
		frmWetUsuiGaiheki.cboKage(3).SelectedIndex = DataTable(2085, TargetRec1)
		frmWetUsuiGaiheki.txt3(3).Text = DataTable(2086, TargetRec1)
		frmWetUsuiGaiheki.txt4(3).Text = DataTable(2087, TargetRec1)
		frmWetUsuiGaiheki.txt5(3).Text = DataTable(2088, TargetRec1)
		frmWetUsuiGaiheki.txt6(3).Text = DataTable(2089, TargetRec1)
		frmWetUsuiGaiheki.txt8(3).Text = DataTable(2090, TargetRec1)
		frmWetUsuiGaiheki.txt9(3).Text = DataTable(2091, TargetRec1)
		' TargetRec1 indexes DataTable and every UGSW array, so it must lie within the bounds of
		' all of them. A record past the end of any one stops the load at that read.
		If UGSWDOTIndex4(TargetRec1) = "" Then UGSWDOTIndex4(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(3).SelectedIndex = UGSWDOTIndex4(TargetRec1)
		If UGSWDCTIndex4(TargetRec1) = "" Then UGSWDCTIndex4(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(3).SelectedIndex = UGSWDCTIndex4(TargetRec1)
		If UGSWEOTIndex4(TargetRec1) = "" Then UGSWEOTIndex4(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(3).SelectedIndex = UGSWEOTIndex4(TargetRec1)
		If UGSWECTIndex4(TargetRec1) = "" Then UGSWECTIndex4(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(3).SelectedIndex = UGSWECTIndex4(TargetRec1)
		
		' Fifth wall: 2044 + 13 × 4 = 2096, running through txt9 at 2104.
		frmWetUsuiGaiheki.txt1(4).Text = DataTable(2096, TargetRec1)
		frmWetUsuiGaiheki.txt2(4).Text = DataTable(2097, TargetRec1)
		frmWetUsuiGaiheki.cboKage(4).SelectedIndex = DataTable(2098, TargetRec1)
		frmWetUsuiGaiheki.txt3(4).Text = DataTable(2099, TargetRec1)
		frmWetUsuiGaiheki.txt4(4).Text = DataTable(2100, TargetRec1)
		frmWetUsuiGaiheki.txt5(4).Text = DataTable(2101, TargetRec1)
		frmWetUsuiGaiheki.txt6(4).Text = DataTable(2102, TargetRec1)
		frmWetUsuiGaiheki.txt8(4).Text = DataTable(2103, TargetRec1)
		frmWetUsuiGaiheki.txt9(4).Text = DataTable(2104, TargetRec1)
		' On a second load of the same record these arrays hold -1 instead of blank, so the
		' rewrite only acts the first time a blank record is loaded.
		If UGSWDOTIndex5(TargetRec1) = "" Then UGSWDOTIndex5(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(4).SelectedIndex = UGSWDOTIndex5(TargetRec1)
		If UGSWDCTIndex5(TargetRec1) = "" Then UGSWDCTIndex5(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(4).SelectedIndex = UGSWDCTIndex5(TargetRec1)
		If UGSWEOTIndex5(TargetRec1) = "" Then UGSWEOTIndex5(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(4).SelectedIndex = UGSWEOTIndex5(TargetRec1)
		If UGSWECTIndex5(TargetRec1) = "" Then UGSWECTIndex5(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(4).SelectedIndex = UGSWECTIndex5(TargetRec1)
		
		' Sixth wall: 2044 + 13 × 5 = 2109, with cboKage at 2111 and txt9 at 2117.
		frmWetUsuiGaiheki.txt1(5).Text = DataTable(2109, TargetRec1)
		frmWetUsuiGaiheki.txt2(5).Text = DataTable(2110, TargetRec1)
		frmWetUsuiGaiheki.cboKage(5).SelectedIndex = DataTable(2111, TargetRec1)
		frmWetUsuiGaiheki.txt3(5).Text = DataTable(2112, TargetRec1)
		frmWetUsuiGaiheki.txt4(5).Text = DataTable(2113, TargetRec1)
		frmWetUsuiGaiheki.txt5(5).Text = DataTable(2114, TargetRec1)
		frmWetUsuiGaiheki.txt6(5).Text = DataTable(2115, TargetRec1)
		frmWetUsuiGaiheki.txt8(5).Text = DataTable(2116, TargetRec1)
		frmWetUsuiGaiheki.txt9(5).Text = DataTable(2117, TargetRec1)
		' Setting -1 clears any selection left in these boxes by a previously loaded record, so a
		' blank choice does not leave the old time showing.
		If UGSWDOTIndex6(TargetRec1) = "" Then UGSWDOTIndex6(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(5).SelectedIndex = UGSWDOTIndex6(TargetRec1)
		If UGSWDCTIndex6(TargetRec1) = "" Then UGSWDCTIndex6(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(5).SelectedIndex = UGSWDCTIndex6(TargetRec1)
		If UGSWEOTIndex6(TargetRec1) = "" Then UGSWEOTIndex6(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(5).SelectedIndex = UGSWEOTIndex6(TargetRec1)
		If UGSWECTIndex6(TargetRec1) = "" Then UGSWECTIndex6(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(5).SelectedIndex = UGSWECTIndex6(TargetRec1)
		
		' Seventh wall: 2044 + 13 × 6 = 2122, with cboKage at 2124.
		frmWetUsuiGaiheki.txt1(6).Text = DataTable(2122, TargetRec1)
		frmWetUsuiGaiheki.txt2(6).Text = DataTable(2123, TargetRec1)
		frmWetUsuiGaiheki.cboKage(6).SelectedIndex = DataTable(2124, TargetRec1)
		frmWetUsuiGaiheki.txt3(6).Text = DataTable(2125, TargetRec1)
		frmWetUsuiGaiheki.txt4(6).Text = DataTable(2126, TargetRec1)
		frmWetUsuiGaiheki.txt5(6).Text = DataTable(2127, TargetRec1)
		frmWetUsuiGaiheki.txt6(6).Text = DataTable(2128, TargetRec1)
		frmWetUsuiGaiheki.txt8(6).Text = DataTable(2129, TargetRec1)
		frmWetUsuiGaiheki.txt9(6).Text = DataTable(2130, TargetRec1)
		If UGSWDOTIndex7(TargetRec1) = "" Then UGSWDOTIndex7(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(6).SelectedIndex = UGSWDOTIndex7(TargetRec1)
		If UGSWDCTIndex7(TargetRec1) = "" Then UGSWDCTIndex7(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(6).SelectedIndex = UGSWDCTIndex7(TargetRec1)
		If UGSWEOTIndex7(TargetRec1) = "" Then UGSWEOTIndex7(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(6).SelectedIndex = UGSWEOTIndex7(TargetRec1)
		If UGSWECTIndex7(TargetRec1) = "" Then UGSWECTIndex7(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(6).SelectedIndex = UGSWECTIndex7(TargetRec1)
		
		' Eighth wall: 2044 + 13 × 7 = 2135, running through 2143.
		frmWetUsuiGaiheki.txt1(7).Text = DataTable(2135, TargetRec1)
		frmWetUsuiGaiheki.txt2(7).Text = DataTable(2136, TargetRec1)
		frmWetUsuiGaiheki.cboKage(7).SelectedIndex = DataTable(2137, TargetRec1)
		frmWetUsuiGaiheki.txt3(7).Text = DataTable(2138, TargetRec1)
		frmWetUsuiGaiheki.txt4(7).Text = DataTable(2139, TargetRec1)
		frmWetUsuiGaiheki.txt5(7).Text = DataTable(2140, TargetRec1)
		frmWetUsuiGaiheki.txt6(7).Text = DataTable(2141, TargetRec1)
		frmWetUsuiGaiheki.txt8(7).Text = DataTable(2142, TargetRec1)
		frmWetUsuiGaiheki.txt9(7).Text = DataTable(2143, TargetRec1)
		' Control index 7 pairs with array suffix 8 here, following the same k and k + 1 rule as
		' every other wall.
		If UGSWDOTIndex8(TargetRec1) = "" Then UGSWDOTIndex8(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(7).SelectedIndex = UGSWDOTIndex8(TargetRec1)
		If UGSWDCTIndex8(TargetRec1) = "" Then UGSWDCTIndex8(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(7).SelectedIndex = UGSWDCTIndex8(TargetRec1)
		If UGSWEOTIndex8(TargetRec1) = "" Then UGSWEOTIndex8(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(7).SelectedIndex = UGSWEOTIndex8(TargetRec1)
		If UGSWECTIndex8(TargetRec1) = "" Then UGSWECTIndex8(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(7).SelectedIndex = UGSWECTIndex8(TargetRec1)
		
		' Ninth wall: 2044 + 13 × 8 = 2148, with cboKage at 2150 and txt9 at 2156.
		frmWetUsuiGaiheki.txt1(8).Text = DataTable(2148, TargetRec1)
		frmWetUsuiGaiheki.txt2(8).Text = DataTable(2149, TargetRec1)
		frmWetUsuiGaiheki.cboKage(8).SelectedIndex = DataTable(2150, TargetRec1)
		frmWetUsuiGaiheki.txt3(8).Text = DataTable(2151, TargetRec1)
		frmWetUsuiGaiheki.txt4(8).Text = DataTable(2152, TargetRec1)
		frmWetUsuiGaiheki.txt5(8).Text = DataTable(2153, TargetRec1)
		frmWetUsuiGaiheki.txt6(8).Text = DataTable(2154, TargetRec1)
		frmWetUsuiGaiheki.txt8(8).Text = DataTable(2155, TargetRec1)
		frmWetUsuiGaiheki.txt9(8).Text = DataTable(2156, TargetRec1)
		If UGSWDOTIndex9(TargetRec1) = "" Then UGSWDOTIndex9(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(8).SelectedIndex = UGSWDOTIndex9(TargetRec1)
		If UGSWDCTIndex9(TargetRec1) = "" Then UGSWDCTIndex9(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(8).SelectedIndex = UGSWDCTIndex9(TargetRec1)
		If UGSWEOTIndex9(TargetRec1) = "" Then UGSWEOTIndex9(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(8).SelectedIndex = UGSWEOTIndex9(TargetRec1)
		If UGSWECTIndex9(TargetRec1) = "" Then UGSWECTIndex9(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(8).SelectedIndex = UGSWECTIndex9(TargetRec1)
		
		' Tenth wall: 2044 + 13 × 9 = 2161. From here the control index has two digits, but the
		' offsets keep the same 13-column step.
		frmWetUsuiGaiheki.txt1(9).Text = DataTable(2161, TargetRec1)
		frmWetUsuiGaiheki.txt2(9).Text = DataTable(2162, TargetRec1)
		frmWetUsuiGaiheki.cboKage(9).SelectedIndex = DataTable(2163, TargetRec1)
		frmWetUsuiGaiheki.txt3(9).Text = DataTable(2164, TargetRec1)
		frmWetUsuiGaiheki.txt4(9).Text = DataTable(2165, TargetRec1)
		frmWetUsuiGaiheki.txt5(9).Text = DataTable(2166, TargetRec1)
		frmWetUsuiGaiheki.txt6(9).Text = DataTable(2167, TargetRec1)
		frmWetUsuiGaiheki.txt8(9).Text = DataTable(2168, TargetRec1)
		frmWetUsuiGaiheki.txt9(9).Text = DataTable(2169, TargetRec1)
		' Control index 9 reads the arrays ending in 10. A line copied from the block above with
		' only one of the two numbers changed would break this pairing.
		If UGSWDOTIndex10(TargetRec1) = "" Then UGSWDOTIndex10(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(9).SelectedIndex = UGSWDOTIndex10(TargetRec1)
		If UGSWDCTIndex10(TargetRec1) = "" Then UGSWDCTIndex10(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(9).SelectedIndex = UGSWDCTIndex10(TargetRec1)
		If UGSWEOTIndex10(TargetRec1) = "" Then UGSWEOTIndex10(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(9).SelectedIndex = UGSWEOTIndex10(TargetRec1)
		If UGSWECTIndex10(TargetRec1) = "" Then UGSWECTIndex10(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(9).SelectedIndex = UGSWECTIndex10(TargetRec1)
		
		' Eleventh wall: 2044 + 13 × 10 = 2174, running through 2182, with 2183 to 2186 unread
		' before the last block.
		frmWetUsuiGaiheki.txt1(10).Text = DataTable(2174, TargetRec1)
		frmWetUsuiGaiheki.txt2(10).Text = DataTable(2175, TargetRec1)
		frmWetUsuiGaiheki.cboKage(10).SelectedIndex = DataTable(2176, TargetRec1)
		frmWetUsuiGaiheki.txt3(10).Text = DataTable(2177, TargetRec1)
		frmWetUsuiGaiheki.txt4(10).Text = DataTable(2178, TargetRec1)
		frmWetUsuiGaiheki.txt5(10).Text = DataTable(2179, TargetRec1)
		frmWetUsuiGaiheki.txt6(10).Text = DataTable(2180, TargetRec1)
		frmWetUsuiGaiheki.txt8(10).Text = DataTable(2181, TargetRec1)
		frmWetUsuiGaiheki.txt9(10).Text = DataTable(2182, TargetRec1)
		If UGSWDOTIndex11(TargetRec1) = "" Then UGSWDOTIndex11(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(10).SelectedIndex = UGSWDOTIndex11(TargetRec1)
		If UGSWDCTIndex11(TargetRec1) = "" Then UGSWDCTIndex11(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(10).SelectedIndex = UGSWDCTIndex11(TargetRec1)
		If UGSWEOTIndex11(TargetRec1) = "" Then UGSWEOTIndex11(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(10).SelectedIndex = UGSWEOTIndex11(TargetRec1)
		If UGSWECTIndex11(TargetRec1) = "" Then UGSWECTIndex11(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuEnd(10).SelectedIndex = UGSWECTIndex11(TargetRec1)
		
		' Last wall starts at 2044 + 13 × 11 = 2187 and runs through 2195. A thirteenth wall would
		' start at 2200, which is already the count column.
		frmWetUsuiGaiheki.txt1(11).Text = DataTable(2187, TargetRec1)
		frmWetUsuiGaiheki.txt2(11).Text = DataTable(2188, TargetRec1)
		' The last wall's cboKage cell is 2189. Like the others, it is converted without a blank
		' check.
		frmWetUsuiGaiheki.cboKage(11).SelectedIndex = DataTable(2189, TargetRec1)
		frmWetUsuiGaiheki.txt3(11).Text = DataTable(2190, TargetRec1)
		frmWetUsuiGaiheki.txt4(11).Text = DataTable(2191, TargetRec1)
		frmWetUsuiGaiheki.txt5(11).Text = DataTable(2192, TargetRec1)
		frmWetUsuiGaiheki.txt6(11).Text = DataTable(2193, TargetRec1)
		frmWetUsuiGaiheki.txt8(11).Text = DataTable(2194, TargetRec1)
		frmWetUsuiGaiheki.txt9(11).Text = DataTable(2195, TargetRec1)
		' The arrays ending in 12 are the last ones read. Control index 11 is the highest used, so
		' each control array must have at least twelve elements.
		If UGSWDOTIndex12(TargetRec1) = "" Then UGSWDOTIndex12(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituStart(11).SelectedIndex = UGSWDOTIndex12(TargetRec1)
		If UGSWDCTIndex12(TargetRec1) = "" Then UGSWDCTIndex12(TargetRec1) = -1
		frmWetUsuiGaiheki.cboHeijituEnd(11).SelectedIndex = UGSWDCTIndex12(TargetRec1)
		If UGSWEOTIndex12(TargetRec1) = "" Then UGSWEOTIndex12(TargetRec1) = -1
		frmWetUsuiGaiheki.cboSyumatuStart(11).SelectedIndex = UGSWEOTIndex12(TargetRec1)
		If UGSWECTIndex12(TargetRec1) = "" Then UGSWECTIndex12(TargetRec1) = -1
		' This final selection change raises its event before txtKazu is set. A handler running at
		' this point still sees the count box holding its earlier text.
		frmWetUsuiGaiheki.cboSyumatuEnd(11).SelectedIndex = UGSWECTIndex12(TargetRec1)
		
		' The count sits right after the twelve blocks, at 2044 + 13 × 12 = 2200. It is only
		' written as text, last, so it does not limit which wall rows are filled above.
		frmWetUsuiGaiheki.txtKazu.Text = DataTable(2200, TargetRec1)
	End Sub
End Class
