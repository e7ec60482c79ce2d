Option Strict Off
Option Explicit On
''' <summary>
''' 薄い外壁 editor of the space TargetRec1, opened from frmKakuData, which loads it with GetUsuiGaihekiData.
''' </summary>
Partial Friend Class frmUsuiGaiheki

	Private Sub frmUsuiGaiheki_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Both lists are filled on every load. SetUsuiGaihekiData saves positions in these lists,
		' not their text, so the saved values depend on the order in which WallItems and KageItems
		' add their items.
		WallItems(Me.cboHekitai)
		KageItems(Me.cboKage)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetUsuiGaihekiData reads.
	''' </summary>
	Sub SetUsuiGaihekiData()
		' Rows 0 to 9 each take nine columns, starting at 226 + 9 * row, in the order txt1, txt2,
		' wall index, shade index, txt5 to txt9. For example, row 3 fills columns 253 to 261, and
		' row 9 ends at 315.
		DataTable(226, TargetRec1) = txt1(0).Text
		DataTable(227, TargetRec1) = txt2(0).Text
		' SelectedIndex stores the item's position in the list, or -1 when no item is chosen.
		DataTable(228, TargetRec1) = cboHekitai(0).SelectedIndex
		DataTable(229, TargetRec1) = cboKage(0).SelectedIndex
		DataTable(230, TargetRec1) = txt5(0).Text
		DataTable(231, TargetRec1) = txt6(0).Text
		DataTable(232, TargetRec1) = txt7(0).Text
		DataTable(233, TargetRec1) = txt8(0).Text
		DataTable(234, TargetRec1) = txt9(0).Text
		DataTable(235, TargetRec1) = txt1(1).Text
		DataTable(236, TargetRec1) = txt2(1).Text
		DataTable(237, TargetRec1) = cboHekitai(1).SelectedIndex
		DataTable(238, TargetRec1) = cboKage(1).SelectedIndex
		DataTable(239, TargetRec1) = txt5(1).Text
		DataTable(240, TargetRec1) = txt6(1).Text
		DataTable(241, TargetRec1) = txt7(1).Text
		DataTable(242, TargetRec1) = txt8(1).Text
		DataTable(243, TargetRec1) = txt9(1).Text
		DataTable(244, TargetRec1) = txt1(2).Text
		DataTable(245, TargetRec1) = txt2(2).Text
		DataTable(246, TargetRec1) = cboHekitai(2).SelectedIndex
		DataTable(247, TargetRec1) = cboKage(2).SelectedIndex
		DataTable(248, TargetRec1) = txt5(2).Text
		DataTable(249, TargetRec1) = txt6(2).Text
		DataTable(250, TargetRec1) = txt7(2).Text
		DataTable(251, TargetRec1) = txt8(2).Text
		DataTable(252, TargetRec1) = txt9(2).Text
		DataTable(253, TargetRec1) = txt1(3).Text
		DataTable(254, TargetRec1) = txt2(3).Text
		DataTable(255, TargetRec1) = cboHekitai(3).SelectedIndex
		DataTable(256, TargetRec1) = cboKage(3).SelectedIndex
		DataTable(257, TargetRec1) = txt5(3).Text
		DataTable(258, TargetRec1) = txt6(3).Text
		DataTable(259, TargetRec1) = txt7(3).Text
		DataTable(260, TargetRec1) = txt8(3).Text
		DataTable(261, TargetRec1) = txt9(3).Text
		DataTable(262, TargetRec1) = txt1(4).Text
		DataTable(263, TargetRec1) = txt2(4).Text
		DataTable(264, TargetRec1) = cboHekitai(4).SelectedIndex
		DataTable(265, TargetRec1) = cboKage(4).SelectedIndex
		DataTable(266, TargetRec1) = txt5(4).Text
		DataTable(267, TargetRec1) = txt6(4).Text
		DataTable(268, TargetRec1) = txt7(4).Text
		DataTable(269, TargetRec1) = txt8(4).Text
		DataTable(270, TargetRec1) = txt9(4).Text
		DataTable(271, TargetRec1) = txt1(5).Text
		DataTable(272, TargetRec1) = txt2(5).Text
		DataTable(273, TargetRec1) = cboHekitai(5).SelectedIndex
		DataTable(274, TargetRec1) = cboKage(5).SelectedIndex
		DataTable(275, TargetRec1) = txt5(5).Text
		DataTable(276, TargetRec1) = txt6(5).Text
		DataTable(277, TargetRec1) = txt7(5).Text
		DataTable(278, TargetRec1) = txt8(5).Text
		DataTable(279, TargetRec1) = txt9(5).Text
		DataTable(280, TargetRec1) = txt1(6).Text
		DataTable(281, TargetRec1) = txt2(6).Text
		DataTable(282, TargetRec1) = cboHekitai(6).SelectedIndex
		DataTable(283, TargetRec1) = cboKage(6).SelectedIndex
		DataTable(284, TargetRec1) = txt5(6).Text
		DataTable(285, TargetRec1) = txt6(6).Text
		DataTable(286, TargetRec1) = txt7(6).Text
		DataTable(287, TargetRec1) = txt8(6).Text
		DataTable(288, TargetRec1) = txt9(6).Text
		DataTable(289, TargetRec1) = txt1(7).Text
		DataTable(290, TargetRec1) = txt2(7).Text
		DataTable(291, TargetRec1) = cboHekitai(7).SelectedIndex
		DataTable(292, TargetRec1) = cboKage(7).SelectedIndex
		DataTable(293, TargetRec1) = txt5(7).Text
		DataTable(294, TargetRec1) = txt6(7).Text
		DataTable(295, TargetRec1) = txt7(7).Text
		DataTable(296, TargetRec1) = txt8(7).Text
		DataTable(297, TargetRec1) = txt9(7).Text
		DataTable(298, TargetRec1) = txt1(8).Text
		DataTable(299, TargetRec1) = txt2(8).Text
		DataTable(300, TargetRec1) = cboHekitai(8).SelectedIndex
		DataTable(301, TargetRec1) = cboKage(8).SelectedIndex
		DataTable(302, TargetRec1) = txt5(8).Text
		DataTable(303, TargetRec1) = txt6(8).Text
		DataTable(304, TargetRec1) = txt7(8).Text
		DataTable(305, TargetRec1) = txt8(8).Text
		DataTable(306, TargetRec1) = txt9(8).Text
		DataTable(307, TargetRec1) = txt1(9).Text
		DataTable(308, TargetRec1) = txt2(9).Text
		DataTable(309, TargetRec1) = cboHekitai(9).SelectedIndex
		DataTable(310, TargetRec1) = cboKage(9).SelectedIndex
		DataTable(311, TargetRec1) = txt5(9).Text
		DataTable(312, TargetRec1) = txt6(9).Text
		DataTable(313, TargetRec1) = txt7(9).Text
		DataTable(314, TargetRec1) = txt8(9).Text
		DataTable(315, TargetRec1) = txt9(9).Text
		' Rows 10 and 11 do not follow on from column 315. They use the same nine-column layout
		' starting at 1160 + 9 * (row - 10), so row 11 fills 1169 to 1177.
		DataTable(1160, TargetRec1) = txt1(10).Text
		DataTable(1161, TargetRec1) = txt2(10).Text
		DataTable(1162, TargetRec1) = cboHekitai(10).SelectedIndex
		DataTable(1163, TargetRec1) = cboKage(10).SelectedIndex
		DataTable(1164, TargetRec1) = txt5(10).Text
		DataTable(1165, TargetRec1) = txt6(10).Text
		DataTable(1166, TargetRec1) = txt7(10).Text
		DataTable(1167, TargetRec1) = txt8(10).Text
		DataTable(1168, TargetRec1) = txt9(10).Text
		DataTable(1169, TargetRec1) = txt1(11).Text
		DataTable(1170, TargetRec1) = txt2(11).Text
		DataTable(1171, TargetRec1) = cboHekitai(11).SelectedIndex
		DataTable(1172, TargetRec1) = cboKage(11).SelectedIndex
		DataTable(1173, TargetRec1) = txt5(11).Text
		DataTable(1174, TargetRec1) = txt6(11).Text
		DataTable(1175, TargetRec1) = txt7(11).Text
		DataTable(1176, TargetRec1) = txt8(11).Text
		DataTable(1177, TargetRec1) = txt9(11).Text
		' Text1 is saved to column 1088 of the space.
		DataTable(1088, TargetRec1) = Text1.Text
	End Sub

	'薄い外壁データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The fields are written before the form closes. Then frmKakuData is shown again and its
		' lblOK(2) is made visible.
		Call SetUsuiGaihekiData()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(2).Visible = True
	End Sub

	'薄い外壁データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' This path never calls SetUsuiGaihekiData, so DataTable keeps its earlier values and
		' lblOK(2) is left as it was.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
