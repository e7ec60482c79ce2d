Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
#Region "データチェック＆セット"
    ''' <summary>
    ''' Validates exactly seven ceiling rows (indices 0–6) and, only when they pass, saves them and
    ''' hands control back to frmKakuData. Rows 8–12 (indices 7–11) must stay completely empty.
    ''' </summary>
    Public Sub Tyui7()
        ' True when any field in rows 1–7 is blank or any field in rows 8–12 holds text. Or does
        ' not short-circuit, so all 48 controls at indices 0–11 are read on every call.
        If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or _
            txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or _
            txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or _
            txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or _
            txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or _
            txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or _
            txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or _
            txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or _
            txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or _
            txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or _
            txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or _
            txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "") = True Then
            ' A wholly blank seventh row most likely means fewer than seven ceilings were entered.
            ' It is tested before the per-field checks, so this count warning wins even when
            ' earlier rows also have gaps.
            If (txt1(6).Text = "" And cboHekitai(6).Text = "" And txt4(6).Text = "" And txt5(6).Text = "") Then
                ' Rows ① to ⑥ may also be incomplete here, since only row ⑦ is tested. For
                ' example, if only rows ①–⑤ are filled, this message appears and not a row ⑥
                ' prompt. No field gets focus, because no single field is at fault.
                MsgBox("数が間違っている可能性があります！！", vbExclamation, "LESCOM")
                Val("")
                ' Every rejection path clears Text1, so Text1 is always empty after a failed
                ' check, whichever message was shown.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' The branches that follow test the rows in order from ① to ⑦, and each row's
                ' fields in the same order: name, wall part, adjacent space number, area. Only the
                ' first gap is reported. For example, with txt4(0) and txt1(2) both blank, only
                ' the row ① adjacent-space message appears.
                MsgBox("①の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' Focus puts the caret in the field that was named, so the user can fill it in
                ' right away and try again.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                ' The combo is judged by its Text, not its selection, so any non-empty text passes
                ' this check.
                MsgBox("①の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt4(0).Text = "" Then
                ' The adjacent space number is tested only for being blank. Any non-empty text,
                ' numeric or not, passes here.
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                ' The area is also tested only for being blank. Its value is not parsed or
                ' range-checked in this method.
                MsgBox("①の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt1(1).Text = "" Then
                ' Row ② repeats row ①'s four checks at index 1. The circled marker in each message
                ' is the array index plus one.
                MsgBox("②の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt1(2).Text = "" Then
                ' Row ③ uses index 2, and the same field order decides which message wins when
                ' several fields are blank.
                MsgBox("③の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt1(4).Text = "" Then
                ' Row ⑤ is at index 4. Rows ① to ④ must be full before any of its checks can be
                ' reached.
                MsgBox("⑤の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()
            ElseIf txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt1(6).Text = "" Then
                ' The row ⑦ checks can only fire when row ⑦ is partly filled, because a wholly
                ' blank row ⑦ was caught by the first test.
                MsgBox("⑦の天井名称が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                cboHekitai(6).Focus()
            ElseIf txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt4(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                txt5(6).Focus()
            Else
                ' This branch is reached when all 28 fields in rows ①–⑦ are filled but the outer
                ' condition still held. That means some field at indices 7–11 has text. For
                ' example, seven full rows plus txt5(9) = "3" end up here.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", vbExclamation, "LESCOM")
                Val("")
                Text1.Text = ""
                ' No field gets focus here, because the message does not say which of rows 8–12
                ' holds the extra data.
                Exit Sub
            End If
        Else
            ' The data is saved before Close, while the input controls still hold what was
            ' entered.
            SetTenjyo2Data()
            ' Close does not end this method, so the two lines after it still run once the form
            ' has closed.
            Call Me.Close()
            ' frmKakuData is used by its form name, not through a variable. The same instance is
            ' used again on the next line when lblOK(3) is set.
            frmKakuData.Show()
            ' This is set after Show, on the frmKakuData instance that was just shown.
            frmKakuData.lblOK(3).Visible = True

        End If
    End Sub
#End Region
End Class
