' Copies one record's values, chosen by TargetRec1 as the second index of the shared DataTable
' array, into the control arrays of frmWetMeshGaiheki, with one control slot per measuring point
' for points 0 to 11. Each point reads its text boxes and its first two combo boxes from its own
' band of 16 row indices starting at 2210, so point i begins at row 2210 + 16*i. The point count
' is read from the row just after the last band. Each point's four start/end combo boxes are fed
' from the parallel arrays MGSWDOTIndexN, MGSWDCTIndexN, MGSWEOTIndexN and MGSWECTIndexN instead,
' indexed by the same TargetRec1. Any blank entry in those arrays is rewritten to -1 before it is
' used, so this load also changes the arrays.
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DataTable is only read here, but the MGSW arrays are written to. TargetRec1 must already
    ''' select the record to show and must be a valid index into DataTable and into all 48 MGSW
    ''' arrays. If it is not, an index error stops the load partway, and the slots filled before it
    ''' keep their new values.
    ''' </summary>
    Public Sub GetWetMeshGaiheki()
        ' Every target is a control array addressed by slot numbers 0 to 11, so each control
        ' family on the form needs at least twelve elements for the load to reach the end.
        With frmWetMeshGaiheki
            ' Point 0 has base row 2210. Offsets within a band are the same for every point: +0 to
            ' +7 go to txt1, txt2, cboHekitai, cboKage, txt3, txt4, txt5 and txt6, and +9, +10 and
            ' +11 go to txt8, txt9 and txt10.
            .txt1(0).Text = DataTable(2210, TargetRec1) '値
            .txt2(0).Text = DataTable(2211, TargetRec1) '測定値
            ' The stored value is converted to Integer for SelectedIndex, so the cell must hold a
            ' whole number from -1 up to the combo's item count minus one. -1 clears the
            ' selection, and any other value outside that range makes the setter throw
            ' ArgumentOutOfRangeException.
            .cboHekitai(0).SelectedIndex = DataTable(2212, TargetRec1) '壁体
            .cboKage(0).SelectedIndex = DataTable(2213, TargetRec1) '陰陽
            .txt3(0).Text = DataTable(2214, TargetRec1) '測定位置
            .txt4(0).Text = DataTable(2215, TargetRec1) '測定方向補正値
            .txt5(0).Text = DataTable(2216, TargetRec1) '測定系統定数
            .txt6(0).Text = DataTable(2217, TargetRec1) '厚さ非補正値
            .txt8(0).Text = DataTable(2219, TargetRec1) '平均厚さ
            .txt9(0).Text = DataTable(2220, TargetRec1) '増加量最大値
            .txt10(0).Text = DataTable(2221, TargetRec1) '腐食率
            ' A blank entry means no position has been chosen. It is replaced with -1 in the array
            ' itself, not only for display, so later code reading this record sees -1 rather than
            ' a blank. The check has to come before the assignment below, because converting an
            ' empty string to Integer for SelectedIndex would throw instead of clearing the combo.
            If MGSWDOTIndex1(TargetRec1) = "" Then MGSWDOTIndex1(TargetRec1) = -1
            ' The same range rule applies as for the DataTable-fed combos: -1 leaves the combo
            ' with no selection, and any other value must be a valid item index.
            .cboHeijituStart(0).SelectedIndex = MGSWDOTIndex1(TargetRec1) '平均厚さ開始
            ' Start and end are checked and assigned separately. A record can therefore show a
            ' start with no end, or an end with no start, when only one of the pair is blank.
            If MGSWDCTIndex1(TargetRec1) = "" Then MGSWDCTIndex1(TargetRec1) = -1
            .cboHeijituEnd(0).SelectedIndex = MGSWDCTIndex1(TargetRec1) '平均厚さ終了
            ' The EOT/ECT pair fills a second start/end combo pair for the same point, using the
            ' same blank-to -1 rule as the DOT/DCT pair above.
            If MGSWEOTIndex1(TargetRec1) = "" Then MGSWEOTIndex1(TargetRec1) = -1
            .cboSyumatuStart(0).SelectedIndex = MGSWEOTIndex1(TargetRec1) '終末厚さ開始
            If MGSWECTIndex1(TargetRec1) = "" Then MGSWECTIndex1(TargetRec1) = -1
            .cboSyumatuEnd(0).SelectedIndex = MGSWECTIndex1(TargetRec1) '終末厚さ終了

            ' Point 1 has base 2210 + 16 = 2226, so txt8 reads 2226 + 9 = 2235. The start/end
            ' combos switch to the Index2 arrays. Every later block repeats this shape, with its
            ' base 16 rows higher and an array suffix one more than its control slot.
            .txt1(1).Text = DataTable(2226, TargetRec1) '値
            .txt2(1).Text = DataTable(2227, TargetRec1) '測定値
            .cboHekitai(1).SelectedIndex = DataTable(2228, TargetRec1) '壁体
            .cboKage(1).SelectedIndex = DataTable(2229, TargetRec1) '陰陽
            .txt3(1).Text = DataTable(2230, TargetRec1) '測定位置
            .txt4(1).Text = DataTable(2231, TargetRec1) '測定方向補正値
            .txt5(1).Text = DataTable(2232, TargetRec1) '測定系統定数
            .txt6(1).Text = DataTable(2233, TargetRec1) '厚さ非補正値
            .txt8(1).Text = DataTable(2235, TargetRec1) '平均厚さ
            .txt9(1).Text = DataTable(2236, TargetRec1) '増加量最大値
            .txt10(1).Text = DataTable(2237, TargetRec1) '腐食率
            ' Blank checks are done per entry, so each of the 48 array entries read in this method
            ' is normalized on its own. An entry that already holds a number is left unchanged.
            If MGSWDOTIndex2(TargetRec1) = "" Then MGSWDOTIndex2(TargetRec1) = -1
            .cboHeijituStart(1).SelectedIndex = MGSWDOTIndex2(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex2(TargetRec1) = "" Then MGSWDCTIndex2(TargetRec1) = -1
            .cboHeijituEnd(1).SelectedIndex = MGSWDCTIndex2(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex2(TargetRec1) = "" Then MGSWEOTIndex2(TargetRec1) = -1
            .cboSyumatuStart(1).SelectedIndex = MGSWEOTIndex2(TargetRec1) '終末厚さ開始
            If MGSWECTIndex2(TargetRec1) = "" Then MGSWECTIndex2(TargetRec1) = -1
            .cboSyumatuEnd(1).SelectedIndex = MGSWECTIndex2(TargetRec1) '終末厚さ終了

            ' Point 2 has base 2210 + 32 = 2242, and its band runs through 2257.
            .txt1(2).Text = DataTable(2242, TargetRec1) '値
            .txt2(2).Text = DataTable(2243, TargetRec1) '測定値
            .cboHekitai(2).SelectedIndex = DataTable(2244, TargetRec1) '壁体
            .cboKage(2).SelectedIndex = DataTable(2245, TargetRec1) '陰陽
            .txt3(2).Text = DataTable(2246, TargetRec1) '測定位置
            .txt4(2).Text = DataTable(2247, TargetRec1) '測定方向補正値
            .txt5(2).Text = DataTable(2248, TargetRec1) '測定系統定数
            .txt6(2).Text = DataTable(2249, TargetRec1) '厚さ非補正値
            .txt8(2).Text = DataTable(2251, TargetRec1) '平均厚さ
            .txt9(2).Text = DataTable(2252, TargetRec1) '増加量最大値
            .txt10(2).Text = DataTable(2253, TargetRec1) '腐食率
            If MGSWDOTIndex3(TargetRec1) = "" Then MGSWDOTIndex3(TargetRec1) = -1
            .cboHeijituStart(2).SelectedIndex = MGSWDOTIndex3(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex3(TargetRec1) = "" Then MGSWDCTIndex3(TargetRec1) = -1
            .cboHeijituEnd(2).SelectedIndex = MGSWDCTIndex3(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex3(TargetRec1) = "" Then MGSWEOTIndex3(TargetRec1) = -1
            .cboSyumatuStart(2).SelectedIndex = MGSWEOTIndex3(TargetRec1) '終末厚さ開始
            If MGSWECTIndex3(TargetRec1) = "" Then MGSWECTIndex3(TargetRec1) = -1
            .cboSyumatuEnd(2).SelectedIndex = MGSWECTIndex3(TargetRec1) '終末厚さ終了

            ' Point 3 has base 2258, and its start/end combos use the Index4 arrays.
            .txt1(3).Text = DataTable(2258, TargetRec1) '値
            .txt2(3).Text = DataTable(2259, TargetRec1) '測定値
            .cboHekitai(3).SelectedIndex = DataTable(2260, TargetRec1) '壁体
            .cboKage(3).SelectedIndex = DataTable(2261, TargetRec1) '陰陽
            .txt3(3).Text = DataTable(2262, TargetRec1) '測定位置
            .txt4(3).Text = DataTable(2263, TargetRec1) '測定方向補正値
            .txt5(3).Text = DataTable(2264, TargetRec1) '測定系統定数
            .txt6(3).Text = DataTable(2265, TargetRec1) '厚さ非補正値
            .txt8(3).Text = DataTable(2267, TargetRec1) '平均厚さ
            .txt9(3).Text = DataTable(2268, TargetRec1) '増加量最大値
            .txt10(3).Text = DataTable(2269, TargetRec1) '腐食率
            If MGSWDOTIndex4(TargetRec1) = "" Then MGSWDOTIndex4(TargetRec1) = -1
            .cboHeijituStart(3).SelectedIndex = MGSWDOTIndex4(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex4(TargetRec1) = "" Then MGSWDCTIndex4(TargetRec1) = -1
            .cboHeijituEnd(3).SelectedIndex = MGSWDCTIndex4(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex4(TargetRec1) = "" Then MGSWEOTIndex4(TargetRec1) = -1
            .cboSyumatuStart(3).SelectedIndex = MGSWEOTIndex4(TargetRec1) '終末厚さ開始
            If MGSWECTIndex4(TargetRec1) = "" Then MGSWECTIndex4(TargetRec1) = -1
            .cboSyumatuEnd(3).SelectedIndex = MGSWECTIndex4(TargetRec1) '終末厚さ終了

            ' Traced for point 4: the base is 2210 + 16*4 = 2274, txt3 gets row 2274 + 4 = 2278,
            ' and txt10 gets row 2274 + 11 = 2285. The combos use the Index5 arrays because the
            ' array suffix is one more than the control slot.
            .txt1(4).Text = DataTable(2274, TargetRec1) '値
            .txt2(4).Text = DataTable(2275, TargetRec1) '測定値
            .cboHekitai(4).SelectedIndex = DataTable(2276, TargetRec1) '壁体
            .cboKage(4).SelectedIndex = DataTable(2277, TargetRec1) '陰陽
            .txt3(4).Text = DataTable(2278, TargetRec1) '測定位置
            .txt4(4).Text = DataTable(2279, TargetRec1) '測定方向補正値
            .txt5(4).Text = DataTable(2280, TargetRec1) '測定系統定数
            .txt6(4).Text = DataTable(2281, TargetRec1) '厚さ非補正値
            .txt8(4).Text = DataTable(2283, TargetRec1) '平均厚さ
            .txt9(4).Text = DataTable(2284, TargetRec1) '増加量最大値
            .txt10(4).Text = DataTable(2285, TargetRec1) '腐食率
            If MGSWDOTIndex5(TargetRec1) = "" Then MGSWDOTIndex5(TargetRec1) = -1
            .cboHeijituStart(4).SelectedIndex = MGSWDOTIndex5(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex5(TargetRec1) = "" Then MGSWDCTIndex5(TargetRec1) = -1
            .cboHeijituEnd(4).SelectedIndex = MGSWDCTIndex5(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex5(TargetRec1) = "" Then MGSWEOTIndex5(TargetRec1) = -1
            .cboSyumatuStart(4).SelectedIndex = MGSWEOTIndex5(TargetRec1) '終末厚さ開始
            If MGSWECTIndex5(TargetRec1) = "" Then MGSWECTIndex5(TargetRec1) = -1
            .cboSyumatuEnd(4).SelectedIndex = MGSWECTIndex5(TargetRec1) '終末厚さ終了

            ' Point 5 has base 2290. Changing a row number in one block affects only that point,
            ' because the bands for different points do not overlap.
            .txt1(5).Text = DataTable(2290, TargetRec1) '値
            .txt2(5).Text = DataTable(2291, TargetRec1) '測定値
            .cboHekitai(5).SelectedIndex = DataTable(2292, TargetRec1) '壁体
            .cboKage(5).SelectedIndex = DataTable(2293, TargetRec1) '陰陽
            .txt3(5).Text = DataTable(2294, TargetRec1) '測定位置
            .txt4(5).Text = DataTable(2295, TargetRec1) '測定方向補正値
            .txt5(5).Text = DataTable(2296, TargetRec1) '測定系統定数
            .txt6(5).Text = DataTable(2297, TargetRec1) '厚さ非補正値
            .txt8(5).Text = DataTable(2299, TargetRec1) '平均厚さ
            .txt9(5).Text = DataTable(2300, TargetRec1) '増加量最大値
            .txt10(5).Text = DataTable(2301, TargetRec1) '腐食率
            If MGSWDOTIndex6(TargetRec1) = "" Then MGSWDOTIndex6(TargetRec1) = -1
            .cboHeijituStart(5).SelectedIndex = MGSWDOTIndex6(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex6(TargetRec1) = "" Then MGSWDCTIndex6(TargetRec1) = -1
            .cboHeijituEnd(5).SelectedIndex = MGSWDCTIndex6(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex6(TargetRec1) = "" Then MGSWEOTIndex6(TargetRec1) = -1
            .cboSyumatuStart(5).SelectedIndex = MGSWEOTIndex6(TargetRec1) '終末厚さ開始
            If MGSWECTIndex6(TargetRec1) = "" Then MGSWECTIndex6(TargetRec1) = -1
            .cboSyumatuEnd(5).SelectedIndex = MGSWECTIndex6(TargetRec1) '終末厚さ終了

            ' Point 6 has base 2306, and its start/end combos use the Index7 arrays.
            .txt1(6).Text = DataTable(2306, TargetRec1) '値
            .txt2(6).Text = DataTable(2307, TargetRec1) '測定値
            .cboHekitai(6).SelectedIndex = DataTable(2308, TargetRec1) '壁体
            .cboKage(6).SelectedIndex = DataTable(2309, TargetRec1) '陰陽
            .txt3(6).Text = DataTable(2310, TargetRec1) '測定位置
            .txt4(6).Text = DataTable(2311, TargetRec1) '測定方向補正値
            .txt5(6).Text = DataTable(2312, TargetRec1) '測定系統定数
            .txt6(6).Text = DataTable(2313, TargetRec1) '厚さ非補正値
            .txt8(6).Text = DataTable(2315, TargetRec1) '平均厚さ
            .txt9(6).Text = DataTable(2316, TargetRec1) '増加量最大値
            .txt10(6).Text = DataTable(2317, TargetRec1) '腐食率
            If MGSWDOTIndex7(TargetRec1) = "" Then MGSWDOTIndex7(TargetRec1) = -1
            .cboHeijituStart(6).SelectedIndex = MGSWDOTIndex7(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex7(TargetRec1) = "" Then MGSWDCTIndex7(TargetRec1) = -1
            .cboHeijituEnd(6).SelectedIndex = MGSWDCTIndex7(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex7(TargetRec1) = "" Then MGSWEOTIndex7(TargetRec1) = -1
            .cboSyumatuStart(6).SelectedIndex = MGSWEOTIndex7(TargetRec1) '終末厚さ開始
            If MGSWECTIndex7(TargetRec1) = "" Then MGSWECTIndex7(TargetRec1) = -1
            .cboSyumatuEnd(6).SelectedIndex = MGSWECTIndex7(TargetRec1) '終末厚さ終了

            ' Point 7 has base 2322, and its band runs through 2337.
            .txt1(7).Text = DataTable(2322, TargetRec1) '値
            .txt2(7).Text = DataTable(2323, TargetRec1) '測定値
            .cboHekitai(7).SelectedIndex = DataTable(2324, TargetRec1) '壁体
            .cboKage(7).SelectedIndex = DataTable(2325, TargetRec1) '陰陽
            .txt3(7).Text = DataTable(2326, TargetRec1) '測定位置
            .txt4(7).Text = DataTable(2327, TargetRec1) '測定方向補正値
            .txt5(7).Text = DataTable(2328, TargetRec1) '測定系統定数
            .txt6(7).Text = DataTable(2329, TargetRec1) '厚さ非補正値
            .txt8(7).Text = DataTable(2331, TargetRec1) '平均厚さ
            .txt9(7).Text = DataTable(2332, TargetRec1) '増加量最大値
            .txt10(7).Text = DataTable(2333, TargetRec1) '腐食率
            If MGSWDOTIndex8(TargetRec1) = "" Then MGSWDOTIndex8(TargetRec1) = -1
            .cboHeijituStart(7).SelectedIndex = MGSWDOTIndex8(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex8(TargetRec1) = "" Then MGSWDCTIndex8(TargetRec1) = -1
            .cboHeijituEnd(7).SelectedIndex = MGSWDCTIndex8(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex8(TargetRec1) = "" Then MGSWEOTIndex8(TargetRec1) = -1
            .cboSyumatuStart(7).SelectedIndex = MGSWEOTIndex8(TargetRec1) '終末厚さ開始
            If MGSWECTIndex8(TargetRec1) = "" Then MGSWECTIndex8(TargetRec1) = -1
            .cboSyumatuEnd(7).SelectedIndex = MGSWECTIndex8(TargetRec1) '終末厚さ終了

            ' Point 8 has base 2338, and its start/end combos use the Index9 arrays.
            .txt1(8).Text = DataTable(2338, TargetRec1) '値
            .txt2(8).Text = DataTable(2339, TargetRec1) '測定値
            .cboHekitai(8).SelectedIndex = DataTable(2340, TargetRec1) '壁体
            .cboKage(8).SelectedIndex = DataTable(2341, TargetRec1) '陰陽
            .txt3(8).Text = DataTable(2342, TargetRec1) '測定位置
            .txt4(8).Text = DataTable(2343, TargetRec1) '測定方向補正値
            .txt5(8).Text = DataTable(2344, TargetRec1) '測定系統定数
            .txt6(8).Text = DataTable(2345, TargetRec1) '厚さ非補正値
            .txt8(8).Text = DataTable(2347, TargetRec1) '平均厚さ
            .txt9(8).Text = DataTable(2348, TargetRec1) '増加量最大値
            .txt10(8).Text = DataTable(2349, TargetRec1) '腐食率
            If MGSWDOTIndex9(TargetRec1) = "" Then MGSWDOTIndex9(TargetRec1) = -1
            .cboHeijituStart(8).SelectedIndex = MGSWDOTIndex9(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex9(TargetRec1) = "" Then MGSWDCTIndex9(TargetRec1) = -1
            .cboHeijituEnd(8).SelectedIndex = MGSWDCTIndex9(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex9(TargetRec1) = "" Then MGSWEOTIndex9(TargetRec1) = -1
            .cboSyumatuStart(8).SelectedIndex = MGSWEOTIndex9(TargetRec1) '終末厚さ開始
            If MGSWECTIndex9(TargetRec1) = "" Then MGSWECTIndex9(TargetRec1) = -1
            .cboSyumatuEnd(8).SelectedIndex = MGSWECTIndex9(TargetRec1) '終末厚さ終了

            ' Point 9 has base 2354. From here the array suffix has two digits (Index10), but the
            ' rule of slot + 1 still holds.
            .txt1(9).Text = DataTable(2354, TargetRec1) '値
            .txt2(9).Text = DataTable(2355, TargetRec1) '測定値
            .cboHekitai(9).SelectedIndex = DataTable(2356, TargetRec1) '壁体
            .cboKage(9).SelectedIndex = DataTable(2357, TargetRec1) '陰陽
            .txt3(9).Text = DataTable(2358, TargetRec1) '測定位置
            .txt4(9).Text = DataTable(2359, TargetRec1) '測定方向補正値
            .txt5(9).Text = DataTable(2360, TargetRec1) '測定系統定数
            .txt6(9).Text = DataTable(2361, TargetRec1) '厚さ非補正値
            .txt8(9).Text = DataTable(2363, TargetRec1) '平均厚さ
            .txt9(9).Text = DataTable(2364, TargetRec1) '増加量最大値
            .txt10(9).Text = DataTable(2365, TargetRec1) '腐食率
            If MGSWDOTIndex10(TargetRec1) = "" Then MGSWDOTIndex10(TargetRec1) = -1
            .cboHeijituStart(9).SelectedIndex = MGSWDOTIndex10(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex10(TargetRec1) = "" Then MGSWDCTIndex10(TargetRec1) = -1
            .cboHeijituEnd(9).SelectedIndex = MGSWDCTIndex10(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex10(TargetRec1) = "" Then MGSWEOTIndex10(TargetRec1) = -1
            .cboSyumatuStart(9).SelectedIndex = MGSWEOTIndex10(TargetRec1) '終末厚さ開始
            If MGSWECTIndex10(TargetRec1) = "" Then MGSWECTIndex10(TargetRec1) = -1
            .cboSyumatuEnd(9).SelectedIndex = MGSWECTIndex10(TargetRec1) '終末厚さ終了

            ' Point 10 has base 2370, and its start/end combos use the Index11 arrays.
            .txt1(10).Text = DataTable(2370, TargetRec1) '値
            .txt2(10).Text = DataTable(2371, TargetRec1) '測定値
            .cboHekitai(10).SelectedIndex = DataTable(2372, TargetRec1) '壁体
            .cboKage(10).SelectedIndex = DataTable(2373, TargetRec1) '陰陽
            .txt3(10).Text = DataTable(2374, TargetRec1) '測定位置
            .txt4(10).Text = DataTable(2375, TargetRec1) '測定方向補正値
            .txt5(10).Text = DataTable(2376, TargetRec1) '測定系統定数
            .txt6(10).Text = DataTable(2377, TargetRec1) '厚さ非補正値
            .txt8(10).Text = DataTable(2379, TargetRec1) '平均厚さ
            .txt9(10).Text = DataTable(2380, TargetRec1) '増加量最大値
            .txt10(10).Text = DataTable(2381, TargetRec1) '腐食率
            If MGSWDOTIndex11(TargetRec1) = "" Then MGSWDOTIndex11(TargetRec1) = -1
            .cboHeijituStart(10).SelectedIndex = MGSWDOTIndex11(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex11(TargetRec1) = "" Then MGSWDCTIndex11(TargetRec1) = -1
            .cboHeijituEnd(10).SelectedIndex = MGSWDCTIndex11(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex11(TargetRec1) = "" Then MGSWEOTIndex11(TargetRec1) = -1
            .cboSyumatuStart(10).SelectedIndex = MGSWEOTIndex11(TargetRec1) '終末厚さ開始
            If MGSWECTIndex11(TargetRec1) = "" Then MGSWECTIndex11(TargetRec1) = -1
            .cboSyumatuEnd(10).SelectedIndex = MGSWECTIndex11(TargetRec1) '終末厚さ終了

            ' Slot 11 is the last point: its base is 2210 + 16*11 = 2386, and its band ends at
            ' 2401.
            .txt1(11).Text = DataTable(2386, TargetRec1) '値
            .txt2(11).Text = DataTable(2387, TargetRec1) '測定値
            .cboHekitai(11).SelectedIndex = DataTable(2388, TargetRec1) '壁体
            .cboKage(11).SelectedIndex = DataTable(2389, TargetRec1) '陰陽
            .txt3(11).Text = DataTable(2390, TargetRec1) '測定位置
            .txt4(11).Text = DataTable(2391, TargetRec1) '測定方向補正値
            .txt5(11).Text = DataTable(2392, TargetRec1) '測定系統定数
            .txt6(11).Text = DataTable(2393, TargetRec1) '厚さ非補正値
            .txt8(11).Text = DataTable(2395, TargetRec1) '平均厚さ
            .txt9(11).Text = DataTable(2396, TargetRec1) '増加量最大値
            .txt10(11).Text = DataTable(2397, TargetRec1) '腐食率
            ' These are the last four blank-to -1 rewrites. After this block, every MGSW array
            ' entry for TargetRec1 holds a value rather than a blank.
            If MGSWDOTIndex12(TargetRec1) = "" Then MGSWDOTIndex12(TargetRec1) = -1
            .cboHeijituStart(11).SelectedIndex = MGSWDOTIndex12(TargetRec1) '平均厚さ開始
            If MGSWDCTIndex12(TargetRec1) = "" Then MGSWDCTIndex12(TargetRec1) = -1
            .cboHeijituEnd(11).SelectedIndex = MGSWDCTIndex12(TargetRec1) '平均厚さ終了
            If MGSWEOTIndex12(TargetRec1) = "" Then MGSWEOTIndex12(TargetRec1) = -1
            .cboSyumatuStart(11).SelectedIndex = MGSWEOTIndex12(TargetRec1) '終末厚さ開始
            If MGSWECTIndex12(TargetRec1) = "" Then MGSWECTIndex12(TargetRec1) = -1
            .cboSyumatuEnd(11).SelectedIndex = MGSWECTIndex12(TargetRec1) '終末厚さ終了
            ' The count is stored at row 2402, which is exactly 2210 + 16*12, where a thirteenth
            ' band would start. It is only displayed here. This method does not use it to limit
            ' which slots are filled, so all twelve slots are loaded whatever the count is.
            .txtKazu.Text = DataTable(2402, TargetRec1) '湿潤の厚さ測定位置数
        End With
    End Sub
End Class
