' Checks a fixed-size wall entry grid: rows ① to ⑨ (indexes 0 to 8) must each have a floor name, a
' wall member, an adjacent space number and an area, and rows at indexes 9 to 11 must be entirely
' blank. When the grid passes, SetYuka2Data is called, the form closes and frmKakuData is shown
' with lblOK(7) made visible. When it fails, one message describes the first problem found and
' Text1 is emptied. Where a single field is at fault, focus moves to that field; the form stays
' open either way.
Option Strict Off
Option Explicit On

Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

#Region "壁チェック"

	'入力されたスペースが全て指定された項目を満たしているかを調べる
	Public Sub Tyui9()

		'スパンドレル-2015/02/03②
		If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
			' The outer test is true when any required field in indexes 0 to 8 is empty or any
			' field in indexes 9 to 11 holds text. VB's Or does not short-circuit, so every
			' control is read each time. Only when all 36 required fields are filled and all 12
			' trailing fields are blank does control reach the Else branch that saves.
			Dim dummyValue As Object

			'空データのチェック
			If txt1(8).Text = "" And cboHekitai(8).Text = "" And txt4(8).Text = "" And txt5(8).Text = "" Then

				'9番目から下は全て空なら
				'エラー表示して処理を中断
				Call MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				' スパンドレル-2013/09/11
				dummyValue = Val("")
				' This message is shown when row ⑨ (index 8) is completely blank, even if earlier
				' rows also have gaps. For example, eight filled rows followed by an empty ninth
				' land here rather than on a field-specific message. Like every failure path, it
				' empties Text1 and leaves the form open so the user can correct the entries.
				Text1.Text = ""

			Else
				'5項目全てがちゃんと入力されているかを調べる
				If txt1(0).Text = "" Then
					' Fields are checked row by row in the order floor name, wall member, adjacent
					' space number, area, so only the first gap is reported. For example, if row ②
					' lacks its area and row ⑤ lacks its name, only the row ② area message
					' appears. The user then sees the next gap on the following call.
					Call MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					' Focus goes to the control named in the message so the missing value can be
					' entered at once.
					txt1(0).Focus()
				ElseIf cboHekitai(0).Text = "" Then
					' For the cboHekitai combo boxes, an empty Text counts as no member chosen,
					' whatever the list contains.
					Call MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(0).Focus()
				ElseIf txt4(0).Text = "" Then
					Call MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(0).Focus()
				ElseIf txt5(0).Text = "" Then
					Call MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(0).Focus()

				ElseIf txt1(1).Text = "" Then
					' The same four checks repeat for each later row, and the circled number in
					' each message equals the array index plus one.
					Call MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(1).Focus()
				ElseIf cboHekitai(1).Text = "" Then
					Call MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(1).Focus()
				ElseIf txt4(1).Text = "" Then
					Call MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(1).Focus()
				ElseIf txt5(1).Text = "" Then
					Call MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(1).Focus()

				ElseIf txt1(2).Text = "" Then
					Call MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(2).Focus()
				ElseIf cboHekitai(2).Text = "" Then
					Call MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(2).Focus()
				ElseIf txt4(2).Text = "" Then
					Call MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(2).Focus()
				ElseIf txt5(2).Text = "" Then
					Call MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(2).Focus()

				ElseIf txt1(3).Text = "" Then
					Call MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(3).Focus()
				ElseIf cboHekitai(3).Text = "" Then
					Call MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(3).Focus()
				ElseIf txt4(3).Text = "" Then
					Call MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(3).Focus()
				ElseIf txt5(3).Text = "" Then
					Call MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(3).Focus()

				ElseIf txt1(4).Text = "" Then
					Call MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(4).Focus()
				ElseIf cboHekitai(4).Text = "" Then
					Call MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(4).Focus()
				ElseIf txt4(4).Text = "" Then
					Call MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(4).Focus()
				ElseIf txt5(4).Text = "" Then
					Call MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(4).Focus()

				ElseIf txt1(5).Text = "" Then
					Call MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(5).Focus()
				ElseIf cboHekitai(5).Text = "" Then
					Call MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(5).Focus()
				ElseIf txt4(5).Text = "" Then
					Call MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(5).Focus()
				ElseIf txt5(5).Text = "" Then
					Call MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(5).Focus()

				ElseIf txt1(6).Text = "" Then
					Call MsgBox("⑦の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(6).Focus()
				ElseIf cboHekitai(6).Text = "" Then
					Call MsgBox("⑦の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(6).Focus()
				ElseIf txt4(6).Text = "" Then
					Call MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(6).Focus()
				ElseIf txt5(6).Text = "" Then
					Call MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(6).Focus()

				ElseIf txt1(7).Text = "" Then
					Call MsgBox("⑧の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(7).Focus()
				ElseIf cboHekitai(7).Text = "" Then
					Call MsgBox("⑧の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(7).Focus()
				ElseIf txt4(7).Text = "" Then
					Call MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(7).Focus()
				ElseIf txt5(7).Text = "" Then
					Call MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(7).Focus()

				ElseIf txt1(8).Text = "" Then
					' Row ⑨ reaches these checks only when at least one of its four fields is
					' filled, because the fully blank case was caught before this chain.
					Call MsgBox("⑨の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt1(8).Focus()
				ElseIf cboHekitai(8).Text = "" Then
					Call MsgBox("⑨の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					cboHekitai(8).Focus()
				ElseIf txt4(8).Text = "" Then
					Call MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt4(8).Focus()
				ElseIf txt5(8).Text = "" Then
					Call MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
					txt5(8).Focus()

				Else
					' Reaching this branch means indexes 0 to 8 are all filled, so the outer test
					' was triggered by text in indexes 9 to 11. For example, a value typed into
					' txt5(10) with everything else correct ends here. No control receives focus,
					' because the stray entry could be in any of the twelve trailing fields.
					Call MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
					' スパンドレル-2013/09/11
					dummyValue = Val("")
					Text1.Text = ""
				End If
			End If
		Else
			' SetYuka2Data runs before Me.Close, so it is called while this form is still open.
			Call SetYuka2Data()
			Me.Close()

			' frmKakuData is shown only after this form has closed. lblOK(7) on it is made visible
			' only on this successful path; none of the failure branches change it.
			frmKakuData.Show()
			frmKakuData.lblOK(7).Visible = True
		End If

	End Sub

#End Region
End Class
