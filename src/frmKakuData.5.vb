' Copies one record, picked by TargetRec1, out of the DataTable array and the time-index arrays
' into the control arrays on frmGlass. GetGlassData reads twelve equal blocks of cells; the first
' DataTable index varies with the field and the second is always TargetRec1. Each block goes into
' elements 0 to 11 of frmGlass's txt1, txt2, cboGlass, cboKage, txt5, txt6, txt7 and four time
' combo arrays. Empty combo indices are replaced with -1 in the source arrays before use, so the
' method changes shared data as well as the form. TargetRec1 must be set before the call, and the
' code needs Option Strict Off for its implicit string-to-integer conversions.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Block k for k from 0 to 7 starts at DataTable field 316 + 11k, so block 3 starts at 349.
    ''' Blocks 8 to 11 start at 1178 + 11(k − 8), so block 10 starts at 1200. Offsets 0 to 6 feed
    ''' txt1, txt2, cboGlass, cboKage, txt5, txt6 and txt7. Offsets 7 to 10 (323–326 for block 0)
    ''' are not read here. The four time combos take their indices from DOTIndexN, DCTIndexN,
    ''' EOTIndexN and ECTIndexN, with N = k + 1.
    ''' </summary>
    Public Sub GetGlassData()

        ' Text boxes take the cell as it is, with no check, so an empty cell simply clears the
        ' box.
        frmGlass.txt1(0).Text = DataTable(316, TargetRec1)
        frmGlass.txt2(0).Text = DataTable(317, TargetRec1)
        ' An empty index is replaced in DataTable itself, not in a local copy. Later readers of
        ' this cell see -1 rather than an empty value. A ComboBox treats SelectedIndex -1 as no
        ' selection.
        If DataTable(318, TargetRec1) = "" Then DataTable(318, TargetRec1) = -1
        ' Under Option Strict Off the cell is converted to Integer implicitly. Text that isn't
        ' numeric throws InvalidCastException. A number below -1 or at or above the item count
        ' throws ArgumentOutOfRangeException.
        frmGlass.cboGlass(0).SelectedIndex = DataTable(318, TargetRec1)
        If DataTable(319, TargetRec1) = "" Then DataTable(319, TargetRec1) = -1
        frmGlass.cboKage(0).SelectedIndex = DataTable(319, TargetRec1)
        frmGlass.txt5(0).Text = DataTable(320, TargetRec1)
        frmGlass.txt6(0).Text = DataTable(321, TargetRec1)
        ' The txt7 value is shown in both branches. Only the colour handling differs: a value of
        ' "45" turns the text black, while "" or "90" leaves the colour alone.
        If DataTable(322, TargetRec1) = "" Or DataTable(322, TargetRec1) = "90" Then
            frmGlass.txt7(0).Text = DataTable(322, TargetRec1)
        Else
            ' No line in this method resets ForeColor. If a record with "45" is loaded and then
            ' one with "90", txt7(0) stays black from the first load.
            frmGlass.txt7(0).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(0).Text = DataTable(322, TargetRec1)
        End If
        ' The time indices live in separate arrays indexed by record, one set per block. Block 0
        ' uses the arrays with suffix 1. They get the same rewrite of empty to -1 before being
        ' assigned.
        If DOTIndex1(TargetRec1) = "" Then DOTIndex1(TargetRec1) = -1
        frmGlass.cboDayOpenTime(0).SelectedIndex = DOTIndex1(TargetRec1)
        If DCTIndex1(TargetRec1) = "" Then DCTIndex1(TargetRec1) = -1
        frmGlass.cboDayCloseTime(0).SelectedIndex = DCTIndex1(TargetRec1)
        If EOTIndex1(TargetRec1) = "" Then EOTIndex1(TargetRec1) = -1
        frmGlass.cboEndOpenTime(0).SelectedIndex = EOTIndex1(TargetRec1)
        If ECTIndex1(TargetRec1) = "" Then ECTIndex1(TargetRec1) = -1
        frmGlass.cboEndCloseTime(0).SelectedIndex = ECTIndex1(TargetRec1)

        ' Block 1 starts at 316 + 11 = 327, fills element 1 of each control array and reads the
        ' suffix-2 time arrays. The pattern matches block 0 exactly.
        frmGlass.txt1(1).Text = DataTable(327, TargetRec1)
        frmGlass.txt2(1).Text = DataTable(328, TargetRec1)
        If DataTable(329, TargetRec1) = "" Then DataTable(329, TargetRec1) = -1
        frmGlass.cboGlass(1).SelectedIndex = DataTable(329, TargetRec1)
        If DataTable(330, TargetRec1) = "" Then DataTable(330, TargetRec1) = -1
        frmGlass.cboKage(1).SelectedIndex = DataTable(330, TargetRec1)
        frmGlass.txt5(1).Text = DataTable(331, TargetRec1)
        frmGlass.txt6(1).Text = DataTable(332, TargetRec1)
        If DataTable(333, TargetRec1) = "" Or DataTable(333, TargetRec1) = "90" Then
            frmGlass.txt7(1).Text = DataTable(333, TargetRec1)
        Else
            frmGlass.txt7(1).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(1).Text = DataTable(333, TargetRec1)
        End If
        ' As in block 0, the empty-to-minus-one rewrite lands in DOTIndex2 and the other suffix-2
        ' arrays themselves.
        If DOTIndex2(TargetRec1) = "" Then DOTIndex2(TargetRec1) = -1
        frmGlass.cboDayOpenTime(1).SelectedIndex = DOTIndex2(TargetRec1)
        If DCTIndex2(TargetRec1) = "" Then DCTIndex2(TargetRec1) = -1
        frmGlass.cboDayCloseTime(1).SelectedIndex = DCTIndex2(TargetRec1)
        If EOTIndex2(TargetRec1) = "" Then EOTIndex2(TargetRec1) = -1
        frmGlass.cboEndOpenTime(1).SelectedIndex = EOTIndex2(TargetRec1)
        If ECTIndex2(TargetRec1) = "" Then ECTIndex2(TargetRec1) = -1
        frmGlass.cboEndCloseTime(1).SelectedIndex = ECTIndex2(TargetRec1)

        ' Block 2 starts at 338, which is 316 + 22.
        frmGlass.txt1(2).Text = DataTable(338, TargetRec1)
        frmGlass.txt2(2).Text = DataTable(339, TargetRec1)
        If DataTable(340, TargetRec1) = "" Then DataTable(340, TargetRec1) = -1
        frmGlass.cboGlass(2).SelectedIndex = DataTable(340, TargetRec1)
        If DataTable(341, TargetRec1) = "" Then DataTable(341, TargetRec1) = -1
        frmGlass.cboKage(2).SelectedIndex = DataTable(341, TargetRec1)
        frmGlass.txt5(2).Text = DataTable(342, TargetRec1)
        frmGlass.txt6(2).Text = DataTable(343, TargetRec1)
        If DataTable(344, TargetRec1) = "" Or DataTable(344, TargetRec1) = "90" Then
            frmGlass.txt7(2).Text = DataTable(344, TargetRec1)
        Else
            frmGlass.txt7(2).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(2).Text = DataTable(344, TargetRec1)
        End If
        If DOTIndex3(TargetRec1) = "" Then DOTIndex3(TargetRec1) = -1
        frmGlass.cboDayOpenTime(2).SelectedIndex = DOTIndex3(TargetRec1)
        If DCTIndex3(TargetRec1) = "" Then DCTIndex3(TargetRec1) = -1
        frmGlass.cboDayCloseTime(2).SelectedIndex = DCTIndex3(TargetRec1)
        If EOTIndex3(TargetRec1) = "" Then EOTIndex3(TargetRec1) = -1
        frmGlass.cboEndOpenTime(2).SelectedIndex = EOTIndex3(TargetRec1)
        If ECTIndex3(TargetRec1) = "" Then ECTIndex3(TargetRec1) = -1
        frmGlass.cboEndCloseTime(2).SelectedIndex = ECTIndex3(TargetRec1)

        frmGlass.txt1(3).Text = DataTable(349, TargetRec1)
        frmGlass.txt2(3).Text = DataTable(350, TargetRec1)
        If DataTable(351, TargetRec1) = "" Then DataTable(351, TargetRec1) = -1
        frmGlass.cboGlass(3).SelectedIndex = DataTable(351, TargetRec1)
        If DataTable(352, TargetRec1) = "" Then DataTable(352, TargetRec1) = -1
        frmGlass.cboKage(3).SelectedIndex = DataTable(352, TargetRec1)
        frmGlass.txt5(3).Text = DataTable(353, TargetRec1)
        frmGlass.txt6(3).Text = DataTable(354, TargetRec1)
        If DataTable(355, TargetRec1) = "" Or DataTable(355, TargetRec1) = "90" Then
            frmGlass.txt7(3).Text = DataTable(355, TargetRec1)
        Else
            frmGlass.txt7(3).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(3).Text = DataTable(355, TargetRec1)
        End If
        If DOTIndex4(TargetRec1) = "" Then DOTIndex4(TargetRec1) = -1
        frmGlass.cboDayOpenTime(3).SelectedIndex = DOTIndex4(TargetRec1)
        If DCTIndex4(TargetRec1) = "" Then DCTIndex4(TargetRec1) = -1
        frmGlass.cboDayCloseTime(3).SelectedIndex = DCTIndex4(TargetRec1)
        If EOTIndex4(TargetRec1) = "" Then EOTIndex4(TargetRec1) = -1
        frmGlass.cboEndOpenTime(3).SelectedIndex = EOTIndex4(TargetRec1)
        If ECTIndex4(TargetRec1) = "" Then ECTIndex4(TargetRec1) = -1
        frmGlass.cboEndCloseTime(3).SelectedIndex = ECTIndex4(TargetRec1)

        ' Block 4 starts at 360, which is 316 + 44. Its time arrays carry suffix 5.
        frmGlass.txt1(4).Text = DataTable(360, TargetRec1)
        frmGlass.txt2(4).Text = DataTable(361, TargetRec1)
        If DataTable(362, TargetRec1) = "" Then DataTable(362, TargetRec1) = -1
        frmGlass.cboGlass(4).SelectedIndex = DataTable(362, TargetRec1)
        If DataTable(363, TargetRec1) = "" Then DataTable(363, TargetRec1) = -1
        frmGlass.cboKage(4).SelectedIndex = DataTable(363, TargetRec1)
        frmGlass.txt5(4).Text = DataTable(364, TargetRec1)
        frmGlass.txt6(4).Text = DataTable(365, TargetRec1)
        If DataTable(366, TargetRec1) = "" Or DataTable(366, TargetRec1) = "90" Then
            frmGlass.txt7(4).Text = DataTable(366, TargetRec1)
        Else
            frmGlass.txt7(4).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(4).Text = DataTable(366, TargetRec1)
        End If
        If DOTIndex5(TargetRec1) = "" Then DOTIndex5(TargetRec1) = -1
        frmGlass.cboDayOpenTime(4).SelectedIndex = DOTIndex5(TargetRec1)
        If DCTIndex5(TargetRec1) = "" Then DCTIndex5(TargetRec1) = -1
        frmGlass.cboDayCloseTime(4).SelectedIndex = DCTIndex5(TargetRec1)
        If EOTIndex5(TargetRec1) = "" Then EOTIndex5(TargetRec1) = -1
        frmGlass.cboEndOpenTime(4).SelectedIndex = EOTIndex5(TargetRec1)
        If ECTIndex5(TargetRec1) = "" Then ECTIndex5(TargetRec1) = -1
        frmGlass.cboEndCloseTime(4).SelectedIndex = ECTIndex5(TargetRec1)

        frmGlass.txt1(5).Text = DataTable(371, TargetRec1)
        frmGlass.txt2(5).Text = DataTable(372, TargetRec1)
        If DataTable(373, TargetRec1) = "" Then DataTable(373, TargetRec1) = -1
        frmGlass.cboGlass(5).SelectedIndex = DataTable(373, TargetRec1)
        If DataTable(374, TargetRec1) = "" Then DataTable(374, TargetRec1) = -1
        frmGlass.cboKage(5).SelectedIndex = DataTable(374, TargetRec1)
        frmGlass.txt5(5).Text = DataTable(375, TargetRec1)
        frmGlass.txt6(5).Text = DataTable(376, TargetRec1)
        If DataTable(377, TargetRec1) = "" Or DataTable(377, TargetRec1) = "90" Then
            frmGlass.txt7(5).Text = DataTable(377, TargetRec1)
        Else
            frmGlass.txt7(5).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(5).Text = DataTable(377, TargetRec1)
        End If
        If DOTIndex6(TargetRec1) = "" Then DOTIndex6(TargetRec1) = -1
        frmGlass.cboDayOpenTime(5).SelectedIndex = DOTIndex6(TargetRec1)
        If DCTIndex6(TargetRec1) = "" Then DCTIndex6(TargetRec1) = -1
        frmGlass.cboDayCloseTime(5).SelectedIndex = DCTIndex6(TargetRec1)
        If EOTIndex6(TargetRec1) = "" Then EOTIndex6(TargetRec1) = -1
        frmGlass.cboEndOpenTime(5).SelectedIndex = EOTIndex6(TargetRec1)
        If ECTIndex6(TargetRec1) = "" Then ECTIndex6(TargetRec1) = -1
        frmGlass.cboEndCloseTime(5).SelectedIndex = ECTIndex6(TargetRec1)

        ' Block 6 starts at 382, which is 316 + 66.
        frmGlass.txt1(6).Text = DataTable(382, TargetRec1)
        frmGlass.txt2(6).Text = DataTable(383, TargetRec1)
        If DataTable(384, TargetRec1) = "" Then DataTable(384, TargetRec1) = -1
        frmGlass.cboGlass(6).SelectedIndex = DataTable(384, TargetRec1)
        If DataTable(385, TargetRec1) = "" Then DataTable(385, TargetRec1) = -1
        frmGlass.cboKage(6).SelectedIndex = DataTable(385, TargetRec1)
        frmGlass.txt5(6).Text = DataTable(386, TargetRec1)
        frmGlass.txt6(6).Text = DataTable(387, TargetRec1)
        If DataTable(388, TargetRec1) = "" Or DataTable(388, TargetRec1) = "90" Then
            frmGlass.txt7(6).Text = DataTable(388, TargetRec1)
        Else
            frmGlass.txt7(6).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(6).Text = DataTable(388, TargetRec1)
        End If
        If DOTIndex7(TargetRec1) = "" Then DOTIndex7(TargetRec1) = -1
        frmGlass.cboDayOpenTime(6).SelectedIndex = DOTIndex7(TargetRec1)
        If DCTIndex7(TargetRec1) = "" Then DCTIndex7(TargetRec1) = -1
        frmGlass.cboDayCloseTime(6).SelectedIndex = DCTIndex7(TargetRec1)
        If EOTIndex7(TargetRec1) = "" Then EOTIndex7(TargetRec1) = -1
        frmGlass.cboEndOpenTime(6).SelectedIndex = EOTIndex7(TargetRec1)
        If ECTIndex7(TargetRec1) = "" Then ECTIndex7(TargetRec1) = -1
        frmGlass.cboEndCloseTime(6).SelectedIndex = ECTIndex7(TargetRec1)

        ' Block 7 (393–399) is the last block in the first range. With the same stride the next
        ' block would start at 404, but the code jumps instead.
        frmGlass.txt1(7).Text = DataTable(393, TargetRec1)
        frmGlass.txt2(7).Text = DataTable(394, TargetRec1)
        If DataTable(395, TargetRec1) = "" Then DataTable(395, TargetRec1) = -1
        frmGlass.cboGlass(7).SelectedIndex = DataTable(395, TargetRec1)
        If DataTable(396, TargetRec1) = "" Then DataTable(396, TargetRec1) = -1
        frmGlass.cboKage(7).SelectedIndex = DataTable(396, TargetRec1)
        frmGlass.txt5(7).Text = DataTable(397, TargetRec1)
        frmGlass.txt6(7).Text = DataTable(398, TargetRec1)
        If DataTable(399, TargetRec1) = "" Or DataTable(399, TargetRec1) = "90" Then
            frmGlass.txt7(7).Text = DataTable(399, TargetRec1)
        Else
            frmGlass.txt7(7).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(7).Text = DataTable(399, TargetRec1)
        End If
        If DOTIndex8(TargetRec1) = "" Then DOTIndex8(TargetRec1) = -1
        frmGlass.cboDayOpenTime(7).SelectedIndex = DOTIndex8(TargetRec1)
        If DCTIndex8(TargetRec1) = "" Then DCTIndex8(TargetRec1) = -1
        frmGlass.cboDayCloseTime(7).SelectedIndex = DCTIndex8(TargetRec1)
        If EOTIndex8(TargetRec1) = "" Then EOTIndex8(TargetRec1) = -1
        frmGlass.cboEndOpenTime(7).SelectedIndex = EOTIndex8(TargetRec1)
        If ECTIndex8(TargetRec1) = "" Then ECTIndex8(TargetRec1) = -1
        frmGlass.cboEndCloseTime(7).SelectedIndex = ECTIndex8(TargetRec1)

        ' Blocks 8 to 11 read from a second range starting at field 1178, still 11 cells apart.
        ' Element 8 of the controls pairs with the suffix-9 time arrays.
        frmGlass.txt1(8).Text = DataTable(1178, TargetRec1)
        frmGlass.txt2(8).Text = DataTable(1179, TargetRec1)
        If DataTable(1180, TargetRec1) = "" Then DataTable(1180, TargetRec1) = -1
        frmGlass.cboGlass(8).SelectedIndex = DataTable(1180, TargetRec1)
        If DataTable(1181, TargetRec1) = "" Then DataTable(1181, TargetRec1) = -1
        frmGlass.cboKage(8).SelectedIndex = DataTable(1181, TargetRec1)
        frmGlass.txt5(8).Text = DataTable(1182, TargetRec1)
        frmGlass.txt6(8).Text = DataTable(1183, TargetRec1)
        If DataTable(1184, TargetRec1) = "" Or DataTable(1184, TargetRec1) = "90" Then
            frmGlass.txt7(8).Text = DataTable(1184, TargetRec1)
        Else
            frmGlass.txt7(8).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(8).Text = DataTable(1184, TargetRec1)
        End If
        If DOTIndex9(TargetRec1) = "" Then DOTIndex9(TargetRec1) = -1
        frmGlass.cboDayOpenTime(8).SelectedIndex = DOTIndex9(TargetRec1)
        If DCTIndex9(TargetRec1) = "" Then DCTIndex9(TargetRec1) = -1
        frmGlass.cboDayCloseTime(8).SelectedIndex = DCTIndex9(TargetRec1)
        If EOTIndex9(TargetRec1) = "" Then EOTIndex9(TargetRec1) = -1
        frmGlass.cboEndOpenTime(8).SelectedIndex = EOTIndex9(TargetRec1)
        If ECTIndex9(TargetRec1) = "" Then ECTIndex9(TargetRec1) = -1
        frmGlass.cboEndCloseTime(8).SelectedIndex = ECTIndex9(TargetRec1)

        ' Block 9 starts at 1189, which is 1178 + 11.
        frmGlass.txt1(9).Text = DataTable(1189, TargetRec1)
        frmGlass.txt2(9).Text = DataTable(1190, TargetRec1)
        If DataTable(1191, TargetRec1) = "" Then DataTable(1191, TargetRec1) = -1
        frmGlass.cboGlass(9).SelectedIndex = DataTable(1191, TargetRec1)
        If DataTable(1192, TargetRec1) = "" Then DataTable(1192, TargetRec1) = -1
        frmGlass.cboKage(9).SelectedIndex = DataTable(1192, TargetRec1)
        frmGlass.txt5(9).Text = DataTable(1193, TargetRec1)
        frmGlass.txt6(9).Text = DataTable(1194, TargetRec1)
        If DataTable(1195, TargetRec1) = "" Or DataTable(1195, TargetRec1) = "90" Then
            frmGlass.txt7(9).Text = DataTable(1195, TargetRec1)
        Else
            frmGlass.txt7(9).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(9).Text = DataTable(1195, TargetRec1)
        End If
        If DOTIndex10(TargetRec1) = "" Then DOTIndex10(TargetRec1) = -1
        frmGlass.cboDayOpenTime(9).SelectedIndex = DOTIndex10(TargetRec1)
        If DCTIndex10(TargetRec1) = "" Then DCTIndex10(TargetRec1) = -1
        frmGlass.cboDayCloseTime(9).SelectedIndex = DCTIndex10(TargetRec1)
        If EOTIndex10(TargetRec1) = "" Then EOTIndex10(TargetRec1) = -1
        frmGlass.cboEndOpenTime(9).SelectedIndex = EOTIndex10(TargetRec1)
        If ECTIndex10(TargetRec1) = "" Then ECTIndex10(TargetRec1) = -1
        frmGlass.cboEndCloseTime(9).SelectedIndex = ECTIndex10(TargetRec1)

        ' Block 10 starts at 1200, which is 1178 + 22.
        frmGlass.txt1(10).Text = DataTable(1200, TargetRec1)
        frmGlass.txt2(10).Text = DataTable(1201, TargetRec1)
        If DataTable(1202, TargetRec1) = "" Then DataTable(1202, TargetRec1) = -1
        frmGlass.cboGlass(10).SelectedIndex = DataTable(1202, TargetRec1)
        If DataTable(1203, TargetRec1) = "" Then DataTable(1203, TargetRec1) = -1
        frmGlass.cboKage(10).SelectedIndex = DataTable(1203, TargetRec1)
        frmGlass.txt5(10).Text = DataTable(1204, TargetRec1)
        frmGlass.txt6(10).Text = DataTable(1205, TargetRec1)
        If DataTable(1206, TargetRec1) = "" Or DataTable(1206, TargetRec1) = "90" Then
            frmGlass.txt7(10).Text = DataTable(1206, TargetRec1)
        Else
            frmGlass.txt7(10).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(10).Text = DataTable(1206, TargetRec1)
        End If
        If DOTIndex11(TargetRec1) = "" Then DOTIndex11(TargetRec1) = -1
        frmGlass.cboDayOpenTime(10).SelectedIndex = DOTIndex11(TargetRec1)
        If DCTIndex11(TargetRec1) = "" Then DCTIndex11(TargetRec1) = -1
        frmGlass.cboDayCloseTime(10).SelectedIndex = DCTIndex11(TargetRec1)
        If EOTIndex11(TargetRec1) = "" Then EOTIndex11(TargetRec1) = -1
        frmGlass.cboEndOpenTime(10).SelectedIndex = EOTIndex11(TargetRec1)
        If ECTIndex11(TargetRec1) = "" Then ECTIndex11(TargetRec1) = -1
        frmGlass.cboEndCloseTime(10).SelectedIndex = ECTIndex11(TargetRec1)

        ' The last block, 1211 to 1217, fills element 11. Every frmGlass control array used here
        ' therefore needs at least 12 elements, or the indexing fails.
        frmGlass.txt1(11).Text = DataTable(1211, TargetRec1)
        frmGlass.txt2(11).Text = DataTable(1212, TargetRec1)
        If DataTable(1213, TargetRec1) = "" Then DataTable(1213, TargetRec1) = -1
        frmGlass.cboGlass(11).SelectedIndex = DataTable(1213, TargetRec1)
        If DataTable(1214, TargetRec1) = "" Then DataTable(1214, TargetRec1) = -1
        frmGlass.cboKage(11).SelectedIndex = DataTable(1214, TargetRec1)
        frmGlass.txt5(11).Text = DataTable(1215, TargetRec1)
        frmGlass.txt6(11).Text = DataTable(1216, TargetRec1)
        If DataTable(1217, TargetRec1) = "" Or DataTable(1217, TargetRec1) = "90" Then
            frmGlass.txt7(11).Text = DataTable(1217, TargetRec1)
        Else
            frmGlass.txt7(11).ForeColor = System.Drawing.Color.Black
            frmGlass.txt7(11).Text = DataTable(1217, TargetRec1)
        End If
        ' The suffix-12 arrays are the highest time arrays read. Each must have an entry at
        ' TargetRec1.
        If DOTIndex12(TargetRec1) = "" Then DOTIndex12(TargetRec1) = -1
        frmGlass.cboDayOpenTime(11).SelectedIndex = DOTIndex12(TargetRec1)
        If DCTIndex12(TargetRec1) = "" Then DCTIndex12(TargetRec1) = -1
        frmGlass.cboDayCloseTime(11).SelectedIndex = DCTIndex12(TargetRec1)
        If EOTIndex12(TargetRec1) = "" Then EOTIndex12(TargetRec1) = -1
        frmGlass.cboEndOpenTime(11).SelectedIndex = EOTIndex12(TargetRec1)
        If ECTIndex12(TargetRec1) = "" Then ECTIndex12(TargetRec1) = -1
        frmGlass.cboEndCloseTime(11).SelectedIndex = ECTIndex12(TargetRec1)

        ' Text1 is a single control outside the block layout. It takes field 1089 of the same
        ' record, assigned directly with no empty check.
        frmGlass.Text1.Text = DataTable(1089, TargetRec1)
    End Sub

End Class
