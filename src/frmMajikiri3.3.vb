Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri3
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Validates the eleven partition rows, then saves them and returns to the overview. On the
	''' first problem it warns and the form stays open.
	''' </summary>
	Public Sub Tyui11()
		
        ' This passes only when rows 0 to 10 each have all four fields non-empty and row 11 is
        ' entirely empty, so exactly eleven partitions are accepted. The test is a plain
        ' empty-string comparison, so a space or any non-numeric text counts as filled. Or does
        ' not short-circuit, so all 48 fields are read on every call, and each array must have an
        ' element at index 11.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt1(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt1(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt1(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt1(9).Text = "" Or txt4(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt1(10).Text = "" Or txt4(10).Text = "" Or txt5(10).Text = "" Or txt6(10).Text = "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
			
            'UPGRADE_WARNING: オブジェクト A の既定プロパティを解決できませんでした。ユーティリティを実行して配列コードの有無を確認してください。
            Dim A As Object
            ' A wholly empty eleventh row is treated as a wrong row count. It is checked before
            ' any single field, so a form with fewer rows gets only this general warning, with
            ' nothing focused, even if an earlier row also has gaps.
            If txt1(10).Text = "" And txt4(10).Text = "" And txt5(10).Text = "" And txt6(10).Text = "" Then
                ' MsgBox is modal, so the lines after it in each branch run only once the user
                ' dismisses the warning. Every branch uses the same exclamation icon and the title
                ' "LESCOM", so only the text tells the user which case was hit. This one says the
                ' count may be wrong.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                ' Text1 is cleared on every failure path, so a rejected check always leaves it
                ' empty.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' The circled numbers in messages are one-based: ① refers to index 0 and ⑪ to
                ' index 10.
                MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                ' Focus puts the cursor on the field that failed, so the user can type into it at
                ' once. This works because no failure path closes the form. Focus returns False
                ' without raising an error if the box cannot take focus, and that result is
                ' ignored here.
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                ' Within a row the fields are tested in a fixed order: txt1, txt4, txt5, then
                ' txt6. When several are blank, the user is told about the first one only and must
                ' retry to learn of the next. This message is for the adjacent space number.
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                ' txt5 is the area field. It is tested for emptiness only, the same as the other
                ' three fields.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                ' txt6 holds the heat transmission coefficient and is the last of the four fields.
                ' After it the chain moves on to the next index, so row ① is fully checked before
                ' row ② is looked at.
                MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt1(1).Text = "" Then
                ' Rows are scanned in ascending index order. For a form with gaps in rows ② and ⑤,
                ' the first attempt warns about and focuses row ②'s field. Row ⑤ is reported only
                ' on a later attempt, after row ②'s gap has been filled.
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                ' Each branch is the same four steps with a different message and target box.
                ' Changing the number of rows means adding or removing four such branches for each
                ' row. It also means moving both the long condition above and the wholly-empty-row
                ' test to the new last index, or a row could be accepted or rejected without a
                ' matching message.
                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(5).Focus()
            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(6).Focus()
            ElseIf txt6(6).Text = "" Then
                MsgBox("⑦の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(6).Focus()
            ElseIf txt1(7).Text = "" Then
                ' Each message pairs a circled row number with one of four field labels, and the
                ' same four labels repeat for all eleven rows. Rewording a label therefore has to
                ' be done in eleven places to keep the warnings consistent.
                MsgBox("⑧の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(7).Focus()
            ElseIf txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(7).Focus()
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(7).Focus()
            ElseIf txt6(7).Text = "" Then
                MsgBox("⑧の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(7).Focus()
            ElseIf txt1(8).Text = "" Then
                MsgBox("⑨の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(8).Focus()
            ElseIf txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(8).Focus()
            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(8).Focus()
            ElseIf txt6(8).Text = "" Then
                MsgBox("⑨の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(8).Focus()
            ElseIf txt1(9).Text = "" Then
                ' Rows ① to ⑩ have no special case. Each is checked field by field only, and the
                ' wholly-empty test applies to row ⑪ alone.
                MsgBox("⑩の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(9).Focus()
            ElseIf txt4(9).Text = "" Then
                MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(9).Focus()
            ElseIf txt5(9).Text = "" Then
                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(9).Focus()
            ElseIf txt6(9).Text = "" Then
                MsgBox("⑩の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt6(9).Focus()
            ElseIf txt1(10).Text = "" Then
                ' By this point row ⑪ cannot be wholly empty, since that case took the first
                ' branch. These four branches fire only for a partly filled last row, for example
                ' when its name and area are entered but its adjacent space number is not.
                MsgBox("⑪の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt1(10).Focus()
            ElseIf txt4(10).Text = "" Then
                MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt4(10).Focus()
            ElseIf txt5(10).Text = "" Then
                MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                txt5(10).Focus()
            ElseIf txt6(10).Text = "" Then
                MsgBox("⑪の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
                ' This is the last per-field test. If all 44 fields of indexes 0 to 10 are filled,
                ' control falls through to the Else below.
                txt6(10).Focus()
            Else
                ' Reaching here means indexes 0 to 10 are complete, so the outer test failed only
                ' because some field at index 11 holds text. The message says the count is wrong
                ' or that data was entered beyond the entered count. No box is focused, so the
                ' user has to find the stray entry in the twelfth row themselves.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                A = Val("")
                Text1.Text = ""
            End If
            
        Else
            
            ' Saving happens only after every check has passed, and before Close, while the form
            ' still holds the validated rows.
            SetMajikiri3Data()
			
			' Close does not leave the method, so the statements after it still run.
			' SetMajikiri3Data has already been called at this point, while all 48 boxes were
			' still on the form.
			Close()
			' Show is called before lblOK(11) is made visible. Both lines go through the same
			' frmKakuData reference, so the marker is set on the form that has just been
			' displayed. If validation fails, neither line runs and the marker keeps whatever
			' visibility it had.
			frmKakuData.Show()
			' The marker is set only on this success path, so the overview flags the section as
			' done only after the data has been saved.
			frmKakuData.lblOK(11).Visible = True
			
		End If
		
	End Sub
	
End Class
