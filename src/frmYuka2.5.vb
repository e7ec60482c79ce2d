' Checks the floor rows of this form before their data is saved, with one method for exactly two
' rows (Tyui2) and one for exactly three (Tyui3). Each row is the four controls at the same index
' of txt1 (floor name), cboHekitai (wall member), txt4 (adjacent space number) and txt5 (area),
' for indexes 0 to 11. The data passes only when every row up to the expected count is complete
' and every later row is blank. On success, SetYuka2Data runs, this form closes, and frmKakuData
' is shown with lblOK(7) made visible. On failure, a single warning names the first problem found,
' Text1 is cleared, and, where one field is to blame, that control gets focus.
Option Strict Off
Option Explicit On
Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

	'============================
	'項　目：メソッド　Tyui2
	'機　能：床データの入力チェック
	'============================
	Public Sub Tyui2()

		Dim v

		' The test is true when any field of rows 0–1 is blank or any field of rows 2–11 holds
		' text. So the Else branch runs only when rows 0 and 1 are full and rows 2–11 are empty.
		' For example, if rows 0 and 1 are full and txt5(3) holds "10", the test is true and the
		' final warning below is shown.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then

			' This check comes first: when all of row 1 is blank, only the general count warning
			' is shown, whatever the state of row 0, and no control gets focus.
			If txt1(1).Text = "" And cboHekitai(1).Text = "" And txt4(1).Text = "" And txt5(1).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
			ElseIf txt1(0).Text = "" Then
				MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt1(1).Text = "" Then
				MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then
				MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			Else
				' Reaching this branch means rows 0 and 1 are complete, so the failure comes from
				' text in some row between 2 and 11.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
			End If
		Else
			' SetYuka2Data is called before Me.Close, so it runs while this form's controls still
			' hold the entered values.
			Call SetYuka2Data()
			Me.Close()
			frmKakuData.Show()
			' This label is set only on the success path, so it appears only after a complete
			' two-row entry has passed the check.
			frmKakuData.lblOK(7).Visible = True
		End If


	End Sub

	'============================
	'項　目：メソッド　Tyui3
	'機　能：床データの入力チェック
	'============================
	Public Sub Tyui3()

		Dim v

		' This is the Tyui2 test moved up by one row: rows 0–2 must be full and rows 3–11 empty.
		' For example, if rows 0–2 are full and cboHekitai(5) has a selection, the test is true.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then

			' When all of row 2 is blank, as when only two rows were filled for a three-row check,
			' the general count warning is shown and nothing gets focus.
			If txt1(2).Text = "" And cboHekitai(2).Text = "" And txt4(2).Text = "" And txt5(2).Text = "" Then

				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""

			ElseIf txt1(0).Text = "" Then
				MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt1(0).Focus()
			ElseIf cboHekitai(0).Text = "" Then 
				MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
			ElseIf txt4(0).Text = "" Then
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt5(0).Focus()
			ElseIf txt1(1).Text = "" Then
				MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt1(1).Focus()
			ElseIf cboHekitai(1).Text = "" Then 
				MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
			ElseIf txt4(1).Text = "" Then 
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt4(1).Focus()
			ElseIf txt5(1).Text = "" Then 
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt5(1).Focus()
			ElseIf txt1(2).Text = "" Then
				' Row 2's fields are checked only after every field of rows 0 and 1, in the same
				' field order.
				MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt1(2).Focus()
			ElseIf cboHekitai(2).Text = "" Then
				MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
			ElseIf txt4(2).Text = "" Then
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt4(2).Focus()
			ElseIf txt5(2).Text = "" Then
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
				txt5(2).Focus()
			Else
				' Rows 0–2 are complete here, so the failure is text in some row between 3 and 11.
				MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
				v = Val("")
				Text1.Text = ""
			End If
		Else
			' This is the same success path as in Tyui2.
			Call SetYuka2Data()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK(7).Visible = True
		End If
	End Sub
End Class
