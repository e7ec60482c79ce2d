' Validates eight rows of entry fields on the form and then either reports the first problem or
' hands the data on. Each row index 0 to 7 is made of txt1, cboHekitai, txt4 and txt5, which the
' messages call floor name, wall member, adjacent space No. and area, and rows 8 to 11 must stay
' blank. When all 48 checks pass, Tyui8 calls SetYuka2Data, closes this form, shows frmKakuData
' and makes its lblOK(7) visible. On any failure it shows a LESCOM message box and clears Text1,
' and for a single missing field it moves focus there, leaving the form open.
Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation is one Or over 48 conditions, so nothing is saved unless rows 0 to 7 are complete
    ''' and rows 8 to 11 are empty. The nested branches below run only after that test has failed,
    ''' and they re-read the same fields to pick which message to show.
    ''' </summary>
    Public Sub Tyui8()
        ' VB's Or does not short-circuit, so every control's Text is read on each call. Indexes 0
        ' to 11 are used directly, so each of the four arrays must have at least twelve elements
        ' or the indexing throws.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' A fully blank row 7 is taken to mean fewer than eight rows were filled, and this
            ' check comes before any gap in rows 0 to 6. For example, with row 3's area missing
            ' and row 7 empty, only this general message appears and focus stays where it was.
            If txt1(7).Text = "" And cboHekitai(7).Text = "" And txt4(7).Text = "" And txt5(7).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                ' Each failing path clears Text1 and leaves this form open, so the user corrects
                ' the fields and runs the check again.
                Text1.Text = ""
            Else
                ' Otherwise fields are checked in screen order, row by row, and within a row as
                ' floor name, wall member, adjacent space No., area. Only the first gap is
                ' reported and focused. For example, if txt4(2) and txt1(5) are both blank, the ③
                ' adjacent-space message shows and focus goes to txt4(2). The circled digit in
                ' each message is one higher than the array index.
                If txt1(0).Text = "" Then
                    MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(0).Focus()
                ElseIf cboHekitai(0).Text = "" Then
                    MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(0).Focus()
                ElseIf txt4(0).Text = "" Then
                    MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(0).Focus()
                ElseIf txt5(0).Text = "" Then
                    MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(0).Focus()
                ElseIf txt1(1).Text = "" Then
                    MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(1).Focus()
                ElseIf cboHekitai(1).Text = "" Then
                    MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(1).Focus()
                ElseIf txt4(1).Text = "" Then
                    MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(1).Focus()
                ElseIf txt5(1).Text = "" Then
                    MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(1).Focus()
                ElseIf txt1(2).Text = "" Then
                    MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(2).Focus()
                ElseIf cboHekitai(2).Text = "" Then
                    MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(2).Focus()
                ElseIf txt4(2).Text = "" Then
                    MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(2).Focus()
                ElseIf txt5(2).Text = "" Then
                    MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(2).Focus()
                ElseIf txt1(3).Text = "" Then
                    MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(3).Focus()
                ElseIf cboHekitai(3).Text = "" Then
                    MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(3).Focus()
                ElseIf txt4(3).Text = "" Then
                    MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(3).Focus()
                ElseIf txt5(3).Text = "" Then
                    MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(3).Focus()
                ElseIf txt1(4).Text = "" Then
                    MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(4).Focus()
                ElseIf cboHekitai(4).Text = "" Then
                    MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(4).Focus()
                ElseIf txt4(4).Text = "" Then
                    MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(4).Focus()
                ElseIf txt5(4).Text = "" Then
                    MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(4).Focus()
                ElseIf txt1(5).Text = "" Then
                    MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(5).Focus()
                ElseIf cboHekitai(5).Text = "" Then
                    MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(5).Focus()
                ElseIf txt4(5).Text = "" Then
                    MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(5).Focus()
                ElseIf txt5(5).Text = "" Then
                    MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(5).Focus()
                ElseIf txt1(6).Text = "" Then
                    MsgBox("⑦の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(6).Focus()
                ElseIf cboHekitai(6).Text = "" Then
                    MsgBox("⑦の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(6).Focus()
                ElseIf txt4(6).Text = "" Then
                    MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(6).Focus()
                ElseIf txt5(6).Text = "" Then
                    MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(6).Focus()
                ElseIf txt1(7).Text = "" Then
                    MsgBox("⑧の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt1(7).Focus()
                ElseIf cboHekitai(7).Text = "" Then
                    MsgBox("⑧の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    cboHekitai(7).Focus()
                ElseIf txt4(7).Text = "" Then
                    MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt4(7).Focus()
                ElseIf txt5(7).Text = "" Then
                    MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                    txt5(7).Focus()
                Else
                    MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                    Val("")
                    Text1.Text = ""
                End If
            End If
        Else
            ' Success path: SetYuka2Data is called before Me.Close, while this form and its
            ' controls are still open.
            SetYuka2Data()
            Me.Close()
            ' frmKakuData is shown first, and then lblOK(7) on it is made visible. Index 7 is the
            ' only label this method changes on that form.
            frmKakuData.Show()
            frmKakuData.lblOK(7).Visible = True
        End If
    End Sub
End Class
