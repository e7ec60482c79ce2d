' Checks a fixed block of input rows before saving: rows 0 to 9 of the text box arrays txt1, txt4,
' txt5 and txt6 must all be filled, and rows 10 and 11 must be empty. Tyui10 makes this check on
' every call. If the check fails, it stops at the first problem, shows a warning box titled
' LESCOM, empties Text1 and, for a missing field, moves focus to the offending box. If the check
' passes, it calls SetMajikiri3Data, closes this form and opens frmKakuData with its label
' lblOK(11) made visible. The control arrays and Text1 belong to the rest of this partial class.
Option Strict Off
Option Explicit On

Partial Friend Class frmMajikiri3
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The large condition below is true when any box in rows 0 to 9 is blank or any box in rows 10
	''' or 11 holds text, so data is saved only when neither case applies.
	''' </summary>
	Public Sub Tyui10()
		'ＩＦ本文　ボタンＯＫ表示　入力されていたら処理

        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt1(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt1(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt1(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt1(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
			' Reached only when validation failed, and exactly one branch below reports a cause.
			' For example, if rows 0 to 9 are complete but txt5(10) holds "3", every blank test is
			' false, so the chain falls through to the final Else.
			Dim resetValue As Object

			' This test runs before the per-field tests. A wholly blank row 9, shown to the user
			' as ⑩, therefore gets only this general count warning with no focus change, even when
			' earlier rows also have gaps. A partly blank row 9 goes on to the detailed tests.
			If txt1(9).Text = "" And txt4(9).Text = "" And txt5(9).Text = "" And txt6(9).Text = "" Then
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				resetValue = Val("")
				' Every failure branch empties Text1, so a rejected attempt always leaves Text1
				' blank.
				Text1.Text = ""

			ElseIf txt1(0).Text = "" Then
				'①の薄い間仕切り名称が入力されていません
				MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				
				resetValue = Val("")
				Text1.Text = ""
				
				' Focus goes to the exact box named in the message. The tests run row by row, and
				' within a row in the order txt1, txt4, txt5, txt6, so each call reports only the
				' first gap found.
				txt1(0).Focus()
			ElseIf txt4(0).Text = "" Then 
				'①の隣接するスペースＮＯ．が入力されていません。
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				
				resetValue = Val("")
				Text1.Text = ""
				
				' The message identifies txt4 as the adjacent space number field for this row.
				txt4(0).Focus()
			ElseIf txt5(0).Text = "" Then 
				'①の面積が入力されていません。
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				
				resetValue = Val("")
				Text1.Text = ""
				
				' The message identifies txt5 as the area field for this row.
				txt5(0).Focus()
			ElseIf txt6(0).Text = "" Then 
				'①の熱貫流率が入力されていません。
				MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				
				resetValue = Val("")
				Text1.Text = ""
				
				' The message identifies txt6 as the heat transmission coefficient field, the last
				' field checked in each row.
				txt6(0).Focus()

            ElseIf txt1(1).Text = "" Then
                ' Array index 1 is shown to the user as ②. Throughout the chain the circled number
                ' is the index plus one, so txt1(1) is labelled ② and txt1(9) is labelled ⑩.
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt6(1).Focus()


            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                ' Row 2 is tested only after every box in rows 0 and 1 is known to be filled.
                txt1(2).Focus()

            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(2).Focus()

            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(2).Focus()

            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt6(2).Focus()

            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(3).Focus()

            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(3).Focus()

            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(3).Focus()

            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                ' Each row repeats the same four steps: message, clear Text1, then focus the blank
                ' box. Keep the row number in the message and the array index on the focus line in
                ' step when editing a branch.
                txt6(3).Focus()

            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(4).Focus()

            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(4).Focus()

            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(4).Focus()

            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt6(4).Focus()

            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(5).Focus()

            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(5).Focus()

            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(5).Focus()

            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                ' Focus stays on the first blank box of row 5 (⑥), even if later rows also have
                ' blanks.
                txt6(5).Focus()

            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(6).Focus()

            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(6).Focus()

            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(6).Focus()


            ElseIf txt6(6).Text = "" Then
                MsgBox("⑦の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt6(6).Focus()

            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(7).Focus()

            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(7).Focus()

            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(7).Focus()

            ElseIf txt6(7).Text = "" Then
                MsgBox("⑧の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                ' Last check for row 7 (⑧); a gap in row 8 is reported only once this row is
                ' complete.
                txt6(7).Focus()
            ElseIf txt1(8).Text = "" Then
                MsgBox("⑨の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(8).Focus()

            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(8).Focus()

            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(8).Focus()

            ElseIf txt6(8).Text = "" Then
                MsgBox("⑨の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt6(8).Focus()


            ElseIf txt1(9).Text = "" Then
                ' Row 9 reaches these tests only when it is partly filled, because the fully blank
                ' case was caught by the first branch.
                MsgBox("⑩の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt1(9).Focus()

            ElseIf txt4(9).Text = "" Then
                MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt4(9).Focus()

            ElseIf txt5(9).Text = "" Then
                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                txt5(9).Focus()

            ElseIf txt6(9).Text = "" Then
                MsgBox("⑩の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                resetValue = Val("")
                Text1.Text = ""

                ' After this branch, no box in rows 0 to 9 can be blank.
                txt6(9).Focus()

            Else
                ' Reached only when rows 0 to 9 are all filled, so the outer condition must have
                ' been triggered by text in row 10 or 11. No focus is set here, because the
                ' offending box is not identified.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                resetValue = Val("")
                Text1.Text = ""
			End If
        Else
            'ここにデータを保存する処理
            SetMajikiri3Data()    'データ保存
            ' The data has already been saved by SetMajikiri3Data at this point. Close does not
            ' end this method, so the following lines still run and hand the user over to
            ' frmKakuData.
            Me.Close()
            ' Opens the default instance of frmKakuData, so no new form object is created here.
            frmKakuData.Show()
            ' lblOK(11) is made visible only on this success path, after the save and the form
            ' switch.
            frmKakuData.lblOK(11).Visible = True

        End If
	End Sub
End Class
