' Validates a grid of up to twelve partition rows against an expected row count and passes the
' data on only when the count matches exactly. Each row has four fields: a name (txt1), an
' adjacent space number (txt4), an area (txt5) and a heat transmission coefficient (txt6). Tyui4
' requires rows 0 to 3 to be complete and rows 4 to 11 to be blank, and Tyui5 requires rows 0 to 4
' to be complete and rows 5 to 11 to be blank. On any mismatch a warning box reports the first
' problem found, Text1 is cleared and the form stays open. On a match the data is stored through
' SetMajikiri3Data, this form closes, and frmKakuData is shown with its lblOK(11) label made
' visible.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Math
Partial Friend Class frmMajikiri3
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Checks the four-row case. Row indexes 0 to 3 match the circled numbers ① to ④ in the
	''' messages, so a fault reported for ② is in index 1.
	''' </summary>
	Sub Tyui4()

		' True when any of the 16 required fields is empty or any of the 32 fields in rows 4 to 11
		' holds text, so it is false only for exactly four complete rows. Or evaluates all 48
		' tests rather than stopping at the first true one.
		If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt1(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
            Dim valResult As Object

			' Tested first: if the fourth row is entirely blank, the user has likely filled fewer
			' rows than the count, so a count warning is shown instead of a field message.
			' Example: with rows 0 to 2 complete and row 3 blank, the count warning appears; if
			' row 3 has only its name filled, control falls through to the message about its
			' adjacent space number.
			If txt1(3).Text = "" And txt4(3).Text = "" And txt5(3).Text = "" And txt6(3).Text = "" Then
				' Every failure path uses the exclamation icon and the same caption, and only the
				' message text differs.
				MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
				valResult = Val("")
                ' Each failure clears Text1 and leaves the form open, so nothing is passed on
                ' until the grid is corrected.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' From here the branches scan the rows in order, and within each row they check
                ' name, space number, area and coefficient in that order, so only the first empty
                ' required field is reported.
                MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                ' Moving focus to the missing box lets the user type the value at once, and every
                ' field branch ends the same way for its own box.
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            Else
                ' Reached only when all required fields are filled, so the outer condition must
                ' have come from text in some row at index 4 or above. No focus is set because the
                ' offending box is not located.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
            End If

        Else
            ' Runs before Me.Close, while this form and its text boxes are still open.
            Call SetMajikiri3Data()
            Me.Close()
            ' frmKakuData is referenced by its class name, so its default instance is shown here,
            ' and the next line changes a label on that same instance.
            frmKakuData.Show()
            ' The index is fixed at 11, so Tyui4 and Tyui5 both mark the same label on success.
            frmKakuData.lblOK(11).Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same validation as Tyui4 but for five rows: indexes 0 to 4 must be complete and 5 to 11
    ''' blank. Changing the expected count means editing the outer condition and the last-row check,
    ''' and adding field branches for the new row.
    ''' </summary>
    Sub Tyui5()

        ' Differs from the Tyui4 condition only in row 4, whose fields are now tested for being
        ' empty instead of holding text. That gives 20 required fields and 28 fields that must
        ' stay blank.
        If txt1(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt1(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt1(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt1(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt1(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt1(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt1(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt1(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt1(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt1(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt1(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt1(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Then
            Dim valResult As Object

            ' Treats index 4 as the last expected row. With rows 0 to 3 complete and row 4 blank,
            ' this gives the count warning rather than a message about ⑤.
            If txt1(4).Text = "" And txt4(4).Text = "" And txt5(4).Text = "" And txt6(4).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                MsgBox("①の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(0).Focus()
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt1(1).Text = "" Then
                MsgBox("②の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt1(4).Text = "" Then
                ' The branches for index 4 (⑤) are the only ones not in Tyui4, and they follow the
                ' same name, space number, area, coefficient order.
                MsgBox("⑤の薄い間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt4(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の熱貫流率が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            Else
                ' As in Tyui4, reached only when rows 0 to 4 are complete and some row at index 5
                ' or above holds text.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                valResult = Val("")
                Text1.Text = ""
            End If
        Else
            ' The success path matches Tyui4 exactly, so both counts store the data and return to
            ' frmKakuData the same way.
            Call SetMajikiri3Data()
            Me.Close()
            frmKakuData.Show()
            frmKakuData.lblOK(11).Visible = True
        End If

    End Sub

End Class
