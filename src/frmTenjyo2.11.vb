' Checks a fixed table of twelve input rows and, when it passes, hands control to frmKakuData.
' Each row has four fields: txt1 (the name), cboHekitai, txt4 (the adjacent space number) and txt5
' (the area), as named in the messages. Tyui9 accepts the table only when rows 0 to 8 are
' completely filled and rows 9 to 11 are completely blank. On success it calls SetTenjyo2Data,
' closes this form, shows frmKakuData and makes its lblOK(3) visible. On failure it shows one
' warning, clears Text1, usually moves focus to the offending field, and returns without saving or
' navigating.
Option Strict Off
Option Explicit On

Partial Friend Class frmTenjyo2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tyui9 has no return value and reports only through a message box, focus and navigation. It
    ''' first tests the whole table with one expression, and only if that test fails does it work
    ''' out which single message to show.
    ''' </summary>
    Sub Tyui9()

        Dim I As Object

        ' VB's Or does not short-circuit, so every control's Text is read here. The test is true
        ' when any of the 36 fields in rows 0 to 8 is empty or any of the 12 fields in rows 9 to
        ' 11 holds text. The expected count of nine rows is fixed both here and in the per-field
        ' checks below, so changing it means editing both places consistently.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt4(8).Text = "" Or txt5(8).Text = "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then


            ' This test runs before the per-field messages. If row 8 is wholly blank, for example
            ' when only rows 0 to 6 were entered, the user gets the general count warning instead
            ' of a message about the first blank field. A partly filled row 8 skips this test and
            ' is reported field by field below.
            If txt1(8).Text = "" And cboHekitai(8).Text = "" And txt4(8).Text = "" And txt5(8).Text = "" Then
                ' Style 48 is the exclamation icon with an OK button, and "LESCOM" is the title;
                ' every warning in this method uses the same pair.
                MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
                I = Val("")
                ' Text1 is cleared on every rejection path, so a failed check never leaves its
                ' earlier content in place.
                Text1.Text = ""
                Exit Sub
            End If


            ' From here the rows are checked in order from 0 to 8, and within each row in the
            ' order name, cboHekitai, adjacent space number, area. The first empty field is named
            ' in the message by its circled row number (row 0 is ①, row 8 is ⑨), receives focus,
            ' and ends the call, so each call reports only one problem.
            If txt1(0).Text = "" Then
                MsgBox("①の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(0).Focus()

                Exit Sub
            End If


            ' cboHekitai is tested through its Text, so a combo whose typed or selected text is
            ' empty fails here whatever its item list holds.
            If cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
                Exit Sub
            End If

            If txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(0).Focus()
                Exit Sub
            End If


            If txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(0).Focus()
                Exit Sub
            End If


            If txt1(1).Text = "" Then
                MsgBox("②の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(1).Focus()

                Exit Sub
            End If


            If cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
                Exit Sub
            End If

            If txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(1).Focus()
                Exit Sub
            End If


            If txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(1).Focus()
                Exit Sub
            End If


            If txt1(2).Text = "" Then
                MsgBox("③の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(2).Focus()

                Exit Sub
            End If


            If cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
                Exit Sub
            End If

            If txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(2).Focus()
                Exit Sub
            End If


            If txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(2).Focus()
                Exit Sub
            End If


            If txt1(3).Text = "" Then
                MsgBox("④の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(3).Focus()

                Exit Sub
            End If


            If cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
                Exit Sub
            End If

            If txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(3).Focus()
                Exit Sub
            End If


            If txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(3).Focus()
                Exit Sub
            End If


            If txt1(4).Text = "" Then
                MsgBox("⑤の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(4).Focus()

                Exit Sub
            End If


            If cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
                Exit Sub
            End If

            If txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(4).Focus()
                Exit Sub
            End If


            If txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(4).Focus()
                Exit Sub
            End If


            If txt1(5).Text = "" Then
                MsgBox("⑥の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(5).Focus()

                Exit Sub
            End If


            If cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()
                Exit Sub
            End If

            If txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(5).Focus()
                Exit Sub
            End If


            If txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(5).Focus()
                Exit Sub
            End If


            If txt1(6).Text = "" Then
                MsgBox("⑦の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(6).Focus()

                Exit Sub
            End If


            If cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(6).Focus()
                Exit Sub
            End If

            If txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(6).Focus()
                Exit Sub
            End If


            If txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(6).Focus()
                Exit Sub
            End If


            If txt1(7).Text = "" Then
                MsgBox("⑧の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(7).Focus()

                Exit Sub
            End If


            If cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(7).Focus()
                Exit Sub
            End If

            If txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(7).Focus()
                Exit Sub
            End If


            If txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(7).Focus()
                Exit Sub
            End If


            ' Row 8 (⑨) can only fail these checks when it is partly filled, because an entirely
            ' blank row 8 was already rejected above with the general warning.
            If txt1(8).Text = "" Then
                MsgBox("⑨の天井名称が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt1(8).Focus()

                Exit Sub
            End If


            If cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部位が選択されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                cboHekitai(8).Focus()
                Exit Sub
            End If

            If txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt4(8).Focus()
                Exit Sub
            End If


            If txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", 48, "LESCOM")
                I = Val("")
                Text1.Text = ""
                txt5(8).Focus()
                Exit Sub
            End If


            ' This is reached only when rows 0 to 8 are all complete, so the outer test must have
            ' fired because of text in rows 9 to 11. For example, nine full rows plus a name in
            ' row 9 (⑩) lands here. No field gets focus, because the offending row is not
            ' identified.
            MsgBox("数が間違っているか" & Chr(13) & Chr(10) & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
            I = Val("")
            Text1.Text = ""


        Else
            ' This runs only when exactly rows 0 to 8 are complete and rows 9 to 11 are blank.
            ' SetTenjyo2Data is called before Me.Close, so it runs while this form is still open.
            SetTenjyo2Data()
            ' After the close, the next two statements act on frmKakuData rather than on this
            ' form.
            Me.Close()
            frmKakuData.Show()
            ' lblOK(3) is set after frmKakuData.Show, and this success path is the only place in
            ' the method that changes it; no rejection path touches frmKakuData.
            frmKakuData.lblOK(3).Visible = True
        End If
    End Sub
End Class
