' Loads the record selected by TargetRec1 into frmWetMeshUsuigaiheki: twelve identical groups of
' controls, followed by the single txtKazu box. Each group g, from 0 to 11, takes eleven
' consecutive DataTable entries starting at row 2403 + 15 × g. It then takes four combo-box
' positions from the MUGSWDOTIndexN, MUGSWDCTIndexN, MUGSWEOTIndexN and MUGSWECTIndexN arrays,
' where N is g + 1. Any empty element of those arrays is overwritten with -1 in the array itself
' before it is used, so the call changes shared state as well as the screen. TargetRec1 must
' already hold a valid record index for DataTable and for all forty-eight MUGSW arrays.
Option Strict Off
Option Explicit On

Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The method makes no calls and returns nothing; every row number it uses is a fixed literal.
    ''' Group g reads rows 2403 + 15g through 2413 + 15g and never touches rows 2414 + 15g through
    ''' 2417 + 15g. For example, g = 3 starts at 2403 + 45 = 2448 and ends at 2458. The next group
    ''' then starts at 2463, four rows later. Renumbering DataTable means editing every literal
    ''' below by hand.
    ''' </summary>
    Public Sub GetWetMeshUsuigaiheki()

        ' Option Strict is Off, so each DataTable value is converted to the property's type at run
        ' time. Within a group the rows map in this order: txt1, txt2, cboKage, txt3 to txt6, then
        ' txt8 to txt11. No txt7 appears in the sequence, so the twelfth row of a group is not
        ' read here.
        frmWetMeshUsuigaiheki.txt1(0).Text = DataTable(2403, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(0).Text = DataTable(2404, TargetRec1)
        ' Unlike the four time combos filled below, cboKage gets no empty-string guard. Its entry
        ' must convert to an Integer from -1 up to the item count minus one. Non-numeric text such
        ' as an empty string fails the conversion, and an out-of-range number makes the
        ' SelectedIndex setter throw ArgumentOutOfRangeException.
        frmWetMeshUsuigaiheki.cboKage(0).SelectedIndex = DataTable(2405, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(0).Text = DataTable(2406, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(0).Text = DataTable(2407, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(0).Text = DataTable(2408, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(0).Text = DataTable(2409, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(0).Text = DataTable(2410, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(0).Text = DataTable(2411, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(0).Text = DataTable(2412, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(0).Text = DataTable(2413, TargetRec1)

        ' An empty element is replaced by -1 inside MUGSWDOTIndex1, not just for this call, so
        ' later code reading this record sees -1 as well. Assigning -1 to SelectedIndex clears the
        ' combo's selection. A non-empty value passes through unchanged and must be a valid item
        ' index.
        If MUGSWDOTIndex1(TargetRec1) = "" Then MUGSWDOTIndex1(TargetRec1) = -1
        ' Setting SelectedIndex can raise the combo's SelectedIndexChanged event. Any handler
        ' attached on frmWetMeshUsuigaiheki therefore runs partway through the fill, while later
        ' groups still show their earlier contents.
        frmWetMeshUsuigaiheki.cboHeijituStart(0).SelectedIndex = MUGSWDOTIndex1(TargetRec1)
        If MUGSWDCTIndex1(TargetRec1) = "" Then MUGSWDCTIndex1(TargetRec1) = -1
        ' The closing-time combo is guarded independently of the opening one. One may therefore
        ' end up at -1 while the other keeps a stored index; nothing here checks that the pair is
        ' consistent.
        frmWetMeshUsuigaiheki.cboHeijituEnd(0).SelectedIndex = MUGSWDCTIndex1(TargetRec1)
        If MUGSWEOTIndex1(TargetRec1) = "" Then MUGSWEOTIndex1(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(0).SelectedIndex = MUGSWEOTIndex1(TargetRec1)
        If MUGSWECTIndex1(TargetRec1) = "" Then MUGSWECTIndex1(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(0).SelectedIndex = MUGSWECTIndex1(TargetRec1)

        ' Group index 1 has base row 2403 + 15 × 1 = 2418 and reads through 2428. Rows 2414 to
        ' 2417, between group 0 and this group, are skipped.
        frmWetMeshUsuigaiheki.txt1(1).Text = DataTable(2418, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(1).Text = DataTable(2419, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(1).SelectedIndex = DataTable(2420, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(1).Text = DataTable(2421, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(1).Text = DataTable(2422, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(1).Text = DataTable(2423, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(1).Text = DataTable(2424, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(1).Text = DataTable(2425, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(1).Text = DataTable(2426, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(1).Text = DataTable(2427, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(1).Text = DataTable(2428, TargetRec1)

        ' Array suffix 2 feeds control index 1. The suffix is always the control index plus one,
        ' so a mismatch here would silently load another group's times.
        If MUGSWDOTIndex2(TargetRec1) = "" Then MUGSWDOTIndex2(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(1).SelectedIndex = MUGSWDOTIndex2(TargetRec1)
        If MUGSWDCTIndex2(TargetRec1) = "" Then MUGSWDCTIndex2(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(1).SelectedIndex = MUGSWDCTIndex2(TargetRec1)
        If MUGSWEOTIndex2(TargetRec1) = "" Then MUGSWEOTIndex2(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(1).SelectedIndex = MUGSWEOTIndex2(TargetRec1)
        If MUGSWECTIndex2(TargetRec1) = "" Then MUGSWECTIndex2(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(1).SelectedIndex = MUGSWECTIndex2(TargetRec1)

        ' Group index 2: 2403 + 30 = 2433 through 2443.
        frmWetMeshUsuigaiheki.txt1(2).Text = DataTable(2433, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(2).Text = DataTable(2434, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(2).SelectedIndex = DataTable(2435, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(2).Text = DataTable(2436, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(2).Text = DataTable(2437, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(2).Text = DataTable(2438, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(2).Text = DataTable(2439, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(2).Text = DataTable(2440, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(2).Text = DataTable(2441, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(2).Text = DataTable(2442, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(2).Text = DataTable(2443, TargetRec1)

        ' The same empty-to-minus-one rewrite applies to the suffix-3 arrays, again mutating the
        ' stored record.
        If MUGSWDOTIndex3(TargetRec1) = "" Then MUGSWDOTIndex3(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(2).SelectedIndex = MUGSWDOTIndex3(TargetRec1)
        If MUGSWDCTIndex3(TargetRec1) = "" Then MUGSWDCTIndex3(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(2).SelectedIndex = MUGSWDCTIndex3(TargetRec1)
        If MUGSWEOTIndex3(TargetRec1) = "" Then MUGSWEOTIndex3(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(2).SelectedIndex = MUGSWEOTIndex3(TargetRec1)
        If MUGSWECTIndex3(TargetRec1) = "" Then MUGSWECTIndex3(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(2).SelectedIndex = MUGSWECTIndex3(TargetRec1)

        ' Group index 3: 2403 + 45 = 2448 through 2458. The cboKage entry is the third row of the
        ' block, 2450.
        frmWetMeshUsuigaiheki.txt1(3).Text = DataTable(2448, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(3).Text = DataTable(2449, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(3).SelectedIndex = DataTable(2450, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(3).Text = DataTable(2451, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(3).Text = DataTable(2452, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(3).Text = DataTable(2453, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(3).Text = DataTable(2454, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(3).Text = DataTable(2455, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(3).Text = DataTable(2456, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(3).Text = DataTable(2457, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(3).Text = DataTable(2458, TargetRec1)

        ' Suffix-4 arrays fill the four time combos at control index 3.
        If MUGSWDOTIndex4(TargetRec1) = "" Then MUGSWDOTIndex4(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(3).SelectedIndex = MUGSWDOTIndex4(TargetRec1)
        If MUGSWDCTIndex4(TargetRec1) = "" Then MUGSWDCTIndex4(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(3).SelectedIndex = MUGSWDCTIndex4(TargetRec1)
        If MUGSWEOTIndex4(TargetRec1) = "" Then MUGSWEOTIndex4(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(3).SelectedIndex = MUGSWEOTIndex4(TargetRec1)
        If MUGSWECTIndex4(TargetRec1) = "" Then MUGSWECTIndex4(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(3).SelectedIndex = MUGSWECTIndex4(TargetRec1)

        ' Group index 4: 2403 + 60 = 2463 through 2473.
        frmWetMeshUsuigaiheki.txt1(4).Text = DataTable(2463, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(4).Text = DataTable(2464, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(4).SelectedIndex = DataTable(2465, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(4).Text = DataTable(2466, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(4).Text = DataTable(2467, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(4).Text = DataTable(2468, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(4).Text = DataTable(2469, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(4).Text = DataTable(2470, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(4).Text = DataTable(2471, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(4).Text = DataTable(2472, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(4).Text = DataTable(2473, TargetRec1)

        ' Suffix-5 arrays feed control index 4. Empty elements become -1 and clear the selection.
        If MUGSWDOTIndex5(TargetRec1) = "" Then MUGSWDOTIndex5(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(4).SelectedIndex = MUGSWDOTIndex5(TargetRec1)
        If MUGSWDCTIndex5(TargetRec1) = "" Then MUGSWDCTIndex5(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(4).SelectedIndex = MUGSWDCTIndex5(TargetRec1)
        If MUGSWEOTIndex5(TargetRec1) = "" Then MUGSWEOTIndex5(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(4).SelectedIndex = MUGSWEOTIndex5(TargetRec1)
        If MUGSWECTIndex5(TargetRec1) = "" Then MUGSWECTIndex5(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(4).SelectedIndex = MUGSWECTIndex5(TargetRec1)

        ' Group index 5: 2403 + 75 = 2478 through 2488.
        frmWetMeshUsuigaiheki.txt1(5).Text = DataTable(2478, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(5).Text = DataTable(2479, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(5).SelectedIndex = DataTable(2480, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(5).Text = DataTable(2481, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(5).Text = DataTable(2482, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(5).Text = DataTable(2483, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(5).Text = DataTable(2484, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(5).Text = DataTable(2485, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(5).Text = DataTable(2486, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(5).Text = DataTable(2487, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(5).Text = DataTable(2488, TargetRec1)

        ' Suffix-6 arrays feed control index 5.
        If MUGSWDOTIndex6(TargetRec1) = "" Then MUGSWDOTIndex6(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(5).SelectedIndex = MUGSWDOTIndex6(TargetRec1)
        If MUGSWDCTIndex6(TargetRec1) = "" Then MUGSWDCTIndex6(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(5).SelectedIndex = MUGSWDCTIndex6(TargetRec1)
        If MUGSWEOTIndex6(TargetRec1) = "" Then MUGSWEOTIndex6(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(5).SelectedIndex = MUGSWEOTIndex6(TargetRec1)
        If MUGSWECTIndex6(TargetRec1) = "" Then MUGSWECTIndex6(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(5).SelectedIndex = MUGSWECTIndex6(TargetRec1)

        ' Group index 6: 2403 + 90 = 2493 through 2503. Its txt8 reads row 2500, the seventh row
        ' of the block, because txt7 has no row of its own.
        frmWetMeshUsuigaiheki.txt1(6).Text = DataTable(2493, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(6).Text = DataTable(2494, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(6).SelectedIndex = DataTable(2495, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(6).Text = DataTable(2496, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(6).Text = DataTable(2497, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(6).Text = DataTable(2498, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(6).Text = DataTable(2499, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(6).Text = DataTable(2500, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(6).Text = DataTable(2501, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(6).Text = DataTable(2502, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(6).Text = DataTable(2503, TargetRec1)

        ' Suffix-7 arrays feed control index 6.
        If MUGSWDOTIndex7(TargetRec1) = "" Then MUGSWDOTIndex7(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(6).SelectedIndex = MUGSWDOTIndex7(TargetRec1)
        If MUGSWDCTIndex7(TargetRec1) = "" Then MUGSWDCTIndex7(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(6).SelectedIndex = MUGSWDCTIndex7(TargetRec1)
        If MUGSWEOTIndex7(TargetRec1) = "" Then MUGSWEOTIndex7(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(6).SelectedIndex = MUGSWEOTIndex7(TargetRec1)
        If MUGSWECTIndex7(TargetRec1) = "" Then MUGSWECTIndex7(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(6).SelectedIndex = MUGSWECTIndex7(TargetRec1)

        ' Group index 7: 2403 + 105 = 2508 through 2518.
        frmWetMeshUsuigaiheki.txt1(7).Text = DataTable(2508, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(7).Text = DataTable(2509, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(7).SelectedIndex = DataTable(2510, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(7).Text = DataTable(2511, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(7).Text = DataTable(2512, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(7).Text = DataTable(2513, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(7).Text = DataTable(2514, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(7).Text = DataTable(2515, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(7).Text = DataTable(2516, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(7).Text = DataTable(2517, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(7).Text = DataTable(2518, TargetRec1)

        ' Suffix-8 arrays feed control index 7.
        If MUGSWDOTIndex8(TargetRec1) = "" Then MUGSWDOTIndex8(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(7).SelectedIndex = MUGSWDOTIndex8(TargetRec1)
        If MUGSWDCTIndex8(TargetRec1) = "" Then MUGSWDCTIndex8(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(7).SelectedIndex = MUGSWDCTIndex8(TargetRec1)
        If MUGSWEOTIndex8(TargetRec1) = "" Then MUGSWEOTIndex8(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(7).SelectedIndex = MUGSWEOTIndex8(TargetRec1)
        If MUGSWECTIndex8(TargetRec1) = "" Then MUGSWECTIndex8(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(7).SelectedIndex = MUGSWECTIndex8(TargetRec1)

        ' Group index 8: 2403 + 120 = 2523 through 2533.
        frmWetMeshUsuigaiheki.txt1(8).Text = DataTable(2523, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(8).Text = DataTable(2524, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(8).SelectedIndex = DataTable(2525, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(8).Text = DataTable(2526, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(8).Text = DataTable(2527, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(8).Text = DataTable(2528, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(8).Text = DataTable(2529, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(8).Text = DataTable(2530, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(8).Text = DataTable(2531, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(8).Text = DataTable(2532, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(8).Text = DataTable(2533, TargetRec1)

        ' Suffix-9 arrays feed control index 8.
        If MUGSWDOTIndex9(TargetRec1) = "" Then MUGSWDOTIndex9(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(8).SelectedIndex = MUGSWDOTIndex9(TargetRec1)
        If MUGSWDCTIndex9(TargetRec1) = "" Then MUGSWDCTIndex9(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(8).SelectedIndex = MUGSWDCTIndex9(TargetRec1)
        If MUGSWEOTIndex9(TargetRec1) = "" Then MUGSWEOTIndex9(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(8).SelectedIndex = MUGSWEOTIndex9(TargetRec1)
        If MUGSWECTIndex9(TargetRec1) = "" Then MUGSWECTIndex9(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(8).SelectedIndex = MUGSWECTIndex9(TargetRec1)

        ' Group index 9: 2403 + 135 = 2538 through 2548.
        frmWetMeshUsuigaiheki.txt1(9).Text = DataTable(2538, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(9).Text = DataTable(2539, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(9).SelectedIndex = DataTable(2540, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(9).Text = DataTable(2541, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(9).Text = DataTable(2542, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(9).Text = DataTable(2543, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(9).Text = DataTable(2544, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(9).Text = DataTable(2545, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(9).Text = DataTable(2546, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(9).Text = DataTable(2547, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(9).Text = DataTable(2548, TargetRec1)

        ' Suffix-10 arrays feed control index 9. The suffix stays one above the index even past
        ' single digits.
        If MUGSWDOTIndex10(TargetRec1) = "" Then MUGSWDOTIndex10(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(9).SelectedIndex = MUGSWDOTIndex10(TargetRec1)
        If MUGSWDCTIndex10(TargetRec1) = "" Then MUGSWDCTIndex10(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(9).SelectedIndex = MUGSWDCTIndex10(TargetRec1)
        If MUGSWEOTIndex10(TargetRec1) = "" Then MUGSWEOTIndex10(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(9).SelectedIndex = MUGSWEOTIndex10(TargetRec1)
        If MUGSWECTIndex10(TargetRec1) = "" Then MUGSWECTIndex10(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(9).SelectedIndex = MUGSWECTIndex10(TargetRec1)

        ' Group index 10: 2403 + 150 = 2553 through 2563.
        frmWetMeshUsuigaiheki.txt1(10).Text = DataTable(2553, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(10).Text = DataTable(2554, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(10).SelectedIndex = DataTable(2555, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(10).Text = DataTable(2556, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(10).Text = DataTable(2557, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(10).Text = DataTable(2558, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(10).Text = DataTable(2559, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(10).Text = DataTable(2560, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(10).Text = DataTable(2561, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(10).Text = DataTable(2562, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(10).Text = DataTable(2563, TargetRec1)

        ' Suffix-11 arrays feed control index 10.
        If MUGSWDOTIndex11(TargetRec1) = "" Then MUGSWDOTIndex11(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(10).SelectedIndex = MUGSWDOTIndex11(TargetRec1)
        If MUGSWDCTIndex11(TargetRec1) = "" Then MUGSWDCTIndex11(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(10).SelectedIndex = MUGSWDCTIndex11(TargetRec1)
        If MUGSWEOTIndex11(TargetRec1) = "" Then MUGSWEOTIndex11(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(10).SelectedIndex = MUGSWEOTIndex11(TargetRec1)
        If MUGSWECTIndex11(TargetRec1) = "" Then MUGSWECTIndex11(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(10).SelectedIndex = MUGSWECTIndex11(TargetRec1)

        ' Group index 11 is the last: 2403 + 165 = 2568 through 2578. The control arrays therefore
        ' need at least twelve elements, indices 0 to 11, or these assignments fail.
        frmWetMeshUsuigaiheki.txt1(11).Text = DataTable(2568, TargetRec1)
        frmWetMeshUsuigaiheki.txt2(11).Text = DataTable(2569, TargetRec1)
        frmWetMeshUsuigaiheki.cboKage(11).SelectedIndex = DataTable(2570, TargetRec1)
        frmWetMeshUsuigaiheki.txt3(11).Text = DataTable(2571, TargetRec1)
        frmWetMeshUsuigaiheki.txt4(11).Text = DataTable(2572, TargetRec1)
        frmWetMeshUsuigaiheki.txt5(11).Text = DataTable(2573, TargetRec1)
        frmWetMeshUsuigaiheki.txt6(11).Text = DataTable(2574, TargetRec1)
        frmWetMeshUsuigaiheki.txt8(11).Text = DataTable(2575, TargetRec1)
        frmWetMeshUsuigaiheki.txt9(11).Text = DataTable(2576, TargetRec1)
        frmWetMeshUsuigaiheki.txt10(11).Text = DataTable(2577, TargetRec1)
        frmWetMeshUsuigaiheki.txt11(11).Text = DataTable(2578, TargetRec1)

        ' Suffix-12 arrays feed control index 11, the final group. As in every group, the four
        ' guards run before their assignments, so each rewrite is visible to the very next line.
        If MUGSWDOTIndex12(TargetRec1) = "" Then MUGSWDOTIndex12(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituStart(11).SelectedIndex = MUGSWDOTIndex12(TargetRec1)
        If MUGSWDCTIndex12(TargetRec1) = "" Then MUGSWDCTIndex12(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboHeijituEnd(11).SelectedIndex = MUGSWDCTIndex12(TargetRec1)
        If MUGSWEOTIndex12(TargetRec1) = "" Then MUGSWEOTIndex12(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuStart(11).SelectedIndex = MUGSWEOTIndex12(TargetRec1)
        If MUGSWECTIndex12(TargetRec1) = "" Then MUGSWECTIndex12(TargetRec1) = -1
        frmWetMeshUsuigaiheki.cboSyumatuEnd(11).SelectedIndex = MUGSWECTIndex12(TargetRec1)

        ' txtKazu reads row 2583, which is 2403 + 15 × 12, where a thirteenth group would begin.
        ' It follows the last group's unread rows 2579 to 2582. Adding a group would therefore
        ' collide with this row unless txtKazu's row is moved as well.
        frmWetMeshUsuigaiheki.txtKazu.Text = DataTable(2583, TargetRec1)

    End Sub
End Class
