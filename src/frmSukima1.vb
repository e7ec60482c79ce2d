Option Strict Off
Option Explicit On
''' <summary>
''' 隙間風（サッシ定数） editor of the space TargetRec1, opened from frmKakuData, which loads it with GetSukima1Data.
''' </summary>
Partial Friend Class frmSukima1

	''' <summary>
	''' Writes every field back to the rows and index arrays GetSukima1Data reads.
	''' </summary>
	Sub SetSukima1Data()
		' Each of the five rows takes eight columns, starting at 640 + 8 * row, in the order txt1,
		' txt2, txt5, txt6, txt7, txt8, txt9, txt10. For example, row 2 fills columns 656 to 663,
		' the same block that Sukima1 in frmTiiki2 fills for the third record it reads.
		DataTable(640, TargetRec1) = txt1(0).Text
		DataTable(641, TargetRec1) = txt2(0).Text
		DataTable(642, TargetRec1) = txt5(0).Text
		DataTable(643, TargetRec1) = txt6(0).Text
		DataTable(644, TargetRec1) = txt7(0).Text
		DataTable(645, TargetRec1) = txt8(0).Text
		DataTable(646, TargetRec1) = txt9(0).Text
		DataTable(647, TargetRec1) = txt10(0).Text
		DataTable(648, TargetRec1) = txt1(1).Text
		DataTable(649, TargetRec1) = txt2(1).Text
		DataTable(650, TargetRec1) = txt5(1).Text
		DataTable(651, TargetRec1) = txt6(1).Text
		DataTable(652, TargetRec1) = txt7(1).Text
		DataTable(653, TargetRec1) = txt8(1).Text
		DataTable(654, TargetRec1) = txt9(1).Text
		DataTable(655, TargetRec1) = txt10(1).Text
		DataTable(656, TargetRec1) = txt1(2).Text
		DataTable(657, TargetRec1) = txt2(2).Text
		DataTable(658, TargetRec1) = txt5(2).Text
		DataTable(659, TargetRec1) = txt6(2).Text
		DataTable(660, TargetRec1) = txt7(2).Text
		DataTable(661, TargetRec1) = txt8(2).Text
		DataTable(662, TargetRec1) = txt9(2).Text
		DataTable(663, TargetRec1) = txt10(2).Text
		DataTable(664, TargetRec1) = txt1(3).Text
		DataTable(665, TargetRec1) = txt2(3).Text
		DataTable(666, TargetRec1) = txt5(3).Text
		DataTable(667, TargetRec1) = txt6(3).Text
		DataTable(668, TargetRec1) = txt7(3).Text
		DataTable(669, TargetRec1) = txt8(3).Text
		DataTable(670, TargetRec1) = txt9(3).Text
		DataTable(671, TargetRec1) = txt10(3).Text
		DataTable(672, TargetRec1) = txt1(4).Text
		DataTable(673, TargetRec1) = txt2(4).Text
		DataTable(674, TargetRec1) = txt5(4).Text
		DataTable(675, TargetRec1) = txt6(4).Text
		DataTable(676, TargetRec1) = txt7(4).Text
		DataTable(677, TargetRec1) = txt8(4).Text
		DataTable(678, TargetRec1) = txt9(4).Text
		DataTable(679, TargetRec1) = txt10(4).Text
		' Text1 goes to column 1098, the column where Sukima1 in frmTiiki2 keeps its record count
		' for the space.
		DataTable(1098, TargetRec1) = Text1.Text
	End Sub

	'隙間風（サッシ定数）データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' The fields are written first. Then the form closes, frmKakuData is shown again and its
		' lblOK(12) is made visible.
		Call SetSukima1Data()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(12).Visible = True
	End Sub

	'隙間風（サッシ定数）データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' This path never calls SetSukima1Data, so DataTable keeps its earlier values and
		' lblOK(12) on frmKakuData is left as it was.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
