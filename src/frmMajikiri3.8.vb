Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the partition rows and, if they pass, saves them and returns to the main data
    ''' screen. On any failure it shows a warning, clears Text1 and leaves the form open.
    ''' </summary>
    Sub Tyui7()
        ' The save branch is reached only when all 28 fields in rows 0 to 6 are filled and all 20
        ' fields in rows 7 to 11 are empty, so exactly seven rows must be entered. Only exact
        ' emptiness is tested: a space or non-numeric text counts as filled.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or
              txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or
              txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or
              txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or
              txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or
              txt1(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or
              txt1(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or
              txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or
              txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or
              txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or
              txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or
              txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then

            ' This test runs before any per-field check, so while row 6 is wholly blank a gap in
            ' an earlier row is not reported. This branch gives no focus and no Exit Sub, but
            ' nothing runs after the If block, so the screen stays open.
            If txt1(6).Text = "" And txt4(6).Text = "" And txt5(6).Text = "" And txt6(6).Text = "" Then
                ' Reached when the count test failed and all four row-6 fields are blank. For
                ' example, with rows 0 to 4 filled and rows 5 and 6 blank, this count warning
                ' appears instead of a message naming row 5, and no field gets focus.
                Dim i As Object

                ' Style 48 shows an exclamation icon with an OK button, as in every warning here.
                MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
                i = Val("")
                ' Every failure path clears Text1, so nothing from an earlier attempt remains in
                ' it.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' From here on, row 6 has at least one filled field. The test walks rows 0 to 6 in
                ' order and, within each row, checks the name, then the adjacent space number, the
                ' area and the heat transmission coefficient, reporting only the first blank field
                ' it meets. Example: if only txt5(2) is blank, txt1(0) through txt4(2) pass and
                ' the txt5(2) branch fires.
                Dim i As Object

                ' The circled numbers in the messages count from one, so ① names row index 0 and ⑦
                ' names index 6. If the row layout changes, the array index and the symbol in the
                ' message must be updated together.
                MsgBox("①の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                ' Focus moves to the exact box that failed, so the user can type into it straight
                ' after closing the warning.
                txt1(0).Focus()
                ' Exit Sub ends the method here. Because the save path sits in the outer Else, the
                ' form would stay open even without this line.
                Exit Sub
            ElseIf txt4(0).Text = "" Then
                Dim i As Object

                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(0).Focus()
                Exit Sub
            ElseIf txt5(0).Text = "" Then
                Dim i As Object

                MsgBox("①の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(0).Focus()
                Exit Sub
            ElseIf txt6(0).Text = "" Then
                Dim i As Object

                MsgBox("①の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(0).Focus()
                Exit Sub
            ElseIf txt1(1).Text = "" Then
                Dim i As Object

                ' Row 1 is checked only after all four fields of row 0 pass. A form with gaps in
                ' several rows therefore reports them one at a time, one gap per call of this
                ' method.
                MsgBox("②の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(1).Focus()
                Exit Sub
            ElseIf txt4(1).Text = "" Then
                Dim i As Object

                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(1).Focus()
                Exit Sub
            ElseIf txt5(1).Text = "" Then
                Dim i As Object

                MsgBox("②の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(1).Focus()
                Exit Sub
            ElseIf txt6(1).Text = "" Then
                Dim i As Object

                MsgBox("②の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(1).Focus()
                Exit Sub
            ElseIf txt1(2).Text = "" Then
                Dim i As Object

                MsgBox("③の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(2).Focus()
                Exit Sub
            ElseIf txt4(2).Text = "" Then
                Dim i As Object

                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(2).Focus()
                Exit Sub
            ElseIf txt5(2).Text = "" Then
                Dim i As Object

                MsgBox("③の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(2).Focus()
                Exit Sub
            ElseIf txt6(2).Text = "" Then
                Dim i As Object

                MsgBox("③の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(2).Focus()
                Exit Sub
            ElseIf txt1(3).Text = "" Then
                Dim i As Object

                MsgBox("④の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(3).Focus()
                Exit Sub
            ElseIf txt4(3).Text = "" Then
                Dim i As Object

                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(3).Focus()
                Exit Sub
            ElseIf txt5(3).Text = "" Then
                Dim i As Object

                MsgBox("④の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(3).Focus()
                Exit Sub
            ElseIf txt6(3).Text = "" Then
                Dim i As Object

                MsgBox("④の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(3).Focus()
                Exit Sub
            ElseIf txt1(4).Text = "" Then
                Dim i As Object

                MsgBox("⑤の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(4).Focus()
                Exit Sub
            ElseIf txt4(4).Text = "" Then
                Dim i As Object

                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(4).Focus()
                Exit Sub
            ElseIf txt5(4).Text = "" Then
                Dim i As Object

                MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(4).Focus()
                Exit Sub
            ElseIf txt6(4).Text = "" Then
                Dim i As Object

                MsgBox("⑤の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(4).Focus()
                Exit Sub
            ElseIf txt1(5).Text = "" Then
                Dim i As Object

                MsgBox("⑥の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(5).Focus()
                Exit Sub
            ElseIf txt4(5).Text = "" Then
                Dim i As Object

                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(5).Focus()
                Exit Sub
            ElseIf txt5(5).Text = "" Then
                Dim i As Object

                MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(5).Focus()
                Exit Sub
            ElseIf txt6(5).Text = "" Then
                Dim i As Object

                MsgBox("⑥の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(5).Focus()
                Exit Sub
            ElseIf txt1(6).Text = "" Then
                Dim i As Object

                ' These row-6 checks come last. Reaching them means rows 0 to 5 are complete and
                ' row 6 is only partly filled. For example, a filled name with a blank adjacent
                ' space number gives the ⑦ adjacent space message.
                MsgBox("⑦の薄い間仕切り名称が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt1(6).Focus()
                Exit Sub
            ElseIf txt4(6).Text = "" Then
                Dim i As Object

                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt4(6).Focus()
                Exit Sub
            ElseIf txt5(6).Text = "" Then
                Dim i As Object

                MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt5(6).Focus()
                Exit Sub
            ElseIf txt6(6).Text = "" Then
                Dim i As Object

                MsgBox("⑦の熱貫流率が入力されていません。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                txt6(6).Focus()
                Exit Sub
            Else
                ' This branch can fire only when all 28 fields of rows 0 to 6 are filled, since
                ' any blank among them hits an earlier branch. The outer test therefore failed
                ' because some field in rows 7 to 11 holds text. Example: seven full rows plus "5"
                ' typed into txt4(9) lands here.
                Dim i As Object

                ' The message is split over two lines with vbCrLf. Unlike the per-field branches,
                ' it focuses no box, because the code does not single out which field in rows 7 to
                ' 11 caused the failure.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
                i = Val("")
                Text1.Text = ""
                Exit Sub
            End If

        Else

            ' The data is saved before the form closes, and only after every check has passed.
            SetMajikiri3Data()
            ' Closing this form does not stop the method. The lines after it still run, so
            ' frmKakuData is shown and updated after this form has closed.
            Me.Close()
            ' frmKakuData is used through its default instance, so Show and the lblOK change below
            ' act on the same shared form object.
            frmKakuData.Show()
            ' The done marker on the main screen is shown only on this success path, never after a
            ' failed check.
            frmKakuData.lblOK(11).Visible = True
        End If
    End Sub

End Class
