' Checks that a floor-entry grid holds exactly six complete rows before passing the data on. Each
' row uses four control arrays at the same index: a floor name in txt1, a wall member in
' cboHekitai, an adjacent space number in txt4 and an area in txt5. Tyui6 either reports the first
' problem it finds and leaves this form open, or stores the data through SetYuka2Data, closes this
' form and shows frmKakuData.
Option Strict Off
Option Explicit On

Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Indices 0 to 5 must all be non-empty and indices 6 to 11 must all be empty. One combined
    ''' condition tests all 48 fields, and only when it holds do the nested branches work out which
    ''' message to show. VB Or does not short-circuit, so every control is read on each call, and
    ''' all four arrays must have indices 0 to 11.
    ''' </summary>
    Public Sub Tyui6()

        'データの数に過不足がある場合、①～⑥のデータが未入力のとき
        'それぞれエラーメッセージを表示する。
        '①～⑥のデータがすべて入力されているのに６より大きい数が
        '入力されているとき

        If _
        txt1(0).Text = "" Or _
        cboHekitai(0).Text = "" Or _
        txt4(0).Text = "" Or _
        txt5(0).Text = "" Or _
        txt1(1).Text = "" Or _
        cboHekitai(1).Text = "" Or _
        txt4(1).Text = "" Or _
        txt5(1).Text = "" Or _
        txt1(2).Text = "" Or _
        cboHekitai(2).Text = "" Or _
        txt4(2).Text = "" Or _
        txt5(2).Text = "" Or _
        txt1(3).Text = "" Or _
        cboHekitai(3).Text = "" Or _
        txt4(3).Text = "" Or _
        txt5(3).Text = "" Or _
        txt1(4).Text = "" Or _
        cboHekitai(4).Text = "" Or _
        txt4(4).Text = "" Or _
        txt5(4).Text = "" Or _
        txt1(5).Text = "" Or _
        cboHekitai(5).Text = "" Or _
        txt4(5).Text = "" Or _
        txt5(5).Text = "" Or _
        txt1(6).Text <> "" Or _
        cboHekitai(6).Text <> "" Or _
        txt4(6).Text <> "" Or _
        txt5(6).Text <> "" Or _
        txt1(7).Text <> "" Or _
        cboHekitai(7).Text <> "" Or _
        txt4(7).Text <> "" Or _
        txt5(7).Text <> "" Or _
        txt1(8).Text <> "" Or _
        cboHekitai(8).Text <> "" Or _
        txt4(8).Text <> "" Or _
        txt5(8).Text <> "" Or _
        txt1(9).Text <> "" Or _
        cboHekitai(9).Text <> "" Or _
        txt4(9).Text <> "" Or _
        txt5(9).Text <> "" Or _
        txt1(10).Text <> "" Or _
        cboHekitai(10).Text <> "" Or _
        txt4(10).Text <> "" Or _
        txt5(10).Text <> "" Or _
        txt1(11).Text <> "" Or _
        cboHekitai(11).Text <> "" Or _
        txt4(11).Text <> "" Or _
        txt5(11).Text <> "" Then

            ' The sixth row being wholly blank is tested first, so it outranks the field-by-field
            ' checks. For example, with row ⑥ blank and row ① also blank, the user gets the count
            ' warning and no control receives focus. Only a partly filled sixth row falls through
            ' to the checks below.
            If _
        txt1(5).Text = "" And _
        cboHekitai(5).Text = "" And _
        txt4(5).Text = "" And _
        txt5(5).Text = "" Then

                ' Reached whenever all four fields at index 5 are blank, whatever the other rows
                ' hold.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")
                ' Text1 is cleared on every error path and never on the success path.
                Text1.Text = ""

            ElseIf txt1(0).Text = "" Then

                ' From here the fields are checked row by row, and within a row in the order name,
                ' wall member, space number, area. Only the first empty field is reported and
                ' focused: with txt4(2) and txt5(4) both empty, the user is sent to txt4(2).
                MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(0).Focus()

            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(0).Focus()

            ElseIf txt4(0).Text = "" Then

                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(0).Focus()

            ElseIf txt5(0).Text = "" Then

                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(0).Focus()

            ElseIf txt1(1).Text = "" Then

                MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(1).Focus()

            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体名称が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(1).Focus()

            ElseIf txt4(1).Text = "" Then

                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(1).Focus()

            ElseIf txt5(1).Text = "" Then

                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(1).Focus()

            ElseIf txt1(2).Text = "" Then

                MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(2).Focus()

            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(2).Focus()

            ElseIf txt4(2).Text = "" Then

                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(2).Focus()

            ElseIf txt5(2).Text = "" Then

                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(2).Focus()

            ElseIf txt1(3).Text = "" Then

                MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(3).Focus()

            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(3).Focus()

            ElseIf txt4(3).Text = "" Then

                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(3).Focus()

            ElseIf txt5(3).Text = "" Then

                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(3).Focus()

            ElseIf txt1(4).Text = "" Then

                MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(4).Focus()

            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(4).Focus()

            ElseIf txt4(4).Text = "" Then

                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(4).Focus()

            ElseIf txt5(4).Text = "" Then

                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(4).Focus()

            ElseIf txt1(5).Text = "" Then

                ' Row ⑥ checks are reached only when at least one of its four fields holds text,
                ' since the fully blank case was caught above.
                MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt1(5).Focus()

            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                cboHekitai(5).Focus()

            ElseIf txt4(5).Text = "" Then

                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt4(5).Focus()

            ElseIf txt5(5).Text = "" Then

                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""
                txt5(5).Focus()

            Else
                ' Reached when rows ① to ⑥ are all complete, so the outer condition must have held
                ' because of a field at index 6 to 11, such as text typed into txt1(7). The
                ' message points at entries beyond the stated count, and no control is focused.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Val("")

                Text1.Text = ""

            End If

        Else

            ' Success path: six complete rows and the rest empty. SetYuka2Data runs before Close,
            ' while this form and its controls are still in place.
            SetYuka2Data()

            Me.Close()
            frmKakuData.Show()
            ' lblOK(7) on frmKakuData's default instance is made visible only after that form is
            ' shown; nothing else on it is changed here.
            frmKakuData.lblOK(7).Visible = True

        End If

    End Sub

End Class
