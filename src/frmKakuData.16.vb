Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Copies the current record (column TargetRec1 of DataTable) into frmUsuiGaiheki: ten wall
    ''' rows, two upper-structure rows and the note box. It also writes -1 back into DataTable for
    ''' each empty combo entry, so calling it changes the record as well as the screen.
    ''' </summary>
    Public Sub GetUsuiGaihekiData()

        ' Each wall row takes nine consecutive fields in the order txt1, txt2, cboHekitai,
        ' cboKage, txt5, txt6, txt7, txt8, txt9. Row n starts at 226 + 9 * n, so row 0 uses 226 to
        ' 234 and row 9 ends at 315.
        frmUsuiGaiheki.txt1(0).Text = DataTable(226, TargetRec1)
        ' Every Text assignment relies on the implicit conversion that Option Strict Off allows,
        ' so the element is turned into its string form here with no type check.
        frmUsuiGaiheki.txt2(0).Text = DataTable(227, TargetRec1)
        ' An empty entry is replaced by -1 in DataTable itself before it is used, so the combo
        ' shows no selection. Every combo field below follows the same rule.
        If CStr(DataTable(228, TargetRec1)) = "" Then DataTable(228, TargetRec1) = -1
        ' Setting SelectedIndex raises SelectedIndexChanged when the index changes, so any handler
        ' on frmUsuiGaiheki runs while the rest of this row is not yet loaded. A stored index
        ' outside -1 to Items.Count - 1 throws here.
        frmUsuiGaiheki.cboHekitai(0).SelectedIndex = DataTable(228, TargetRec1)
        ' CStr of Nothing yields "", so a field that was never set is treated like an empty string
        ' and is also rewritten as -1. A field that already holds -1 fails the test and is left as
        ' it is.
        If CStr(DataTable(229, TargetRec1)) = "" Then DataTable(229, TargetRec1) = -1
        ' The stored value is implicitly converted to Integer for SelectedIndex. Text that is not
        ' a whole number throws InvalidCastException, and the fields already loaded above stay on
        ' screen while their -1 rewrites stay in DataTable.
        frmUsuiGaiheki.cboKage(0).SelectedIndex = DataTable(229, TargetRec1)
        ' txt5 and txt6 take 230 and 231 with no default check and no color change, so their
        ' ForeColor is whatever the form last gave them.
        frmUsuiGaiheki.txt5(0).Text = DataTable(230, TargetRec1)
        frmUsuiGaiheki.txt6(0).Text = DataTable(231, TargetRec1)
        ' 90 is the default angle. An empty or default value keeps the box's current ForeColor,
        ' and anything else is shown in black. The test is against the literal "90", so a text
        ' value such as "90.0" counts as changed and turns black.
        If DataTable(232, TargetRec1) = Nothing Or DataTable(232, TargetRec1) = "90" Then
            ' Both branches write the same text, and they differ only in ForeColor. The default
            ' check therefore decides the color alone and never alters the value shown or the
            ' value in DataTable.
            frmUsuiGaiheki.txt7(0).Text = DataTable(232, TargetRec1)
        Else
            ' This method only ever sets black and never sets any other color. A box turned black
            ' for one record stays black when a later record with the default is loaded, unless
            ' something else resets it.
            frmUsuiGaiheki.txt7(0).ForeColor = Color.Black
            ' Unlike the combo fields, the angle and factor fields are never rewritten in
            ' DataTable, so an empty angle stays empty in the record and shows as a blank box.
            frmUsuiGaiheki.txt7(0).Text = DataTable(232, TargetRec1)
        End If
        ' Same rule as the angle, with 0.75 as the default factor.
        If DataTable(233, TargetRec1) = Nothing Or DataTable(233, TargetRec1) = "0.75" Then
            ' The test uses = Nothing, a value comparison, rather than Is Nothing, so a field
            ' holding "" passes it in the same way as a field holding Nothing.
            frmUsuiGaiheki.txt8(0).Text = DataTable(233, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(0).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(0).Text = DataTable(233, TargetRec1)
        End If
        ' txt9 closes row 0 at 226 + 8 = 234, and the next row's first field follows at 235 with
        ' no gap.
        frmUsuiGaiheki.txt9(0).Text = DataTable(234, TargetRec1)

        ' Row 1 starts at 226 + 9 = 235. Inserting a field into the nine-field layout would shift
        ' every later row.
        frmUsuiGaiheki.txt1(1).Text = DataTable(235, TargetRec1)
        ' For row 1 the fields are 235 txt1, 236 txt2, 237 cboHekitai, 238 cboKage, 239 txt5, 240
        ' txt6, 241 angle, 242 factor and 243 txt9, which are offsets 0 to 8 as in row 0.
        frmUsuiGaiheki.txt2(1).Text = DataTable(236, TargetRec1)
        ' Control index 1 pairs with the second block of nine. Control index and row number must
        ' stay equal, or a record would load into the wrong screen row.
        If CStr(DataTable(237, TargetRec1)) = "" Then DataTable(237, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(1).SelectedIndex = DataTable(237, TargetRec1)
        If CStr(DataTable(238, TargetRec1)) = "" Then DataTable(238, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(1).SelectedIndex = DataTable(238, TargetRec1)
        frmUsuiGaiheki.txt5(1).Text = DataTable(239, TargetRec1)
        frmUsuiGaiheki.txt6(1).Text = DataTable(240, TargetRec1)
        ' Or does not short-circuit, so both comparisons run for every field. Neither has side
        ' effects, so the result matches what OrElse would give.
        If DataTable(241, TargetRec1) = Nothing Or DataTable(241, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(1).Text = DataTable(241, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(1).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(1).Text = DataTable(241, TargetRec1)
        End If
        ' The factor default is matched as the text "0.75", so a stored text ".75" is not equal to
        ' it and is shown in black.
        If DataTable(242, TargetRec1) = Nothing Or DataTable(242, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(1).Text = DataTable(242, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(1).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(1).Text = DataTable(242, TargetRec1)
        End If
        ' Row 1 ends at 235 + 8 = 243.
        frmUsuiGaiheki.txt9(1).Text = DataTable(243, TargetRec1)

        ' Row 2 starts at 226 + 9 * 2 = 244, so its combo fields are 246 and 247 and its angle and
        ' factor are 250 and 251.
        frmUsuiGaiheki.txt1(2).Text = DataTable(244, TargetRec1)
        frmUsuiGaiheki.txt2(2).Text = DataTable(245, TargetRec1)
        ' The -1 rewrite touches only column TargetRec1, so other records in DataTable keep their
        ' empty entries until they are loaded through this method themselves.
        If CStr(DataTable(246, TargetRec1)) = "" Then DataTable(246, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(2).SelectedIndex = DataTable(246, TargetRec1)
        If CStr(DataTable(247, TargetRec1)) = "" Then DataTable(247, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(2).SelectedIndex = DataTable(247, TargetRec1)
        frmUsuiGaiheki.txt5(2).Text = DataTable(248, TargetRec1)
        frmUsuiGaiheki.txt6(2).Text = DataTable(249, TargetRec1)
        If DataTable(250, TargetRec1) = Nothing Or DataTable(250, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(2).Text = DataTable(250, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(2).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(2).Text = DataTable(250, TargetRec1)
        End If
        If DataTable(251, TargetRec1) = Nothing Or DataTable(251, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(2).Text = DataTable(251, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(2).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(2).Text = DataTable(251, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(2).Text = DataTable(252, TargetRec1)

        ' Row 3 covers 226 + 27 = 253 through 261.
        frmUsuiGaiheki.txt1(3).Text = DataTable(253, TargetRec1)
        frmUsuiGaiheki.txt2(3).Text = DataTable(254, TargetRec1)
        If CStr(DataTable(255, TargetRec1)) = "" Then DataTable(255, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(3).SelectedIndex = DataTable(255, TargetRec1)
        If CStr(DataTable(256, TargetRec1)) = "" Then DataTable(256, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(3).SelectedIndex = DataTable(256, TargetRec1)
        frmUsuiGaiheki.txt5(3).Text = DataTable(257, TargetRec1)
        frmUsuiGaiheki.txt6(3).Text = DataTable(258, TargetRec1)
        If DataTable(259, TargetRec1) = Nothing Or DataTable(259, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(3).Text = DataTable(259, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(3).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(3).Text = DataTable(259, TargetRec1)
        End If
        If DataTable(260, TargetRec1) = Nothing Or DataTable(260, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(3).Text = DataTable(260, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(3).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(3).Text = DataTable(260, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(3).Text = DataTable(261, TargetRec1)

        ' Row 4 starts at 226 + 36 = 262, so its angle is 262 + 6 = 268 and its factor is 269.
        frmUsuiGaiheki.txt1(4).Text = DataTable(262, TargetRec1)
        frmUsuiGaiheki.txt2(4).Text = DataTable(263, TargetRec1)
        If CStr(DataTable(264, TargetRec1)) = "" Then DataTable(264, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(4).SelectedIndex = DataTable(264, TargetRec1)
        If CStr(DataTable(265, TargetRec1)) = "" Then DataTable(265, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(4).SelectedIndex = DataTable(265, TargetRec1)
        frmUsuiGaiheki.txt5(4).Text = DataTable(266, TargetRec1)
        frmUsuiGaiheki.txt6(4).Text = DataTable(267, TargetRec1)
        If DataTable(268, TargetRec1) = Nothing Or DataTable(268, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(4).Text = DataTable(268, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(4).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(4).Text = DataTable(268, TargetRec1)
        End If
        If DataTable(269, TargetRec1) = Nothing Or DataTable(269, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(4).Text = DataTable(269, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(4).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(4).Text = DataTable(269, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(4).Text = DataTable(270, TargetRec1)

        ' Row 5 starts at 271 (226 + 45) and ends at 279.
        frmUsuiGaiheki.txt1(5).Text = DataTable(271, TargetRec1)
        frmUsuiGaiheki.txt2(5).Text = DataTable(272, TargetRec1)
        If CStr(DataTable(273, TargetRec1)) = "" Then DataTable(273, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(5).SelectedIndex = DataTable(273, TargetRec1)
        If CStr(DataTable(274, TargetRec1)) = "" Then DataTable(274, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(5).SelectedIndex = DataTable(274, TargetRec1)
        frmUsuiGaiheki.txt5(5).Text = DataTable(275, TargetRec1)
        frmUsuiGaiheki.txt6(5).Text = DataTable(276, TargetRec1)
        If DataTable(277, TargetRec1) = Nothing Or DataTable(277, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(5).Text = DataTable(277, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(5).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(5).Text = DataTable(277, TargetRec1)
        End If
        If DataTable(278, TargetRec1) = Nothing Or DataTable(278, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(5).Text = DataTable(278, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(5).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(5).Text = DataTable(278, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(5).Text = DataTable(279, TargetRec1)

        ' Row 6 starts at 280 (226 + 54), and its txt9 is 288.
        frmUsuiGaiheki.txt1(6).Text = DataTable(280, TargetRec1)
        frmUsuiGaiheki.txt2(6).Text = DataTable(281, TargetRec1)
        If CStr(DataTable(282, TargetRec1)) = "" Then DataTable(282, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(6).SelectedIndex = DataTable(282, TargetRec1)
        If CStr(DataTable(283, TargetRec1)) = "" Then DataTable(283, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(6).SelectedIndex = DataTable(283, TargetRec1)
        frmUsuiGaiheki.txt5(6).Text = DataTable(284, TargetRec1)
        frmUsuiGaiheki.txt6(6).Text = DataTable(285, TargetRec1)
        If DataTable(286, TargetRec1) = Nothing Or DataTable(286, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(6).Text = DataTable(286, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(6).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(6).Text = DataTable(286, TargetRec1)
        End If
        If DataTable(287, TargetRec1) = Nothing Or DataTable(287, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(6).Text = DataTable(287, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(6).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(6).Text = DataTable(287, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(6).Text = DataTable(288, TargetRec1)

        ' Row 7 covers 289 to 297 (226 + 63 onward).
        frmUsuiGaiheki.txt1(7).Text = DataTable(289, TargetRec1)
        frmUsuiGaiheki.txt2(7).Text = DataTable(290, TargetRec1)
        If CStr(DataTable(291, TargetRec1)) = "" Then DataTable(291, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(7).SelectedIndex = DataTable(291, TargetRec1)
        If CStr(DataTable(292, TargetRec1)) = "" Then DataTable(292, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(7).SelectedIndex = DataTable(292, TargetRec1)
        frmUsuiGaiheki.txt5(7).Text = DataTable(293, TargetRec1)
        frmUsuiGaiheki.txt6(7).Text = DataTable(294, TargetRec1)
        If DataTable(295, TargetRec1) = Nothing Or DataTable(295, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(7).Text = DataTable(295, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(7).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(7).Text = DataTable(295, TargetRec1)
        End If
        If DataTable(296, TargetRec1) = Nothing Or DataTable(296, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(7).Text = DataTable(296, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(7).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(7).Text = DataTable(296, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(7).Text = DataTable(297, TargetRec1)

        ' Row 8 covers 298 to 306, with its combo entries at 300 and 301.
        frmUsuiGaiheki.txt1(8).Text = DataTable(298, TargetRec1)
        frmUsuiGaiheki.txt2(8).Text = DataTable(299, TargetRec1)
        If CStr(DataTable(300, TargetRec1)) = "" Then DataTable(300, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(8).SelectedIndex = DataTable(300, TargetRec1)
        If CStr(DataTable(301, TargetRec1)) = "" Then DataTable(301, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(8).SelectedIndex = DataTable(301, TargetRec1)
        frmUsuiGaiheki.txt5(8).Text = DataTable(302, TargetRec1)
        frmUsuiGaiheki.txt6(8).Text = DataTable(303, TargetRec1)
        If DataTable(304, TargetRec1) = Nothing Or DataTable(304, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(8).Text = DataTable(304, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(8).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(8).Text = DataTable(304, TargetRec1)
        End If
        If DataTable(305, TargetRec1) = Nothing Or DataTable(305, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(8).Text = DataTable(305, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(8).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(8).Text = DataTable(305, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(8).Text = DataTable(306, TargetRec1)

        ' Row 9 is the last wall row and starts at 226 + 81 = 307. Its txt9 at 315 is the final
        ' field of the wall block, and the next field read is in the 1160 block.
        frmUsuiGaiheki.txt1(9).Text = DataTable(307, TargetRec1)
        frmUsuiGaiheki.txt2(9).Text = DataTable(308, TargetRec1)
        ' If this conversion throws, rows 0 to 8 already show the new record, while this row shows
        ' new txt1 and txt2 next to values left from the previous load.
        If CStr(DataTable(309, TargetRec1)) = "" Then DataTable(309, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(9).SelectedIndex = DataTable(309, TargetRec1)
        If CStr(DataTable(310, TargetRec1)) = "" Then DataTable(310, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(9).SelectedIndex = DataTable(310, TargetRec1)
        frmUsuiGaiheki.txt5(9).Text = DataTable(311, TargetRec1)
        frmUsuiGaiheki.txt6(9).Text = DataTable(312, TargetRec1)
        If DataTable(313, TargetRec1) = Nothing Or DataTable(313, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(9).Text = DataTable(313, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(9).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(9).Text = DataTable(313, TargetRec1)
        End If
        If DataTable(314, TargetRec1) = Nothing Or DataTable(314, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(9).Text = DataTable(314, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(9).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(9).Text = DataTable(314, TargetRec1)
        End If
        ' This method reads no field between 316 and 1087, so a field placed there is not shown by
        ' this load.
        frmUsuiGaiheki.txt9(9).Text = DataTable(315, TargetRec1)

        '上屋

        frmUsuiGaiheki.txt1(10).Text = DataTable(1160, TargetRec1)
        ' The upper-structure rows use a separate block with the same nine-field order. Row 10
        ' uses 1160 to 1168 and row 11 uses 1169 to 1177.
        frmUsuiGaiheki.txt2(10).Text = DataTable(1161, TargetRec1)
        ' Row 10's combo fields are 1160 + 2 = 1162 and 1160 + 3 = 1163, the same offsets as 228
        ' and 229 in row 0.
        If CStr(DataTable(1162, TargetRec1)) = "" Then DataTable(1162, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(10).SelectedIndex = DataTable(1162, TargetRec1)
        If CStr(DataTable(1163, TargetRec1)) = "" Then DataTable(1163, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(10).SelectedIndex = DataTable(1163, TargetRec1)
        frmUsuiGaiheki.txt5(10).Text = DataTable(1164, TargetRec1)
        frmUsuiGaiheki.txt6(10).Text = DataTable(1165, TargetRec1)
        ' Index 10 continues the same control arrays used by the wall rows, so txt1 through txt9,
        ' cboHekitai and cboKage each need at least twelve elements, indices 0 to 11.
        If DataTable(1166, TargetRec1) = Nothing Or DataTable(1166, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(10).Text = DataTable(1166, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(10).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(10).Text = DataTable(1166, TargetRec1)
        End If
        ' Row 10's factor is at 1160 + 7 = 1167, and its angle just before it is at 1166.
        If DataTable(1167, TargetRec1) = Nothing Or DataTable(1167, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(10).Text = DataTable(1167, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(10).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(10).Text = DataTable(1167, TargetRec1)
        End If
        frmUsuiGaiheki.txt9(10).Text = DataTable(1168, TargetRec1)

        ' Row 11 starts at 1160 + 9 = 1169, which keeps the same stride of nine as the wall rows.
        frmUsuiGaiheki.txt1(11).Text = DataTable(1169, TargetRec1)
        frmUsuiGaiheki.txt2(11).Text = DataTable(1170, TargetRec1)
        If CStr(DataTable(1171, TargetRec1)) = "" Then DataTable(1171, TargetRec1) = -1
        frmUsuiGaiheki.cboHekitai(11).SelectedIndex = DataTable(1171, TargetRec1)
        If CStr(DataTable(1172, TargetRec1)) = "" Then DataTable(1172, TargetRec1) = -1
        frmUsuiGaiheki.cboKage(11).SelectedIndex = DataTable(1172, TargetRec1)
        frmUsuiGaiheki.txt5(11).Text = DataTable(1173, TargetRec1)
        frmUsuiGaiheki.txt6(11).Text = DataTable(1174, TargetRec1)
        If DataTable(1175, TargetRec1) = Nothing Or DataTable(1175, TargetRec1) = "90" Then
            frmUsuiGaiheki.txt7(11).Text = DataTable(1175, TargetRec1)
        Else
            frmUsuiGaiheki.txt7(11).ForeColor = Color.Black
            frmUsuiGaiheki.txt7(11).Text = DataTable(1175, TargetRec1)
        End If
        ' Row 11's factor is at 1169 + 7 = 1176. The same "0.75" text test and black-only color
        ' change apply here.
        If DataTable(1176, TargetRec1) = Nothing Or DataTable(1176, TargetRec1) = "0.75" Then
            frmUsuiGaiheki.txt8(11).Text = DataTable(1176, TargetRec1)
        Else
            frmUsuiGaiheki.txt8(11).ForeColor = Color.Black
            frmUsuiGaiheki.txt8(11).Text = DataTable(1176, TargetRec1)
        End If
        ' txt9(11) at 1177 is the last row field. The note at 1088 lies below the upper-structure
        ' block, so the reading order does not follow field number.
        frmUsuiGaiheki.txt9(11).Text = DataTable(1177, TargetRec1)

        ' The note field is at 1088, outside both row blocks.
        frmUsuiGaiheki.Text1.Text = DataTable(1088, TargetRec1)

    End Sub
	
End Class
