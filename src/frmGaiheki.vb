' Copies twelve repeated rows of form controls into the DataTable record chosen by TargetRec1,
' then derives per-row values into GHeki1–GHeki12 and Gkage1–Gkage12 at position Rec. Each row is
' one index taken across the txt1, txt2, cboHekitai, cboKage, txt5, txt6, txt7 and txt8 control
' arrays, and it fills eight consecutive DataTable slots. The derivation step reads back from
' DataTable rather than from the controls, so the copy must finish before it runs. DataTable,
' TargetRec1, Rec and the G arrays are shared state not declared in this method.
Partial Class frmGaiheki
    Inherits Form
#Region "フォーム デザイナーで生成されたコード "
	''' <summary>
	''' Text box values are stored as raw text with no conversion or check, so an empty box stores
	''' an empty string. Each combo box stores its SelectedIndex, which is -1 when nothing is
	''' chosen. Row i (0 to 9) fills slots 146 + 8*i through 153 + 8*i of record TargetRec1; for
	''' example, row 3 fills 170 to 177.
	''' </summary>
	Public Sub SetGaihekiData()
        ' Slot order within a row is fixed: txt1, txt2, the cboHekitai index, the cboKage index,
        ' then txt5 to txt8. The derivation below relies on the third and fourth slots of each row
        ' holding the combo indices.
        DataTable(146, TargetRec1) = txt1(0).Text '街路名1
        DataTable(147, TargetRec1) = txt2(0).Text '距離1
        ' Slot 148 is read back below to build GHeki1, so it must keep holding the raw
        ' SelectedIndex.
        DataTable(148, TargetRec1) = cboHekitai(0).SelectedIndex '建て廻し壁体タイプ1
        ' Slot 149 is read back below to build Gkage1.
        DataTable(149, TargetRec1) = cboKage(0).SelectedIndex '建て廻し影 ON/OFF1
        DataTable(150, TargetRec1) = txt5(0).Text '建て廻し 始まり位置（間口番号）1
        DataTable(151, TargetRec1) = txt6(0).Text '建て廻し 始まり位置（斜め開始位置）1
        DataTable(152, TargetRec1) = txt7(0).Text '建て廻し 終わり位置（間口番号）1
        DataTable(153, TargetRec1) = txt8(0).Text '建て廻し 終わり位置（斜め開始位置）1

        ' Row 1 starts at 146 + 8 = 154, so its combo indices sit at 156 and 157.
        DataTable(154, TargetRec1) = txt1(1).Text '街路名2
        DataTable(155, TargetRec1) = txt2(1).Text '距離2
        DataTable(156, TargetRec1) = cboHekitai(1).SelectedIndex '建て廻し壁体タイプ2
        DataTable(157, TargetRec1) = cboKage(1).SelectedIndex '建て廻し影 ON/OFF2
        DataTable(158, TargetRec1) = txt5(1).Text
        DataTable(159, TargetRec1) = txt6(1).Text
        DataTable(160, TargetRec1) = txt7(1).Text
        DataTable(161, TargetRec1) = txt8(1).Text

        DataTable(162, TargetRec1) = txt1(2).Text
        DataTable(163, TargetRec1) = txt2(2).Text
        DataTable(164, TargetRec1) = cboHekitai(2).SelectedIndex
        DataTable(165, TargetRec1) = cboKage(2).SelectedIndex
        DataTable(166, TargetRec1) = txt5(2).Text
        DataTable(167, TargetRec1) = txt6(2).Text
        DataTable(168, TargetRec1) = txt7(2).Text
        DataTable(169, TargetRec1) = txt8(2).Text

        DataTable(170, TargetRec1) = txt1(3).Text
        DataTable(171, TargetRec1) = txt2(3).Text
        DataTable(172, TargetRec1) = cboHekitai(3).SelectedIndex
        DataTable(173, TargetRec1) = cboKage(3).SelectedIndex
        DataTable(174, TargetRec1) = txt5(3).Text
        DataTable(175, TargetRec1) = txt6(3).Text
        DataTable(176, TargetRec1) = txt7(3).Text
        DataTable(177, TargetRec1) = txt8(3).Text

        DataTable(178, TargetRec1) = txt1(4).Text
        DataTable(179, TargetRec1) = txt2(4).Text
        DataTable(180, TargetRec1) = cboHekitai(4).SelectedIndex
        DataTable(181, TargetRec1) = cboKage(4).SelectedIndex
        DataTable(182, TargetRec1) = txt5(4).Text
        DataTable(183, TargetRec1) = txt6(4).Text
        DataTable(184, TargetRec1) = txt7(4).Text
        DataTable(185, TargetRec1) = txt8(4).Text

        DataTable(186, TargetRec1) = txt1(5).Text
        DataTable(187, TargetRec1) = txt2(5).Text
        DataTable(188, TargetRec1) = cboHekitai(5).SelectedIndex
        DataTable(189, TargetRec1) = cboKage(5).SelectedIndex
        DataTable(190, TargetRec1) = txt5(5).Text
        DataTable(191, TargetRec1) = txt6(5).Text
        DataTable(192, TargetRec1) = txt7(5).Text
        DataTable(193, TargetRec1) = txt8(5).Text

        DataTable(194, TargetRec1) = txt1(6).Text
        DataTable(195, TargetRec1) = txt2(6).Text
        DataTable(196, TargetRec1) = cboHekitai(6).SelectedIndex
        DataTable(197, TargetRec1) = cboKage(6).SelectedIndex
        DataTable(198, TargetRec1) = txt5(6).Text
        DataTable(199, TargetRec1) = txt6(6).Text
        DataTable(200, TargetRec1) = txt7(6).Text
        DataTable(201, TargetRec1) = txt8(6).Text

        DataTable(202, TargetRec1) = txt1(7).Text
        DataTable(203, TargetRec1) = txt2(7).Text
        DataTable(204, TargetRec1) = cboHekitai(7).SelectedIndex
        DataTable(205, TargetRec1) = cboKage(7).SelectedIndex
        DataTable(206, TargetRec1) = txt5(7).Text
        DataTable(207, TargetRec1) = txt6(7).Text
        DataTable(208, TargetRec1) = txt7(7).Text
        DataTable(209, TargetRec1) = txt8(7).Text

        DataTable(210, TargetRec1) = txt1(8).Text
        DataTable(211, TargetRec1) = txt2(8).Text
        DataTable(212, TargetRec1) = cboHekitai(8).SelectedIndex
        DataTable(213, TargetRec1) = cboKage(8).SelectedIndex
        DataTable(214, TargetRec1) = txt5(8).Text
        DataTable(215, TargetRec1) = txt6(8).Text
        DataTable(216, TargetRec1) = txt7(8).Text
        DataTable(217, TargetRec1) = txt8(8).Text

        DataTable(218, TargetRec1) = txt1(9).Text
        DataTable(219, TargetRec1) = txt2(9).Text
        DataTable(220, TargetRec1) = cboHekitai(9).SelectedIndex
        DataTable(221, TargetRec1) = cboKage(9).SelectedIndex
        DataTable(222, TargetRec1) = txt5(9).Text
        DataTable(223, TargetRec1) = txt6(9).Text
        DataTable(224, TargetRec1) = txt7(9).Text
        ' Row 9 ends at slot 225. The next two rows do not continue at 226; they start at 1144
        ' (row 10) and 1152 (row 11) and keep the same eight-slot layout.
        DataTable(225, TargetRec1) = txt8(9).Text
        'C.Oshiag.v.86(2)追加----------------
        DataTable(1144, TargetRec1) = txt1(10).Text
        DataTable(1145, TargetRec1) = txt2(10).Text
        DataTable(1146, TargetRec1) = cboHekitai(10).SelectedIndex
        DataTable(1147, TargetRec1) = cboKage(10).SelectedIndex
        DataTable(1148, TargetRec1) = txt5(10).Text
        DataTable(1149, TargetRec1) = txt6(10).Text
        DataTable(1150, TargetRec1) = txt7(10).Text
        DataTable(1151, TargetRec1) = txt8(10).Text

        ' Row 11 starts at 1144 + 8 = 1152, so its combo indices sit at 1154 and 1155.
        DataTable(1152, TargetRec1) = txt1(11).Text
        DataTable(1153, TargetRec1) = txt2(11).Text
        DataTable(1154, TargetRec1) = cboHekitai(11).SelectedIndex
        DataTable(1155, TargetRec1) = cboKage(11).SelectedIndex
        DataTable(1156, TargetRec1) = txt5(11).Text
        DataTable(1157, TargetRec1) = txt6(11).Text
        DataTable(1158, TargetRec1) = txt7(11).Text
        DataTable(1159, TargetRec1) = txt8(11).Text
        '-------------------------------------
        'D.Chushajou.v.86(2)追加------------------------------
        DataTable(1087, TargetRec1) = Text1.Text  '鎖錠設定(in frmGaiheki.vb) 1
        '-----------------------------------------------

        '建て廻し状況の送信--------------------------------
        '1
        If DataTable(148, TargetRec1) = -1 Then
            ' GHeki values turn the stored combo index into a one-based number, and no selection
            ' (-1) becomes an empty string. For example, SelectedIndex 2 stored at slot 148 gives
            ' GHeki1(Rec) = 3. The G arrays are indexed by Rec, not TargetRec1, and neither index
            ' is assigned in this method.
            GHeki1(Rec) = ""
        Else
            ' The + 1 shifts the zero-based index so that the first item becomes 1. That leaves
            ' the empty string as the only marker for no selection.
            GHeki1(Rec) = DataTable(148, TargetRec1) + 1
        End If

        ' Gkage treats both -1 (no selection) and 0 (the first combo item) as empty. Any other
        ' index passes through unchanged with no + 1, so index 1 gives 1 and index 2 gives 2; this
        ' differs from the GHeki rule just above.
        If DataTable(149, TargetRec1) = -1 Or DataTable(149, TargetRec1) = 0 Then
            Gkage1(Rec) = ""
        Else
            Gkage1(Rec) = DataTable(149, TargetRec1)
        End If
        '2
        If DataTable(156, TargetRec1) = -1 Then
            ' Rows 2 to 10 repeat the same two rules. Each reads the combo slots at base + 2 and
            ' base + 3 of its row (156/157, 164/165, and so on up to 220/221).
            GHeki2(Rec) = ""
        Else
            GHeki2(Rec) = DataTable(156, TargetRec1) + 1
        End If

        If DataTable(157, TargetRec1) = -1 Or DataTable(157, TargetRec1) = 0 Then
            Gkage2(Rec) = ""
        Else
            Gkage2(Rec) = DataTable(157, TargetRec1)
        End If
        '3
        If DataTable(164, TargetRec1) = -1 Then
            GHeki3(Rec) = ""
        Else
            GHeki3(Rec) = DataTable(164, TargetRec1) + 1
        End If

        If DataTable(165, TargetRec1) = -1 Or DataTable(165, TargetRec1) = 0 Then
            Gkage3(Rec) = ""
        Else
            Gkage3(Rec) = DataTable(165, TargetRec1)
        End If
        '4
        If DataTable(172, TargetRec1) = -1 Then
            GHeki4(Rec) = ""
        Else
            GHeki4(Rec) = DataTable(172, TargetRec1) + 1
        End If

        If DataTable(173, TargetRec1) = -1 Or DataTable(173, TargetRec1) = 0 Then
            Gkage4(Rec) = ""
        Else
            Gkage4(Rec) = DataTable(173, TargetRec1)
        End If
        '5
        If DataTable(180, TargetRec1) = -1 Then
            GHeki5(Rec) = ""
        Else
            GHeki5(Rec) = DataTable(180, TargetRec1) + 1
        End If

        If DataTable(181, TargetRec1) = -1 Or DataTable(181, TargetRec1) = 0 Then
            Gkage5(Rec) = ""
        Else
            Gkage5(Rec) = DataTable(181, TargetRec1)
        End If
        '6
        If DataTable(188, TargetRec1) = -1 Then
            GHeki6(Rec) = ""
        Else
            GHeki6(Rec) = DataTable(188, TargetRec1) + 1
        End If

        If DataTable(189, TargetRec1) = -1 Or DataTable(189, TargetRec1) = 0 Then
            Gkage6(Rec) = ""
        Else
            Gkage6(Rec) = DataTable(189, TargetRec1)
        End If
        '7
        If DataTable(196, TargetRec1) = -1 Then
            GHeki7(Rec) = ""
        Else
            GHeki7(Rec) = DataTable(196, TargetRec1) + 1
        End If

        If DataTable(197, TargetRec1) = -1 Or DataTable(197, TargetRec1) = 0 Then
            Gkage7(Rec) = ""
        Else
            Gkage7(Rec) = DataTable(197, TargetRec1)
        End If
        '8
        If DataTable(204, TargetRec1) = -1 Then
            GHeki8(Rec) = ""
        Else
            GHeki8(Rec) = DataTable(204, TargetRec1) + 1
        End If

        If DataTable(205, TargetRec1) = -1 Or DataTable(205, TargetRec1) = 0 Then
            Gkage8(Rec) = ""
        Else
            Gkage8(Rec) = DataTable(205, TargetRec1)
        End If
        '9
        If DataTable(212, TargetRec1) = -1 Then
            GHeki9(Rec) = ""
        Else
            GHeki9(Rec) = DataTable(212, TargetRec1) + 1
        End If

        If DataTable(213, TargetRec1) = -1 Or DataTable(213, TargetRec1) = 0 Then
            Gkage9(Rec) = ""
        Else
            Gkage9(Rec) = DataTable(213, TargetRec1)
        End If
        '10
        If DataTable(220, TargetRec1) = -1 Then
            GHeki10(Rec) = ""
        Else
            GHeki10(Rec) = DataTable(220, TargetRec1) + 1
        End If

        If DataTable(221, TargetRec1) = -1 Or DataTable(221, TargetRec1) = 0 Then
            Gkage10(Rec) = ""
        Else
            Gkage10(Rec) = DataTable(221, TargetRec1)
        End If
        'C.Oshiag.v.86(2)追加----------------
        '11
        If DataTable(1146, TargetRec1) = -1 Then
            ' Rows 11 and 12 read their combo indices from the relocated slots 1146/1147 and
            ' 1154/1155 instead of continuing after 221.
            GHeki11(Rec) = ""
        Else
            GHeki11(Rec) = DataTable(1146, TargetRec1) + 1
        End If

        If DataTable(1147, TargetRec1) = -1 Or DataTable(1147, TargetRec1) = 0 Then
            Gkage11(Rec) = ""
        Else
            Gkage11(Rec) = DataTable(1147, TargetRec1)
        End If
        '12
        If DataTable(1154, TargetRec1) = -1 Then
            GHeki12(Rec) = ""
        Else
            GHeki12(Rec) = DataTable(1154, TargetRec1) + 1
        End If

        If DataTable(1155, TargetRec1) = -1 Or DataTable(1155, TargetRec1) = 0 Then
            Gkage12(Rec) = ""
        Else
            ' All twenty-four G entries at this Rec are reassigned on every call, so calling again
            ' after the controls change refreshes them from the new DataTable values.
            Gkage12(Rec) = DataTable(1155, TargetRec1)
        End If
        '-------------------------------------
	End Sub
#End Region 
End Class
