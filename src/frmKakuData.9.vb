' Loads the record selected by TargetRec1 into the controls of frmKigu, copying stored values out
' and changing nothing in DataTable or the index arrays. The form holds twelve slots, numbered 0
' to 11. Each slot gets four text boxes filled from consecutive DataTable positions, plus combo
' selections copied from per-slot index arrays whose names end in the slot number plus one. Every
' value is read at the same TargetRec1, so that value must be set before the call and be in range
' for DataTable's second dimension and for every index array. One last field, Text1, is filled
' from a position outside the slot layout.
Option Strict Off
Option Explicit On
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Performs only assignments, with no checks and no loop, so the first failing assignment
	''' throws and leaves earlier slots filled and later ones untouched. Each combo assignment
	''' raises SelectedIndexChanged when the value differs from the current selection, and each Text
	''' assignment raises TextChanged, so any handlers on frmKigu run during the load in this order.
	''' </summary>
	Public Sub GetKiguData()
		
		' Slot k reads DataTable positions 963 + 8k through 966 + 8k into txt1, txt2, txt5 and
		' txt6. For slot 0 that is 963 to 966. The next four positions in each block of eight,
		' here 967 to 970, are not read by this method. Under Option Strict Off, any element that
		' is not already a String is converted implicitly when assigned to Text.
		frmKigu.txt1(0).Text = DataTable(963, TargetRec1)
		frmKigu.txt2(0).Text = DataTable(964, TargetRec1)
		frmKigu.txt5(0).Text = DataTable(965, TargetRec1)
		frmKigu.txt6(0).Text = DataTable(966, TargetRec1)
		' A stored index of -1 clears the combo's selection. Any value below -1, or at or above
		' the combo's item count, makes WinForms throw ArgumentOutOfRangeException. The item lists
		' therefore have to be filled before this method runs.
		frmKigu.cboKDayStartTime(0).SelectedIndex = KDSTIndex1(TargetRec1)
		frmKigu.cboKDayEndTime(0).SelectedIndex = KDETIndex1(TargetRec1)
		frmKigu.cboKEndStartTime(0).SelectedIndex = KESTIndex1(TargetRec1)
		frmKigu.cboKEndEndTime(0).SelectedIndex = KEETIndex1(TargetRec1)

		' Slot 0 also sets the Sat and Sun groups, four combos each, so this slot fills twelve
		' combos in total.
		frmKigu.cboKSatDayStartTime(0).SelectedIndex = KSatSTIndex1(TargetRec1)
		frmKigu.cboKSatDayEndTime(0).SelectedIndex = KSatETIndex1(TargetRec1)
		frmKigu.cboKSatEndStartTime(0).SelectedIndex = KSatESTIndex1(TargetRec1)
		frmKigu.cboKSatEndEndTime(0).SelectedIndex = KSatEETIndex1(TargetRec1)

		' The Sun group follows the same pattern as the Sat group, using the KSun arrays with
		' suffix 1.
		frmKigu.cboKSunDayStartTime(0).SelectedIndex = KSunSTIndex1(TargetRec1)
		frmKigu.cboKSunDayEndTime(0).SelectedIndex = KSunETIndex1(TargetRec1)
		frmKigu.cboKSunEndStartTime(0).SelectedIndex = KSunESTIndex1(TargetRec1)
		frmKigu.cboKSunEndEndTime(0).SelectedIndex = KSunEETIndex1(TargetRec1)
		
		' Slot 1 is offset by 8 from slot 0, so it reads positions 971 to 974 and the arrays
		' ending in 2.
		frmKigu.txt1(1).Text = DataTable(971, TargetRec1)
		frmKigu.txt2(1).Text = DataTable(972, TargetRec1)
		frmKigu.txt5(1).Text = DataTable(973, TargetRec1)
		frmKigu.txt6(1).Text = DataTable(974, TargetRec1)
		frmKigu.cboKDayStartTime(1).SelectedIndex = KDSTIndex2(TargetRec1)
		frmKigu.cboKDayEndTime(1).SelectedIndex = KDETIndex2(TargetRec1)
		frmKigu.cboKEndStartTime(1).SelectedIndex = KESTIndex2(TargetRec1)
		frmKigu.cboKEndEndTime(1).SelectedIndex = KEETIndex2(TargetRec1)

		frmKigu.cboKSatDayStartTime(1).SelectedIndex = KSatSTIndex2(TargetRec1)
		frmKigu.cboKSatDayEndTime(1).SelectedIndex = KSatETIndex2(TargetRec1)
		frmKigu.cboKSatEndStartTime(1).SelectedIndex = KSatESTIndex2(TargetRec1)
		frmKigu.cboKSatEndEndTime(1).SelectedIndex = KSatEETIndex2(TargetRec1)

		frmKigu.cboKSunDayStartTime(1).SelectedIndex = KSunSTIndex2(TargetRec1)
		frmKigu.cboKSunDayEndTime(1).SelectedIndex = KSunETIndex2(TargetRec1)
		frmKigu.cboKSunEndStartTime(1).SelectedIndex = KSunESTIndex2(TargetRec1)
		frmKigu.cboKSunEndEndTime(1).SelectedIndex = KSunEETIndex2(TargetRec1)

		' Slot 2 reads positions 979 to 982, which is 963 + 8×2, and uses the arrays ending in 3.
		frmKigu.txt1(2).Text = DataTable(979, TargetRec1)
		frmKigu.txt2(2).Text = DataTable(980, TargetRec1)
		frmKigu.txt5(2).Text = DataTable(981, TargetRec1)
		frmKigu.txt6(2).Text = DataTable(982, TargetRec1)
		frmKigu.cboKDayStartTime(2).SelectedIndex = KDSTIndex3(TargetRec1)
		frmKigu.cboKDayEndTime(2).SelectedIndex = KDETIndex3(TargetRec1)
		frmKigu.cboKEndStartTime(2).SelectedIndex = KESTIndex3(TargetRec1)
		frmKigu.cboKEndEndTime(2).SelectedIndex = KEETIndex3(TargetRec1)

		frmKigu.cboKSatDayStartTime(2).SelectedIndex = KSatSTIndex3(TargetRec1)
		frmKigu.cboKSatDayEndTime(2).SelectedIndex = KSatETIndex3(TargetRec1)
		frmKigu.cboKSatEndStartTime(2).SelectedIndex = KSatESTIndex3(TargetRec1)
		frmKigu.cboKSatEndEndTime(2).SelectedIndex = KSatEETIndex3(TargetRec1)

		frmKigu.cboKSunDayStartTime(2).SelectedIndex = KSunSTIndex3(TargetRec1)
		frmKigu.cboKSunDayEndTime(2).SelectedIndex = KSunETIndex3(TargetRec1)
		frmKigu.cboKSunEndStartTime(2).SelectedIndex = KSunESTIndex3(TargetRec1)
		frmKigu.cboKSunEndEndTime(2).SelectedIndex = KSunEETIndex3(TargetRec1)

		' Slot 3 reads positions 987 to 990 but sets only the four KDay and KEnd combos. Its Sat
		' and Sun combos are not assigned here and keep whatever selection they already had.
		frmKigu.txt1(3).Text = DataTable(987, TargetRec1)
		frmKigu.txt2(3).Text = DataTable(988, TargetRec1)
		frmKigu.txt5(3).Text = DataTable(989, TargetRec1)
		frmKigu.txt6(3).Text = DataTable(990, TargetRec1)
		frmKigu.cboKDayStartTime(3).SelectedIndex = KDSTIndex4(TargetRec1)
		frmKigu.cboKDayEndTime(3).SelectedIndex = KDETIndex4(TargetRec1)
		frmKigu.cboKEndStartTime(3).SelectedIndex = KESTIndex4(TargetRec1)
		frmKigu.cboKEndEndTime(3).SelectedIndex = KEETIndex4(TargetRec1)
		
		' Slot 4 reads positions 995 to 998, which is 963 + 8×4. It sets all twelve combos, using
		' the arrays ending in 5.
		frmKigu.txt1(4).Text = DataTable(995, TargetRec1)
		frmKigu.txt2(4).Text = DataTable(996, TargetRec1)
		frmKigu.txt5(4).Text = DataTable(997, TargetRec1)
		frmKigu.txt6(4).Text = DataTable(998, TargetRec1)
		frmKigu.cboKDayStartTime(4).SelectedIndex = KDSTIndex5(TargetRec1)
		frmKigu.cboKDayEndTime(4).SelectedIndex = KDETIndex5(TargetRec1)
		frmKigu.cboKEndStartTime(4).SelectedIndex = KESTIndex5(TargetRec1)
		frmKigu.cboKEndEndTime(4).SelectedIndex = KEETIndex5(TargetRec1)

		frmKigu.cboKSatDayStartTime(4).SelectedIndex = KSatSTIndex5(TargetRec1)
		frmKigu.cboKSatDayEndTime(4).SelectedIndex = KSatETIndex5(TargetRec1)
		frmKigu.cboKSatEndStartTime(4).SelectedIndex = KSatESTIndex5(TargetRec1)
		frmKigu.cboKSatEndEndTime(4).SelectedIndex = KSatEETIndex5(TargetRec1)

		frmKigu.cboKSunDayStartTime(4).SelectedIndex = KSunSTIndex5(TargetRec1)
		frmKigu.cboKSunDayEndTime(4).SelectedIndex = KSunETIndex5(TargetRec1)
		frmKigu.cboKSunEndStartTime(4).SelectedIndex = KSunESTIndex5(TargetRec1)
		frmKigu.cboKSunEndEndTime(4).SelectedIndex = KSunEETIndex5(TargetRec1)
		
		' Slot 5 reads positions 1003 to 1006 and sets all twelve combos from the arrays ending in
		' 6.
		frmKigu.txt1(5).Text = DataTable(1003, TargetRec1)
		frmKigu.txt2(5).Text = DataTable(1004, TargetRec1)
		frmKigu.txt5(5).Text = DataTable(1005, TargetRec1)
		frmKigu.txt6(5).Text = DataTable(1006, TargetRec1)
		frmKigu.cboKDayStartTime(5).SelectedIndex = KDSTIndex6(TargetRec1)
		frmKigu.cboKDayEndTime(5).SelectedIndex = KDETIndex6(TargetRec1)
		frmKigu.cboKEndStartTime(5).SelectedIndex = KESTIndex6(TargetRec1)
		frmKigu.cboKEndEndTime(5).SelectedIndex = KEETIndex6(TargetRec1)

		frmKigu.cboKSatDayStartTime(5).SelectedIndex = KSatSTIndex6(TargetRec1)
		frmKigu.cboKSatDayEndTime(5).SelectedIndex = KSatETIndex6(TargetRec1)
		frmKigu.cboKSatEndStartTime(5).SelectedIndex = KSatESTIndex6(TargetRec1)
		frmKigu.cboKSatEndEndTime(5).SelectedIndex = KSatEETIndex6(TargetRec1)

		frmKigu.cboKSunDayStartTime(5).SelectedIndex = KSunSTIndex6(TargetRec1)
		frmKigu.cboKSunDayEndTime(5).SelectedIndex = KSunETIndex6(TargetRec1)
		frmKigu.cboKSunEndStartTime(5).SelectedIndex = KSunESTIndex6(TargetRec1)
		frmKigu.cboKSunEndEndTime(5).SelectedIndex = KSunEETIndex6(TargetRec1)


		' Slot 6 reads positions 1011 to 1014. Like slot 3, it assigns only the four KDay and KEnd
		' combos, from the arrays ending in 7.
		frmKigu.txt1(6).Text = DataTable(1011, TargetRec1)
		frmKigu.txt2(6).Text = DataTable(1012, TargetRec1)
		frmKigu.txt5(6).Text = DataTable(1013, TargetRec1)
		frmKigu.txt6(6).Text = DataTable(1014, TargetRec1)
		frmKigu.cboKDayStartTime(6).SelectedIndex = KDSTIndex7(TargetRec1)
		frmKigu.cboKDayEndTime(6).SelectedIndex = KDETIndex7(TargetRec1)
		frmKigu.cboKEndStartTime(6).SelectedIndex = KESTIndex7(TargetRec1)
		frmKigu.cboKEndEndTime(6).SelectedIndex = KEETIndex7(TargetRec1)

		' Slot 7 reads positions 1019 to 1022 and sets all twelve combos from the arrays ending in
		' 8.
		frmKigu.txt1(7).Text = DataTable(1019, TargetRec1)
		frmKigu.txt2(7).Text = DataTable(1020, TargetRec1)
		frmKigu.txt5(7).Text = DataTable(1021, TargetRec1)
		frmKigu.txt6(7).Text = DataTable(1022, TargetRec1)
		frmKigu.cboKDayStartTime(7).SelectedIndex = KDSTIndex8(TargetRec1)
		frmKigu.cboKDayEndTime(7).SelectedIndex = KDETIndex8(TargetRec1)
		frmKigu.cboKEndStartTime(7).SelectedIndex = KESTIndex8(TargetRec1)
		frmKigu.cboKEndEndTime(7).SelectedIndex = KEETIndex8(TargetRec1)

		frmKigu.cboKSatDayStartTime(7).SelectedIndex = KSatSTIndex8(TargetRec1)
		frmKigu.cboKSatDayEndTime(7).SelectedIndex = KSatETIndex8(TargetRec1)
		frmKigu.cboKSatEndStartTime(7).SelectedIndex = KSatESTIndex8(TargetRec1)
		frmKigu.cboKSatEndEndTime(7).SelectedIndex = KSatEETIndex8(TargetRec1)

		frmKigu.cboKSunDayStartTime(7).SelectedIndex = KSunSTIndex8(TargetRec1)
		frmKigu.cboKSunDayEndTime(7).SelectedIndex = KSunETIndex8(TargetRec1)
		frmKigu.cboKSunEndStartTime(7).SelectedIndex = KSunESTIndex8(TargetRec1)
		frmKigu.cboKSunEndEndTime(7).SelectedIndex = KSunEETIndex8(TargetRec1)

		' Slot 8 reads positions 1027 to 1030. It is the third slot that sets only the KDay and
		' KEnd combos, using the arrays ending in 9.
		frmKigu.txt1(8).Text = DataTable(1027, TargetRec1)
		frmKigu.txt2(8).Text = DataTable(1028, TargetRec1)
		frmKigu.txt5(8).Text = DataTable(1029, TargetRec1)
		frmKigu.txt6(8).Text = DataTable(1030, TargetRec1)
		frmKigu.cboKDayStartTime(8).SelectedIndex = KDSTIndex9(TargetRec1)
		frmKigu.cboKDayEndTime(8).SelectedIndex = KDETIndex9(TargetRec1)
		frmKigu.cboKEndStartTime(8).SelectedIndex = KESTIndex9(TargetRec1)
		frmKigu.cboKEndEndTime(8).SelectedIndex = KEETIndex9(TargetRec1)

		' Slot 9 reads positions 1035 to 1038. It sets all twelve combos from the arrays ending in
		' 10; the suffix is always the slot number plus one.
		frmKigu.txt1(9).Text = DataTable(1035, TargetRec1)
		frmKigu.txt2(9).Text = DataTable(1036, TargetRec1)
		frmKigu.txt5(9).Text = DataTable(1037, TargetRec1)
		frmKigu.txt6(9).Text = DataTable(1038, TargetRec1)
		frmKigu.cboKDayStartTime(9).SelectedIndex = KDSTIndex10(TargetRec1)
		frmKigu.cboKDayEndTime(9).SelectedIndex = KDETIndex10(TargetRec1)
		frmKigu.cboKEndStartTime(9).SelectedIndex = KESTIndex10(TargetRec1)
		frmKigu.cboKEndEndTime(9).SelectedIndex = KEETIndex10(TargetRec1)

		frmKigu.cboKSatDayStartTime(9).SelectedIndex = KSatSTIndex10(TargetRec1)
		frmKigu.cboKSatDayEndTime(9).SelectedIndex = KSatETIndex10(TargetRec1)
		frmKigu.cboKSatEndStartTime(9).SelectedIndex = KSatESTIndex10(TargetRec1)
		frmKigu.cboKSatEndEndTime(9).SelectedIndex = KSatEETIndex10(TargetRec1)

		frmKigu.cboKSunDayStartTime(9).SelectedIndex = KSunSTIndex10(TargetRec1)
		frmKigu.cboKSunDayEndTime(9).SelectedIndex = KSunETIndex10(TargetRec1)
		frmKigu.cboKSunEndStartTime(9).SelectedIndex = KSunESTIndex10(TargetRec1)
		frmKigu.cboKSunEndEndTime(9).SelectedIndex = KSunEETIndex10(TargetRec1)

		' Slot 10 reads positions 1043 to 1046 and sets all twelve combos from the arrays ending
		' in 11.
		frmKigu.txt1(10).Text = DataTable(1043, TargetRec1)
		frmKigu.txt2(10).Text = DataTable(1044, TargetRec1)
		frmKigu.txt5(10).Text = DataTable(1045, TargetRec1)
		frmKigu.txt6(10).Text = DataTable(1046, TargetRec1)
		frmKigu.cboKDayStartTime(10).SelectedIndex = KDSTIndex11(TargetRec1)
		frmKigu.cboKDayEndTime(10).SelectedIndex = KDETIndex11(TargetRec1)
		frmKigu.cboKEndStartTime(10).SelectedIndex = KESTIndex11(TargetRec1)
		frmKigu.cboKEndEndTime(10).SelectedIndex = KEETIndex11(TargetRec1)

		frmKigu.cboKSatDayStartTime(10).SelectedIndex = KSatSTIndex11(TargetRec1)
		frmKigu.cboKSatDayEndTime(10).SelectedIndex = KSatETIndex11(TargetRec1)
		frmKigu.cboKSatEndStartTime(10).SelectedIndex = KSatESTIndex11(TargetRec1)
		frmKigu.cboKSatEndEndTime(10).SelectedIndex = KSatEETIndex11(TargetRec1)

		frmKigu.cboKSunDayStartTime(10).SelectedIndex = KSunSTIndex11(TargetRec1)
		frmKigu.cboKSunDayEndTime(10).SelectedIndex = KSunETIndex11(TargetRec1)
		frmKigu.cboKSunEndStartTime(10).SelectedIndex = KSunESTIndex11(TargetRec1)
		frmKigu.cboKSunEndEndTime(10).SelectedIndex = KSunEETIndex11(TargetRec1)

		' Slot 11 is the last slot: 963 + 8×11 = 1051, so it reads positions 1051 to 1054 and uses
		' the arrays ending in 12. The control arrays need at least twelve elements, or the index
		' 11 fails.
		frmKigu.txt1(11).Text = DataTable(1051, TargetRec1)
		frmKigu.txt2(11).Text = DataTable(1052, TargetRec1)
		frmKigu.txt5(11).Text = DataTable(1053, TargetRec1)
		frmKigu.txt6(11).Text = DataTable(1054, TargetRec1)
		frmKigu.cboKDayStartTime(11).SelectedIndex = KDSTIndex12(TargetRec1)
		frmKigu.cboKDayEndTime(11).SelectedIndex = KDETIndex12(TargetRec1)
		frmKigu.cboKEndStartTime(11).SelectedIndex = KESTIndex12(TargetRec1)
		frmKigu.cboKEndEndTime(11).SelectedIndex = KEETIndex12(TargetRec1)

		frmKigu.cboKSatDayStartTime(11).SelectedIndex = KSatSTIndex12(TargetRec1)
		frmKigu.cboKSatDayEndTime(11).SelectedIndex = KSatETIndex12(TargetRec1)
		frmKigu.cboKSatEndStartTime(11).SelectedIndex = KSatESTIndex12(TargetRec1)
		frmKigu.cboKSatEndEndTime(11).SelectedIndex = KSatEETIndex12(TargetRec1)

		frmKigu.cboKSunDayStartTime(11).SelectedIndex = KSunSTIndex12(TargetRec1)
		frmKigu.cboKSunDayEndTime(11).SelectedIndex = KSunETIndex12(TargetRec1)
		frmKigu.cboKSunEndStartTime(11).SelectedIndex = KSunESTIndex12(TargetRec1)
		frmKigu.cboKSunEndEndTime(11).SelectedIndex = KSunEETIndex12(TargetRec1)

		' Text1 is a single control, not part of the slot arrays. Its position, 1103, lies past
		' the slot range, which ends at 1054, so adding slots under the stride of eight would
		' reach it at slot 17.
		frmKigu.Text1.Text = DataTable(1103, TargetRec1)

	End Sub
End Class
