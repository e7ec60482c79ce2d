Option Strict Off
Option Explicit On
''' <summary>
''' ガラス editor of the space TargetRec1, opened from frmKakuData, which loads it with GetGlassData.
''' </summary>
Partial Friend Class frmGlass

	''' <summary>
	''' Each combo array is handed over whole. The item order these three calls leave in the boxes
	''' decides what the positions stored by SetGlassData mean. Changing that order in TimeItems,
	''' KageItems or NumberItems therefore changes how saved data reads back.
	''' </summary>
	Private Sub frmGlass_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' The four time arrays share one call. SetGlassData reads boxes 0 to 11 of each, one box
		' per glass slot, so every array must reach at least index 11.
		TimeItems(Me.cboDayOpenTime, Me.cboDayCloseTime, Me.cboEndOpenTime, Me.cboEndCloseTime)
		KageItems(Me.cboKage)
		' cboGlass is read by the same slot numbers 0 to 11 as the time and kage arrays.
		NumberItems(Me.cboGlass)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetGlassData reads.
	''' </summary>
	Sub SetGlassData()
		' Slot 0 of the twelve control rows goes to DataTable rows 316 to 326. Seven entered
		' values come first, then four hour rows. Each of the first eight slots takes eleven
		' consecutive rows, so slot k starts at 316 + 11 × k.
		DataTable(316, TargetRec1) = txt1(0).Text
		DataTable(317, TargetRec1) = txt2(0).Text
		' Glass and kage choices are kept as the item position converted to text, not as the item
		' caption. When nothing is chosen, WinForms reports -1, which is stored as the string
		' "-1".
		DataTable(318, TargetRec1) = CStr(cboGlass(0).SelectedIndex)
		DataTable(319, TargetRec1) = CStr(cboKage(0).SelectedIndex)
		' Text boxes are copied exactly as typed, with no conversion or range check anywhere in
		' this method.
		DataTable(320, TargetRec1) = txt5(0).Text
		DataTable(321, TargetRec1) = txt6(0).Text
		DataTable(322, TargetRec1) = txt7(0).Text
		' Each time box is saved twice. Its position goes to a per-slot index array keyed by the
		' space, numbered slot + 1 (DOTIndex1 for slot 0, up to DOTIndex12 for slot 11). The value
		' HourOf derives from that same position goes to a DataTable row.
		DOTIndex1(TargetRec1) = CStr(cboDayOpenTime(0).SelectedIndex)
		DCTIndex1(TargetRec1) = CStr(cboDayCloseTime(0).SelectedIndex)
		EOTIndex1(TargetRec1) = CStr(cboEndOpenTime(0).SelectedIndex)
		ECTIndex1(TargetRec1) = CStr(cboEndCloseTime(0).SelectedIndex)
		' Hour rows sit at offsets 7 to 10 from the slot's first row, in the order day open, day
		' close, end open, end close. For slot 0 that is 316 + 7 = 323 through 326.
		DataTable(323, TargetRec1) = HourOf(cboDayOpenTime(0).SelectedIndex)
		DataTable(324, TargetRec1) = HourOf(cboDayCloseTime(0).SelectedIndex)
		DataTable(325, TargetRec1) = HourOf(cboEndOpenTime(0).SelectedIndex)
		DataTable(326, TargetRec1) = HourOf(cboEndCloseTime(0).SelectedIndex)
		' Slot 1 starts at 316 + 11 = 327, and its index values go to the arrays numbered 2.
		DataTable(327, TargetRec1) = txt1(1).Text
		DataTable(328, TargetRec1) = txt2(1).Text
		DataTable(329, TargetRec1) = CStr(cboGlass(1).SelectedIndex)
		DataTable(330, TargetRec1) = CStr(cboKage(1).SelectedIndex)
		DataTable(331, TargetRec1) = txt5(1).Text
		DataTable(332, TargetRec1) = txt6(1).Text
		DataTable(333, TargetRec1) = txt7(1).Text
		DOTIndex2(TargetRec1) = CStr(cboDayOpenTime(1).SelectedIndex)
		DCTIndex2(TargetRec1) = CStr(cboDayCloseTime(1).SelectedIndex)
		EOTIndex2(TargetRec1) = CStr(cboEndOpenTime(1).SelectedIndex)
		ECTIndex2(TargetRec1) = CStr(cboEndCloseTime(1).SelectedIndex)
		DataTable(334, TargetRec1) = HourOf(cboDayOpenTime(1).SelectedIndex)
		DataTable(335, TargetRec1) = HourOf(cboDayCloseTime(1).SelectedIndex)
		DataTable(336, TargetRec1) = HourOf(cboEndOpenTime(1).SelectedIndex)
		DataTable(337, TargetRec1) = HourOf(cboEndCloseTime(1).SelectedIndex)
		' Slot 2 runs from 316 + 22 = 338 to 348, ending with its end-close hour.
		DataTable(338, TargetRec1) = txt1(2).Text
		DataTable(339, TargetRec1) = txt2(2).Text
		DataTable(340, TargetRec1) = CStr(cboGlass(2).SelectedIndex)
		DataTable(341, TargetRec1) = CStr(cboKage(2).SelectedIndex)
		DataTable(342, TargetRec1) = txt5(2).Text
		DataTable(343, TargetRec1) = txt6(2).Text
		DataTable(344, TargetRec1) = txt7(2).Text
		DOTIndex3(TargetRec1) = CStr(cboDayOpenTime(2).SelectedIndex)
		DCTIndex3(TargetRec1) = CStr(cboDayCloseTime(2).SelectedIndex)
		EOTIndex3(TargetRec1) = CStr(cboEndOpenTime(2).SelectedIndex)
		ECTIndex3(TargetRec1) = CStr(cboEndCloseTime(2).SelectedIndex)
		DataTable(345, TargetRec1) = HourOf(cboDayOpenTime(2).SelectedIndex)
		DataTable(346, TargetRec1) = HourOf(cboDayCloseTime(2).SelectedIndex)
		DataTable(347, TargetRec1) = HourOf(cboEndOpenTime(2).SelectedIndex)
		DataTable(348, TargetRec1) = HourOf(cboEndCloseTime(2).SelectedIndex)
		' Slot 3 starts at 349, so its glass choice, at offset 2, lands at 351.
		DataTable(349, TargetRec1) = txt1(3).Text
		DataTable(350, TargetRec1) = txt2(3).Text
		DataTable(351, TargetRec1) = CStr(cboGlass(3).SelectedIndex)
		DataTable(352, TargetRec1) = CStr(cboKage(3).SelectedIndex)
		DataTable(353, TargetRec1) = txt5(3).Text
		DataTable(354, TargetRec1) = txt6(3).Text
		DataTable(355, TargetRec1) = txt7(3).Text
		DOTIndex4(TargetRec1) = CStr(cboDayOpenTime(3).SelectedIndex)
		DCTIndex4(TargetRec1) = CStr(cboDayCloseTime(3).SelectedIndex)
		EOTIndex4(TargetRec1) = CStr(cboEndOpenTime(3).SelectedIndex)
		ECTIndex4(TargetRec1) = CStr(cboEndCloseTime(3).SelectedIndex)
		DataTable(356, TargetRec1) = HourOf(cboDayOpenTime(3).SelectedIndex)
		DataTable(357, TargetRec1) = HourOf(cboDayCloseTime(3).SelectedIndex)
		DataTable(358, TargetRec1) = HourOf(cboEndOpenTime(3).SelectedIndex)
		DataTable(359, TargetRec1) = HourOf(cboEndCloseTime(3).SelectedIndex)
		' Slot 4 starts at 360; its four hours fill 367 to 370.
		DataTable(360, TargetRec1) = txt1(4).Text
		DataTable(361, TargetRec1) = txt2(4).Text
		DataTable(362, TargetRec1) = CStr(cboGlass(4).SelectedIndex)
		DataTable(363, TargetRec1) = CStr(cboKage(4).SelectedIndex)
		DataTable(364, TargetRec1) = txt5(4).Text
		DataTable(365, TargetRec1) = txt6(4).Text
		DataTable(366, TargetRec1) = txt7(4).Text
		DOTIndex5(TargetRec1) = CStr(cboDayOpenTime(4).SelectedIndex)
		DCTIndex5(TargetRec1) = CStr(cboDayCloseTime(4).SelectedIndex)
		EOTIndex5(TargetRec1) = CStr(cboEndOpenTime(4).SelectedIndex)
		ECTIndex5(TargetRec1) = CStr(cboEndCloseTime(4).SelectedIndex)
		DataTable(367, TargetRec1) = HourOf(cboDayOpenTime(4).SelectedIndex)
		DataTable(368, TargetRec1) = HourOf(cboDayCloseTime(4).SelectedIndex)
		DataTable(369, TargetRec1) = HourOf(cboEndOpenTime(4).SelectedIndex)
		DataTable(370, TargetRec1) = HourOf(cboEndCloseTime(4).SelectedIndex)
		' Slot 5 starts at 371, with index arrays numbered 6.
		DataTable(371, TargetRec1) = txt1(5).Text
		DataTable(372, TargetRec1) = txt2(5).Text
		DataTable(373, TargetRec1) = CStr(cboGlass(5).SelectedIndex)
		DataTable(374, TargetRec1) = CStr(cboKage(5).SelectedIndex)
		DataTable(375, TargetRec1) = txt5(5).Text
		DataTable(376, TargetRec1) = txt6(5).Text
		DataTable(377, TargetRec1) = txt7(5).Text
		DOTIndex6(TargetRec1) = CStr(cboDayOpenTime(5).SelectedIndex)
		DCTIndex6(TargetRec1) = CStr(cboDayCloseTime(5).SelectedIndex)
		EOTIndex6(TargetRec1) = CStr(cboEndOpenTime(5).SelectedIndex)
		ECTIndex6(TargetRec1) = CStr(cboEndCloseTime(5).SelectedIndex)
		DataTable(378, TargetRec1) = HourOf(cboDayOpenTime(5).SelectedIndex)
		DataTable(379, TargetRec1) = HourOf(cboDayCloseTime(5).SelectedIndex)
		DataTable(380, TargetRec1) = HourOf(cboEndOpenTime(5).SelectedIndex)
		DataTable(381, TargetRec1) = HourOf(cboEndCloseTime(5).SelectedIndex)
		' Slot 6 starts at 382, so its kage choice, at offset 3, lands at 385.
		DataTable(382, TargetRec1) = txt1(6).Text
		DataTable(383, TargetRec1) = txt2(6).Text
		DataTable(384, TargetRec1) = CStr(cboGlass(6).SelectedIndex)
		DataTable(385, TargetRec1) = CStr(cboKage(6).SelectedIndex)
		DataTable(386, TargetRec1) = txt5(6).Text
		DataTable(387, TargetRec1) = txt6(6).Text
		DataTable(388, TargetRec1) = txt7(6).Text
		DOTIndex7(TargetRec1) = CStr(cboDayOpenTime(6).SelectedIndex)
		DCTIndex7(TargetRec1) = CStr(cboDayCloseTime(6).SelectedIndex)
		EOTIndex7(TargetRec1) = CStr(cboEndOpenTime(6).SelectedIndex)
		ECTIndex7(TargetRec1) = CStr(cboEndCloseTime(6).SelectedIndex)
		DataTable(389, TargetRec1) = HourOf(cboDayOpenTime(6).SelectedIndex)
		DataTable(390, TargetRec1) = HourOf(cboDayCloseTime(6).SelectedIndex)
		DataTable(391, TargetRec1) = HourOf(cboEndOpenTime(6).SelectedIndex)
		DataTable(392, TargetRec1) = HourOf(cboEndCloseTime(6).SelectedIndex)
		' Slot 7 is the last of the first block and runs from 393 to 403.
		DataTable(393, TargetRec1) = txt1(7).Text
		DataTable(394, TargetRec1) = txt2(7).Text
		DataTable(395, TargetRec1) = CStr(cboGlass(7).SelectedIndex)
		DataTable(396, TargetRec1) = CStr(cboKage(7).SelectedIndex)
		DataTable(397, TargetRec1) = txt5(7).Text
		DataTable(398, TargetRec1) = txt6(7).Text
		DataTable(399, TargetRec1) = txt7(7).Text
		DOTIndex8(TargetRec1) = CStr(cboDayOpenTime(7).SelectedIndex)
		DCTIndex8(TargetRec1) = CStr(cboDayCloseTime(7).SelectedIndex)
		EOTIndex8(TargetRec1) = CStr(cboEndOpenTime(7).SelectedIndex)
		ECTIndex8(TargetRec1) = CStr(cboEndCloseTime(7).SelectedIndex)
		DataTable(400, TargetRec1) = HourOf(cboDayOpenTime(7).SelectedIndex)
		DataTable(401, TargetRec1) = HourOf(cboDayCloseTime(7).SelectedIndex)
		DataTable(402, TargetRec1) = HourOf(cboEndOpenTime(7).SelectedIndex)
		DataTable(403, TargetRec1) = HourOf(cboEndCloseTime(7).SelectedIndex)
		' Slots 8 to 11 use a second block starting at row 1178, with the same eleven-row layout.
		' Slot k here starts at 1178 + 11 × (k − 8). Rows 404 to 1177 are not written by this
		' method.
		DataTable(1178, TargetRec1) = txt1(8).Text
		DataTable(1179, TargetRec1) = txt2(8).Text
		DataTable(1180, TargetRec1) = CStr(cboGlass(8).SelectedIndex)
		DataTable(1181, TargetRec1) = CStr(cboKage(8).SelectedIndex)
		DataTable(1182, TargetRec1) = txt5(8).Text
		DataTable(1183, TargetRec1) = txt6(8).Text
		DataTable(1184, TargetRec1) = txt7(8).Text
		DOTIndex9(TargetRec1) = CStr(cboDayOpenTime(8).SelectedIndex)
		DCTIndex9(TargetRec1) = CStr(cboDayCloseTime(8).SelectedIndex)
		EOTIndex9(TargetRec1) = CStr(cboEndOpenTime(8).SelectedIndex)
		ECTIndex9(TargetRec1) = CStr(cboEndCloseTime(8).SelectedIndex)
		DataTable(1185, TargetRec1) = HourOf(cboDayOpenTime(8).SelectedIndex)
		DataTable(1186, TargetRec1) = HourOf(cboDayCloseTime(8).SelectedIndex)
		DataTable(1187, TargetRec1) = HourOf(cboEndOpenTime(8).SelectedIndex)
		DataTable(1188, TargetRec1) = HourOf(cboEndCloseTime(8).SelectedIndex)
		' Slot 9 starts at 1178 + 11 = 1189, with index arrays numbered 10.
		DataTable(1189, TargetRec1) = txt1(9).Text
		DataTable(1190, TargetRec1) = txt2(9).Text
		DataTable(1191, TargetRec1) = CStr(cboGlass(9).SelectedIndex)
		DataTable(1192, TargetRec1) = CStr(cboKage(9).SelectedIndex)
		DataTable(1193, TargetRec1) = txt5(9).Text
		DataTable(1194, TargetRec1) = txt6(9).Text
		DataTable(1195, TargetRec1) = txt7(9).Text
		DOTIndex10(TargetRec1) = CStr(cboDayOpenTime(9).SelectedIndex)
		DCTIndex10(TargetRec1) = CStr(cboDayCloseTime(9).SelectedIndex)
		EOTIndex10(TargetRec1) = CStr(cboEndOpenTime(9).SelectedIndex)
		ECTIndex10(TargetRec1) = CStr(cboEndCloseTime(9).SelectedIndex)
		DataTable(1196, TargetRec1) = HourOf(cboDayOpenTime(9).SelectedIndex)
		DataTable(1197, TargetRec1) = HourOf(cboDayCloseTime(9).SelectedIndex)
		DataTable(1198, TargetRec1) = HourOf(cboEndOpenTime(9).SelectedIndex)
		DataTable(1199, TargetRec1) = HourOf(cboEndCloseTime(9).SelectedIndex)
		' Slot 10 starts at 1200; its four hours fill 1207 to 1210.
		DataTable(1200, TargetRec1) = txt1(10).Text
		DataTable(1201, TargetRec1) = txt2(10).Text
		DataTable(1202, TargetRec1) = CStr(cboGlass(10).SelectedIndex)
		DataTable(1203, TargetRec1) = CStr(cboKage(10).SelectedIndex)
		DataTable(1204, TargetRec1) = txt5(10).Text
		DataTable(1205, TargetRec1) = txt6(10).Text
		DataTable(1206, TargetRec1) = txt7(10).Text
		DOTIndex11(TargetRec1) = CStr(cboDayOpenTime(10).SelectedIndex)
		DCTIndex11(TargetRec1) = CStr(cboDayCloseTime(10).SelectedIndex)
		EOTIndex11(TargetRec1) = CStr(cboEndOpenTime(10).SelectedIndex)
		ECTIndex11(TargetRec1) = CStr(cboEndCloseTime(10).SelectedIndex)
		DataTable(1207, TargetRec1) = HourOf(cboDayOpenTime(10).SelectedIndex)
		DataTable(1208, TargetRec1) = HourOf(cboDayCloseTime(10).SelectedIndex)
		DataTable(1209, TargetRec1) = HourOf(cboEndOpenTime(10).SelectedIndex)
		DataTable(1210, TargetRec1) = HourOf(cboEndCloseTime(10).SelectedIndex)
		' Slot 11 starts at 1211 and closes the second block at 1221.
		DataTable(1211, TargetRec1) = txt1(11).Text
		DataTable(1212, TargetRec1) = txt2(11).Text
		DataTable(1213, TargetRec1) = CStr(cboGlass(11).SelectedIndex)
		DataTable(1214, TargetRec1) = CStr(cboKage(11).SelectedIndex)
		DataTable(1215, TargetRec1) = txt5(11).Text
		DataTable(1216, TargetRec1) = txt6(11).Text
		DataTable(1217, TargetRec1) = txt7(11).Text
		DOTIndex12(TargetRec1) = CStr(cboDayOpenTime(11).SelectedIndex)
		DCTIndex12(TargetRec1) = CStr(cboDayCloseTime(11).SelectedIndex)
		EOTIndex12(TargetRec1) = CStr(cboEndOpenTime(11).SelectedIndex)
		ECTIndex12(TargetRec1) = CStr(cboEndCloseTime(11).SelectedIndex)
		DataTable(1218, TargetRec1) = HourOf(cboDayOpenTime(11).SelectedIndex)
		DataTable(1219, TargetRec1) = HourOf(cboDayCloseTime(11).SelectedIndex)
		DataTable(1220, TargetRec1) = HourOf(cboEndOpenTime(11).SelectedIndex)
		DataTable(1221, TargetRec1) = HourOf(cboEndCloseTime(11).SelectedIndex)
		' Text1 is the one single field. It sits outside both slot blocks, in row 1089.
		DataTable(1089, TargetRec1) = Text1.Text
	End Sub

	'ガラスデータ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' Saving has to come before Close, because SetGlassData reads every value from this form's
		' controls.
		Call SetGlassData()
		Me.Close()
		' frmKakuData comes back into view through its default instance.
		frmKakuData.Show()
		' lblOK(5) is switched on to show that glass data was saved for this space. The cancel
		' path below leaves the label as it was.
		frmKakuData.lblOK(5).Visible = True
	End Sub

	'ガラスデータ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' Nothing is written on this path. DataTable and the index arrays keep what they held
		' before the form opened, and any edits made on screen are dropped.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
