' Checks the partition rows of this form for the case where exactly two rows (Tyui2) or exactly
' three rows (Tyui3) should be filled. Each row is the same index across txt1, cboHekitai, txt4
' and txt5: name, wall part, adjacent space number and area. A single combined condition first
' decides whether anything is wrong. If so, nested checks pick one message, move focus to the
' first missing field where there is one, clear Text1 and exit. If nothing is wrong,
' SetMajikiri2Data is called, this form closes, frmKakuData is shown and its lblOK(10) is made
' visible.
Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form
	
	'２段目チェック
	Public Sub Tyui2()
		
		' The whole test is true when any field of rows 0–1 is blank or any field of rows 2–11
		' holds text. VB's Or does not short-circuit, so every operand is evaluated and all four
		' control arrays must have indexes 0 through 11.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text <> "" Or cboHekitai(2).Text <> "" Or txt4(2).Text <> "" Or txt5(2).Text <> "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			' A second row that is blank in all four fields is reported as a wrong count before
			' any per-field message. For example, if only row 0 is filled, this message appears
			' rather than one about row 1's name.
			If txt1(1).Text = "" And cboHekitai(1).Text = "" And txt4(1).Text = "" And txt5(1).Text = "" Then
				Dim gz1 As Object
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				gz1 = Val("")
				Text1.Text = ""
				Exit Sub
			End If
			' The checks run in a fixed order: row 0 first, then row 1, and within each row name,
			' wall part, space number and area. Only the first blank field is reported and
			' focused. If row 1 has only its name, the check below stops at cboHekitai(1).
			If txt1(0).Text = "" Then
				Dim gz2 As Object
				MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz2 = Val("")
				Text1.Text = ""
				txt1(0).Focus()
				Exit Sub
			End If
			If cboHekitai(0).Text = "" Then
				Dim gz3 As Object
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz3 = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				Exit Sub
			End If
			If txt4(0).Text = "" Then
				Dim gz4 As Object
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz4 = Val("")
				Text1.Text = ""
				txt4(0).Focus()
				Exit Sub
			End If
			If txt5(0).Text = "" Then
				Dim gz5 As Object
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz5 = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				Exit Sub
			End If
			
			' Row 1 reaches this point only when at least one of its fields holds text, because
			' the all-blank case has already exited above.
			If txt1(1).Text = "" Then
				Dim gz6 As Object
				MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz6 = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				Exit Sub
			End If
			If cboHekitai(1).Text = "" Then
				Dim gz7 As Object
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz7 = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
				Exit Sub
			End If
			If txt4(1).Text = "" Then
				Dim gz8 As Object
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz8 = Val("")
				Text1.Text = ""
				txt4(1).Focus()
				Exit Sub
			End If
			If txt5(1).Text = "" Then
				Dim gz9 As Object
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz9 = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				Exit Sub
			End If
			
			' Rows 0 and 1 are fully filled here, so the combined test must have been triggered by
			' text in some row from 2 to 11. That row is not identified and no field is focused.
			MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
			Dim gz10 As Object
			gz10 = Val("")
			Text1.Text = ""
			Exit Sub
		Else
			' This is reached only when rows 0–1 are complete and rows 2–11 are entirely blank.
			Call SetMajikiri2Data()
			
			' This form is closed before frmKakuData is shown. Nothing in this method runs
			' validation again after the close.
			Me.Close()
			frmKakuData.Show()
			
			' The label is set after Show, so the change applies to the frmKakuData instance that
			' is now displayed.
			frmKakuData.lblOK(10).Visible = True
		End If
	End Sub
	
	'３段目チェック
	Public Sub Tyui3()
		
		' The same test as in Tyui2, with the required block widened to rows 0–2. It is true when
		' any field of rows 0–2 is blank or any field of rows 3–11 holds text.
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt4(3).Text <> "" Or txt5(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			' Here a wholly blank third row counts as the wrong-count case. It is checked before
			' rows 0 and 1, so it wins even when those rows are also incomplete.
			If txt1(2).Text = "" And cboHekitai(2).Text = "" And txt4(2).Text = "" And txt5(2).Text = "" Then
				Dim gz11 As Object
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				gz11 = Val("")
				Text1.Text = ""
				Exit Sub
			End If
			' Rows 0 and 1 are checked in the same field order as in Tyui2. The first blank field
			' gets the message and the focus.
			If txt1(0).Text = "" Then
				Dim gz12 As Object
				MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz12 = Val("")
				Text1.Text = ""
				txt1(0).Focus()
				Exit Sub
			End If
			If cboHekitai(0).Text = "" Then
				Dim gz13 As Object
				MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz13 = Val("")
				Text1.Text = ""
				cboHekitai(0).Focus()
				Exit Sub
			End If
			If txt4(0).Text = "" Then
				Dim gz14 As Object
				MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz14 = Val("")
				Text1.Text = ""
				txt4(0).Focus()
				Exit Sub
			End If
			If txt5(0).Text = "" Then
				Dim gz15 As Object
				MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz15 = Val("")
				Text1.Text = ""
				txt5(0).Focus()
				Exit Sub
			End If
			
			If txt1(1).Text = "" Then
				Dim gz16 As Object
				MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz16 = Val("")
				Text1.Text = ""
				txt1(1).Focus()
				Exit Sub
			End If
			If cboHekitai(1).Text = "" Then
				Dim gz17 As Object
				MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz17 = Val("")
				Text1.Text = ""
				cboHekitai(1).Focus()
				Exit Sub
			End If
			If txt4(1).Text = "" Then
				Dim gz18 As Object
				MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz18 = Val("")
				Text1.Text = ""
				txt4(1).Focus()
				Exit Sub
			End If
			If txt5(1).Text = "" Then
				Dim gz19 As Object
				MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz19 = Val("")
				Text1.Text = ""
				txt5(1).Focus()
				Exit Sub
			End If
			
			' Row 2 reaches these checks only if it is partly filled, since the fully blank case
			' has already exited.
			If txt1(2).Text = "" Then
				Dim gz20 As Object
				MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz20 = Val("")
				Text1.Text = ""
				txt1(2).Focus()
				Exit Sub
			End If
			If cboHekitai(2).Text = "" Then
				Dim gz21 As Object
				MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz21 = Val("")
				Text1.Text = ""
				cboHekitai(2).Focus()
				Exit Sub
			End If
			If txt4(2).Text = "" Then
				Dim gz22 As Object
				MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz22 = Val("")
				Text1.Text = ""
				txt4(2).Focus()
				Exit Sub
			End If
			If txt5(2).Text = "" Then
				Dim gz23 As Object
				MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
				gz23 = Val("")
				Text1.Text = ""
				txt5(2).Focus()
				Exit Sub
			End If
            ' All three required rows are complete at this point, so the failure comes from text
            ' in a row from 3 to 11.
            MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            Dim gz24 As Object
            gz24 = Val("")
            Text1.Text = ""
            Exit Sub
        Else
            ' On success this method uses the same save-and-navigate sequence as Tyui2, including
            ' the same call and the same label index.
            Call SetMajikiri2Data()

            Me.Close()
            frmKakuData.Show()

            ' lblOK(10) is the same label that Tyui2 sets, so frmKakuData shows the same marker
            ' whether the form was saved with two rows or with three.
            frmKakuData.lblOK(10).Visible = True
        End If
		
	End Sub
End Class
