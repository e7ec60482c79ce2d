' Validates a fixed number of partition rows on this form before their data is stored. Tyui4
' expects exactly four rows and Tyui5 exactly five, out of twelve rows indexed 0 to 11. Each row
' is four parallel controls sharing one index: txt1, cboHekitai, txt4 and txt5, checked in that
' order. When a check fails, the method shows one LESCOM warning, clears Text1 and usually moves
' focus to the first blank field. When every check passes, it calls SetMajikiri2Data, closes this
' form and shows frmKakuData with its lblOK(10) label made visible.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Accepts the input only when rows 0 to 3 each have all four fields filled and rows 4 to 11
	''' are entirely blank; any other state takes the warning path and SetMajikiri2Data is not
	''' called.
	''' </summary>
	Public Sub Tyui4()

        '追加工事データ①の処理②
        '追加工事間仕切り入力用
        Dim a As Object

        ' True when any field of rows 0-3 is blank or any field of rows 4-11 has text. VB's Or
        ' does not short-circuit, so all 48 Text properties are read on each call; the order of
        ' the ElseIf chain below, not this test, decides which message appears.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then

            '4か所入力されていないとき

            If txt1(3).Text = "" And cboHekitai(3).Text = "" And txt4(3).Text = "" And txt5(3).Text = "" Then
                ' Checked first: if row 3 is completely blank, this count warning wins even when
                ' earlier rows also have gaps (for example, only rows 0-2 filled, or row 0 blank
                ' as well), and no control receives focus.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                ' Text1 is cleared on every failure branch, so whatever it held is discarded
                ' whenever validation fails.
                Text1.Text = ""

            ElseIf txt1(0).Text = "" Then
                ' Reached only when row 3 has at least one field filled. From here, blanks are
                ' reported row by row in the order partition name, wall part, adjacent space
                ' number, area, and only the first blank found is reported per call.
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                ' Focus moves to the reported control so the user can fill it and call this method
                ' again.
                txt1(0).Focus()

            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()

            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(0).Focus()

            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(0).Focus()


            ElseIf txt1(1).Text = "" Then
                ' Row 1 is checked only after all four row 0 fields are present, so a form with
                ' several blanks needs several attempts, one message each.
                MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(1).Focus()

            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()

            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(1).Focus()

            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(1).Focus()

            ElseIf txt1(2).Text = "" Then
                MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(2).Focus()

            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()

            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(2).Focus()

            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(2).Focus()


            ElseIf txt1(3).Text = "" Then
                ' Row 3 can reach this point only when partly filled, for example cboHekitai(3),
                ' txt4(3) and txt5(3) set but txt1(3) blank, because a wholly blank row 3 was
                ' caught by the first branch.
                MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(3).Focus()

            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()

            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(3).Focus()

            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(3).Focus()

            Else
                ' Rows 0-3 are all complete here, so the outer test was true only because some
                ' field in rows 4-11 has text, for example txt5(6) = "12". The message says the
                ' count is wrong or data sits beyond the entered count, and no focus is set
                ' because the offending row is not identified.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""

            End If


        Else

            ' Runs only after every check has passed; SetMajikiri2Data is called before Me.Close,
            ' so it runs while this form and its controls are still open.
            SetMajikiri2Data()

            Me.Close()

            frmKakuData.Show()

            ' lblOK(10) is made visible on the frmKakuData default instance only after Show has
            ' been called and the data has been set.
            frmKakuData.lblOK(10).Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Same rules as Tyui4 with one more row: rows 0 to 4 must be fully filled and rows 5 to 11
    ''' blank.
    ''' </summary>
    Public Sub Tyui5()

        '追加工事データ①の処理②
        '追加工事間仕切り入力用
        Dim a As Object

        ' Differs from Tyui4's test only in treating row 4 as required (= "") instead of forbidden
        ' (<> ""); all 48 fields are still read.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or _
             txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or _
             txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or _
             txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or _
             txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or _
             txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or _
             txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or _
             txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or _
             txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or _
             txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or _
             txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or _
        txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then

            '5か所入力されていないとき

            If txt1(4).Text = "" And cboHekitai(4).Text = "" And txt4(4).Text = "" And txt5(4).Text = "" Then
                ' Keyed on row 4 here: a wholly blank row 4 triggers the count warning before any
                ' earlier gap is reported, so a user who filled only four rows sees this message
                ' rather than a field message.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""

            ElseIf txt1(0).Text = "" Then
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(0).Focus()

            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()

            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(0).Focus()

            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(0).Focus()


            ElseIf txt1(1).Text = "" Then
                ' As in Tyui4, each row is examined only after every field of the rows before it
                ' is present.
                MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(1).Focus()

            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()

            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(1).Focus()

            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(1).Focus()

            ElseIf txt1(2).Text = "" Then
                MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(2).Focus()

            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()

            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(2).Focus()

            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(2).Focus()


            ElseIf txt1(3).Text = "" Then
                MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(3).Focus()

            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()

            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(3).Focus()

            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(3).Focus()

            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt1(4).Focus()

            ElseIf cboHekitai(4).Text = "" Then
                ' Row 4 fields are checked last. For example, with rows 0-3 complete, txt1(4)
                ' filled and cboHekitai(4) blank, row 4 is not wholly blank, so the chain falls
                ' through to here, reports the ⑤ wall-part message and focuses cboHekitai(4).
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()

            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt4(4).Focus()

            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""
                txt5(4).Focus()

            Else
                ' Reached when rows 0-4 are complete and some field in rows 5-11 has text; as in
                ' Tyui4, no control receives focus.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("")
                Text1.Text = ""

            End If


        Else

            ' Same success sequence as Tyui4: the data is set, this form is closed, then
            ' frmKakuData is shown.
            SetMajikiri2Data()

            Me.Close()

            frmKakuData.Show()

            ' Sets the same lblOK(10) as Tyui4, so frmKakuData shows the same indicator whether
            ' four or five rows were entered.
            frmKakuData.lblOK(10).Visible = True

        End If

    End Sub

End Class
