Option Strict Off
Option Explicit On
''' <summary>
''' フィルム貼付ガラス editor of the space TargetRec1, opened from frmKakuData, which loads it with GetFilmGlassData.
''' </summary>
Partial Friend Class frmFilmGlass

	Private Sub frmFilmGlass_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		TimeItems(Me.cboHeijituOpen, Me.cboHeijituClose, Me.cboSyumatuOpen, Me.cboSyumatuClose)
		KageItems(Me.cboKage)
		NumberItems(Me.cboGlass)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetFilmGlassData reads.
	''' </summary>
	Sub SetFilmGlassData()
		DataTable(3441, TargetRec1) = txt1(0).Text
		DataTable(3442, TargetRec1) = txt2(0).Text
		DataTable(3443, TargetRec1) = cboGlass(0).SelectedIndex
		DataTable(3444, TargetRec1) = cboKage(0).SelectedIndex
		DataTable(3445, TargetRec1) = txt5(0).Text
		DataTable(3446, TargetRec1) = txt6(0).Text
		DataTable(3447, TargetRec1) = txt7(0).Text
		DataTable(3448, TargetRec1) = txt8(0).Text
		DataTable(3449, TargetRec1) = txt9(0).Text
		DataTable(3450, TargetRec1) = txt10(0).Text
		DataTable(3451, TargetRec1) = txt11(0).Text
		DataTable(3452, TargetRec1) = txt12(0).Text
		DataTable(3453, TargetRec1) = txt13(0).Text
		FDOTIndex1(TargetRec1) = CStr(cboHeijituOpen(0).SelectedIndex)
		FDCTIndex1(TargetRec1) = CStr(cboHeijituClose(0).SelectedIndex)
		FEOTIndex1(TargetRec1) = CStr(cboSyumatuOpen(0).SelectedIndex)
		FECTIndex1(TargetRec1) = CStr(cboSyumatuClose(0).SelectedIndex)
		DataTable(3454, TargetRec1) = HourOf(cboHeijituOpen(0).SelectedIndex)
		DataTable(3455, TargetRec1) = HourOf(cboHeijituClose(0).SelectedIndex)
		DataTable(3456, TargetRec1) = HourOf(cboSyumatuOpen(0).SelectedIndex)
		DataTable(3457, TargetRec1) = HourOf(cboSyumatuClose(0).SelectedIndex)
		DataTable(3458, TargetRec1) = txt1(1).Text
		DataTable(3459, TargetRec1) = txt2(1).Text
		DataTable(3460, TargetRec1) = cboGlass(1).SelectedIndex
		DataTable(3461, TargetRec1) = cboKage(1).SelectedIndex
		DataTable(3462, TargetRec1) = txt5(1).Text
		DataTable(3463, TargetRec1) = txt6(1).Text
		DataTable(3464, TargetRec1) = txt7(1).Text
		DataTable(3465, TargetRec1) = txt8(1).Text
		DataTable(3466, TargetRec1) = txt9(1).Text
		DataTable(3467, TargetRec1) = txt10(1).Text
		DataTable(3468, TargetRec1) = txt11(1).Text
		DataTable(3469, TargetRec1) = txt12(1).Text
		DataTable(3470, TargetRec1) = txt13(1).Text
		FDOTIndex2(TargetRec1) = CStr(cboHeijituOpen(1).SelectedIndex)
		FDCTIndex2(TargetRec1) = CStr(cboHeijituClose(1).SelectedIndex)
		FEOTIndex2(TargetRec1) = CStr(cboSyumatuOpen(1).SelectedIndex)
		FECTIndex2(TargetRec1) = CStr(cboSyumatuClose(1).SelectedIndex)
		DataTable(3471, TargetRec1) = HourOf(cboHeijituOpen(1).SelectedIndex)
		DataTable(3472, TargetRec1) = HourOf(cboHeijituClose(1).SelectedIndex)
		DataTable(3473, TargetRec1) = HourOf(cboSyumatuOpen(1).SelectedIndex)
		DataTable(3474, TargetRec1) = HourOf(cboSyumatuClose(1).SelectedIndex)
		DataTable(3475, TargetRec1) = txt1(2).Text
		DataTable(3476, TargetRec1) = txt2(2).Text
		DataTable(3477, TargetRec1) = cboGlass(2).SelectedIndex
		DataTable(3478, TargetRec1) = cboKage(2).SelectedIndex
		DataTable(3479, TargetRec1) = txt5(2).Text
		DataTable(3480, TargetRec1) = txt6(2).Text
		DataTable(3481, TargetRec1) = txt7(2).Text
		DataTable(3482, TargetRec1) = txt8(2).Text
		DataTable(3483, TargetRec1) = txt9(2).Text
		DataTable(3484, TargetRec1) = txt10(2).Text
		DataTable(3485, TargetRec1) = txt11(2).Text
		DataTable(3486, TargetRec1) = txt12(2).Text
		DataTable(3487, TargetRec1) = txt13(2).Text
		FDOTIndex3(TargetRec1) = CStr(cboHeijituOpen(2).SelectedIndex)
		FDCTIndex3(TargetRec1) = CStr(cboHeijituClose(2).SelectedIndex)
		FEOTIndex3(TargetRec1) = CStr(cboSyumatuOpen(2).SelectedIndex)
		FECTIndex3(TargetRec1) = CStr(cboSyumatuClose(2).SelectedIndex)
		DataTable(3488, TargetRec1) = HourOf(cboHeijituOpen(2).SelectedIndex)
		DataTable(3489, TargetRec1) = HourOf(cboHeijituClose(2).SelectedIndex)
		DataTable(3490, TargetRec1) = HourOf(cboSyumatuOpen(2).SelectedIndex)
		DataTable(3491, TargetRec1) = HourOf(cboSyumatuClose(2).SelectedIndex)
		DataTable(3492, TargetRec1) = txt1(3).Text
		DataTable(3493, TargetRec1) = txt2(3).Text
		DataTable(3494, TargetRec1) = cboGlass(3).SelectedIndex
		DataTable(3495, TargetRec1) = cboKage(3).SelectedIndex
		DataTable(3496, TargetRec1) = txt5(3).Text
		DataTable(3497, TargetRec1) = txt6(3).Text
		DataTable(3498, TargetRec1) = txt7(3).Text
		DataTable(3499, TargetRec1) = txt8(3).Text
		DataTable(3500, TargetRec1) = txt9(3).Text
		DataTable(3501, TargetRec1) = txt10(3).Text
		DataTable(3502, TargetRec1) = txt11(3).Text
		DataTable(3503, TargetRec1) = txt12(3).Text
		DataTable(3504, TargetRec1) = txt13(3).Text
		FDOTIndex4(TargetRec1) = CStr(cboHeijituOpen(3).SelectedIndex)
		FDCTIndex4(TargetRec1) = CStr(cboHeijituClose(3).SelectedIndex)
		FEOTIndex4(TargetRec1) = CStr(cboSyumatuOpen(3).SelectedIndex)
		FECTIndex4(TargetRec1) = CStr(cboSyumatuClose(3).SelectedIndex)
		DataTable(3505, TargetRec1) = HourOf(cboHeijituOpen(3).SelectedIndex)
		DataTable(3506, TargetRec1) = HourOf(cboHeijituClose(3).SelectedIndex)
		DataTable(3507, TargetRec1) = HourOf(cboSyumatuOpen(3).SelectedIndex)
		DataTable(3508, TargetRec1) = HourOf(cboSyumatuClose(3).SelectedIndex)
		DataTable(3509, TargetRec1) = txt1(4).Text
		DataTable(3510, TargetRec1) = txt2(4).Text
		DataTable(3511, TargetRec1) = cboGlass(4).SelectedIndex
		DataTable(3512, TargetRec1) = cboKage(4).SelectedIndex
		DataTable(3513, TargetRec1) = txt5(4).Text
		DataTable(3514, TargetRec1) = txt6(4).Text
		DataTable(3515, TargetRec1) = txt7(4).Text
		DataTable(3516, TargetRec1) = txt8(4).Text
		DataTable(3517, TargetRec1) = txt9(4).Text
		DataTable(3518, TargetRec1) = txt10(4).Text
		DataTable(3519, TargetRec1) = txt11(4).Text
		DataTable(3520, TargetRec1) = txt12(4).Text
		DataTable(3521, TargetRec1) = txt13(4).Text
		FDOTIndex5(TargetRec1) = CStr(cboHeijituOpen(4).SelectedIndex)
		FDCTIndex5(TargetRec1) = CStr(cboHeijituClose(4).SelectedIndex)
		FEOTIndex5(TargetRec1) = CStr(cboSyumatuOpen(4).SelectedIndex)
		FECTIndex5(TargetRec1) = CStr(cboSyumatuClose(4).SelectedIndex)
		DataTable(3522, TargetRec1) = HourOf(cboHeijituOpen(4).SelectedIndex)
		DataTable(3523, TargetRec1) = HourOf(cboHeijituClose(4).SelectedIndex)
		DataTable(3524, TargetRec1) = HourOf(cboSyumatuOpen(4).SelectedIndex)
		DataTable(3525, TargetRec1) = HourOf(cboSyumatuClose(4).SelectedIndex)
		DataTable(3526, TargetRec1) = txt1(5).Text
		DataTable(3527, TargetRec1) = txt2(5).Text
		DataTable(3528, TargetRec1) = cboGlass(5).SelectedIndex
		DataTable(3529, TargetRec1) = cboKage(5).SelectedIndex
		DataTable(3530, TargetRec1) = txt5(5).Text
		DataTable(3531, TargetRec1) = txt6(5).Text
		DataTable(3532, TargetRec1) = txt7(5).Text
		DataTable(3533, TargetRec1) = txt8(5).Text
		DataTable(3534, TargetRec1) = txt9(5).Text
		DataTable(3535, TargetRec1) = txt10(5).Text
		DataTable(3536, TargetRec1) = txt11(5).Text
		DataTable(3537, TargetRec1) = txt12(5).Text
		DataTable(3538, TargetRec1) = txt13(5).Text
		FDOTIndex6(TargetRec1) = CStr(cboHeijituOpen(5).SelectedIndex)
		FDCTIndex6(TargetRec1) = CStr(cboHeijituClose(5).SelectedIndex)
		FEOTIndex6(TargetRec1) = CStr(cboSyumatuOpen(5).SelectedIndex)
		FECTIndex6(TargetRec1) = CStr(cboSyumatuClose(5).SelectedIndex)
		DataTable(3539, TargetRec1) = HourOf(cboHeijituOpen(5).SelectedIndex)
		DataTable(3540, TargetRec1) = HourOf(cboHeijituClose(5).SelectedIndex)
		DataTable(3541, TargetRec1) = HourOf(cboSyumatuOpen(5).SelectedIndex)
		DataTable(3542, TargetRec1) = HourOf(cboSyumatuClose(5).SelectedIndex)
		DataTable(3543, TargetRec1) = txt1(6).Text
		DataTable(3544, TargetRec1) = txt2(6).Text
		DataTable(3545, TargetRec1) = cboGlass(6).SelectedIndex
		DataTable(3546, TargetRec1) = cboKage(6).SelectedIndex
		DataTable(3547, TargetRec1) = txt5(6).Text
		DataTable(3548, TargetRec1) = txt6(6).Text
		DataTable(3549, TargetRec1) = txt7(6).Text
		DataTable(3550, TargetRec1) = txt8(6).Text
		DataTable(3551, TargetRec1) = txt9(6).Text
		DataTable(3552, TargetRec1) = txt10(6).Text
		DataTable(3553, TargetRec1) = txt11(6).Text
		DataTable(3554, TargetRec1) = txt12(6).Text
		DataTable(3555, TargetRec1) = txt13(6).Text
		FDOTIndex7(TargetRec1) = CStr(cboHeijituOpen(6).SelectedIndex)
		FDCTIndex7(TargetRec1) = CStr(cboHeijituClose(6).SelectedIndex)
		FEOTIndex7(TargetRec1) = CStr(cboSyumatuOpen(6).SelectedIndex)
		FECTIndex7(TargetRec1) = CStr(cboSyumatuClose(6).SelectedIndex)
		DataTable(3556, TargetRec1) = HourOf(cboHeijituOpen(6).SelectedIndex)
		DataTable(3557, TargetRec1) = HourOf(cboHeijituClose(6).SelectedIndex)
		DataTable(3558, TargetRec1) = HourOf(cboSyumatuOpen(6).SelectedIndex)
		DataTable(3559, TargetRec1) = HourOf(cboSyumatuClose(6).SelectedIndex)
		DataTable(3560, TargetRec1) = txt1(7).Text
		DataTable(3561, TargetRec1) = txt2(7).Text
		DataTable(3562, TargetRec1) = cboGlass(7).SelectedIndex
		DataTable(3563, TargetRec1) = cboKage(7).SelectedIndex
		DataTable(3564, TargetRec1) = txt5(7).Text
		DataTable(3565, TargetRec1) = txt6(7).Text
		DataTable(3566, TargetRec1) = txt7(7).Text
		DataTable(3567, TargetRec1) = txt8(7).Text
		DataTable(3568, TargetRec1) = txt9(7).Text
		DataTable(3569, TargetRec1) = txt10(7).Text
		DataTable(3570, TargetRec1) = txt11(7).Text
		DataTable(3571, TargetRec1) = txt12(7).Text
		DataTable(3572, TargetRec1) = txt13(7).Text
		FDOTIndex8(TargetRec1) = CStr(cboHeijituOpen(7).SelectedIndex)
		FDCTIndex8(TargetRec1) = CStr(cboHeijituClose(7).SelectedIndex)
		FEOTIndex8(TargetRec1) = CStr(cboSyumatuOpen(7).SelectedIndex)
		FECTIndex8(TargetRec1) = CStr(cboSyumatuClose(7).SelectedIndex)
		DataTable(3573, TargetRec1) = HourOf(cboHeijituOpen(7).SelectedIndex)
		DataTable(3574, TargetRec1) = HourOf(cboHeijituClose(7).SelectedIndex)
		DataTable(3575, TargetRec1) = HourOf(cboSyumatuOpen(7).SelectedIndex)
		DataTable(3576, TargetRec1) = HourOf(cboSyumatuClose(7).SelectedIndex)
		DataTable(3577, TargetRec1) = txt1(8).Text
		DataTable(3578, TargetRec1) = txt2(8).Text
		DataTable(3579, TargetRec1) = cboGlass(8).SelectedIndex
		DataTable(3580, TargetRec1) = cboKage(8).SelectedIndex
		DataTable(3581, TargetRec1) = txt5(8).Text
		DataTable(3582, TargetRec1) = txt6(8).Text
		DataTable(3583, TargetRec1) = txt7(8).Text
		DataTable(3584, TargetRec1) = txt8(8).Text
		DataTable(3585, TargetRec1) = txt9(8).Text
		DataTable(3586, TargetRec1) = txt10(8).Text
		DataTable(3587, TargetRec1) = txt11(8).Text
		DataTable(3588, TargetRec1) = txt12(8).Text
		DataTable(3589, TargetRec1) = txt13(8).Text
		FDOTIndex9(TargetRec1) = CStr(cboHeijituOpen(8).SelectedIndex)
		FDCTIndex9(TargetRec1) = CStr(cboHeijituClose(8).SelectedIndex)
		FEOTIndex9(TargetRec1) = CStr(cboSyumatuOpen(8).SelectedIndex)
		FECTIndex9(TargetRec1) = CStr(cboSyumatuClose(8).SelectedIndex)
		DataTable(3590, TargetRec1) = HourOf(cboHeijituOpen(8).SelectedIndex)
		DataTable(3591, TargetRec1) = HourOf(cboHeijituClose(8).SelectedIndex)
		DataTable(3592, TargetRec1) = HourOf(cboSyumatuOpen(8).SelectedIndex)
		DataTable(3593, TargetRec1) = HourOf(cboSyumatuClose(8).SelectedIndex)
		DataTable(3594, TargetRec1) = txt1(9).Text
		DataTable(3595, TargetRec1) = txt2(9).Text
		DataTable(3596, TargetRec1) = cboGlass(9).SelectedIndex
		DataTable(3597, TargetRec1) = cboKage(9).SelectedIndex
		DataTable(3598, TargetRec1) = txt5(9).Text
		DataTable(3599, TargetRec1) = txt6(9).Text
		DataTable(3600, TargetRec1) = txt7(9).Text
		DataTable(3601, TargetRec1) = txt8(9).Text
		DataTable(3602, TargetRec1) = txt9(9).Text
		DataTable(3603, TargetRec1) = txt10(9).Text
		DataTable(3604, TargetRec1) = txt11(9).Text
		DataTable(3605, TargetRec1) = txt12(9).Text
		DataTable(3606, TargetRec1) = txt13(9).Text
		FDOTIndex10(TargetRec1) = CStr(cboHeijituOpen(9).SelectedIndex)
		FDCTIndex10(TargetRec1) = CStr(cboHeijituClose(9).SelectedIndex)
		FEOTIndex10(TargetRec1) = CStr(cboSyumatuOpen(9).SelectedIndex)
		FECTIndex10(TargetRec1) = CStr(cboSyumatuClose(9).SelectedIndex)
		DataTable(3607, TargetRec1) = HourOf(cboHeijituOpen(9).SelectedIndex)
		DataTable(3608, TargetRec1) = HourOf(cboHeijituClose(9).SelectedIndex)
		DataTable(3609, TargetRec1) = HourOf(cboSyumatuOpen(9).SelectedIndex)
		DataTable(3610, TargetRec1) = HourOf(cboSyumatuClose(9).SelectedIndex)
		DataTable(3611, TargetRec1) = txt1(10).Text
		DataTable(3612, TargetRec1) = txt2(10).Text
		DataTable(3613, TargetRec1) = cboGlass(10).SelectedIndex
		DataTable(3614, TargetRec1) = cboKage(10).SelectedIndex
		DataTable(3615, TargetRec1) = txt5(10).Text
		DataTable(3616, TargetRec1) = txt6(10).Text
		DataTable(3617, TargetRec1) = txt7(10).Text
		DataTable(3618, TargetRec1) = txt8(10).Text
		DataTable(3619, TargetRec1) = txt9(10).Text
		DataTable(3620, TargetRec1) = txt10(10).Text
		DataTable(3621, TargetRec1) = txt11(10).Text
		DataTable(3622, TargetRec1) = txt12(10).Text
		DataTable(3623, TargetRec1) = txt13(10).Text
		FDOTIndex11(TargetRec1) = CStr(cboHeijituOpen(10).SelectedIndex)
		FDCTIndex11(TargetRec1) = CStr(cboHeijituClose(10).SelectedIndex)
		FEOTIndex11(TargetRec1) = CStr(cboSyumatuOpen(10).SelectedIndex)
		FECTIndex11(TargetRec1) = CStr(cboSyumatuClose(10).SelectedIndex)
		DataTable(3624, TargetRec1) = HourOf(cboHeijituOpen(10).SelectedIndex)
		DataTable(3625, TargetRec1) = HourOf(cboHeijituClose(10).SelectedIndex)
		DataTable(3626, TargetRec1) = HourOf(cboSyumatuOpen(10).SelectedIndex)
		DataTable(3627, TargetRec1) = HourOf(cboSyumatuClose(10).SelectedIndex)
		DataTable(3628, TargetRec1) = txt1(11).Text
		DataTable(3629, TargetRec1) = txt2(11).Text
		DataTable(3630, TargetRec1) = cboGlass(11).SelectedIndex
		DataTable(3631, TargetRec1) = cboKage(11).SelectedIndex
		DataTable(3632, TargetRec1) = txt5(11).Text
		DataTable(3633, TargetRec1) = txt6(11).Text
		DataTable(3634, TargetRec1) = txt7(11).Text
		DataTable(3635, TargetRec1) = txt8(11).Text
		DataTable(3636, TargetRec1) = txt9(11).Text
		DataTable(3637, TargetRec1) = txt10(11).Text
		DataTable(3638, TargetRec1) = txt11(11).Text
		DataTable(3639, TargetRec1) = txt12(11).Text
		DataTable(3640, TargetRec1) = txt13(11).Text
		FDOTIndex12(TargetRec1) = CStr(cboHeijituOpen(11).SelectedIndex)
		FDCTIndex12(TargetRec1) = CStr(cboHeijituClose(11).SelectedIndex)
		FEOTIndex12(TargetRec1) = CStr(cboSyumatuOpen(11).SelectedIndex)
		FECTIndex12(TargetRec1) = CStr(cboSyumatuClose(11).SelectedIndex)
		DataTable(3641, TargetRec1) = HourOf(cboHeijituOpen(11).SelectedIndex)
		DataTable(3642, TargetRec1) = HourOf(cboHeijituClose(11).SelectedIndex)
		DataTable(3643, TargetRec1) = HourOf(cboSyumatuOpen(11).SelectedIndex)
		DataTable(3644, TargetRec1) = HourOf(cboSyumatuClose(11).SelectedIndex)
		DataTable(3645, TargetRec1) = txtKazu.Text
	End Sub

	'フィルム貼付ガラスデータ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Call SetFilmGlassData()
		Me.Close()
		frmKakuData.Show()
		frmKakuData.lblOK(32).Visible = True
	End Sub

	'フィルム貼付ガラスデータ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
