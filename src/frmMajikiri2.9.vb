' Validates a grid of partition rows on the form before its data is accepted. Each row has four
' controls at the same index: a name text box (txt1), a wall-part combo box (cboHekitai), an
' adjacent-space-number text box (txt4) and an area text box (txt5). Tyui8 accepts only when rows
' 0 to 7 are all filled and rows 8 to 11 are all empty. On success it hands off to
' SetMajikiri2Data, closes this form and opens frmKakuData; on failure it shows a message and
' stays on this form.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks only whether each field is empty, never its content, so an area of "abc" passes here.
    ''' Every failure path shows one message, clears Text1, moves focus to the offending control
    ''' where there is one, and exits.
    ''' </summary>
    Public Sub Tyui8()
        ' Holds the result of Val("入力なし"). Val reads only leading numeric characters, so this
        ' string gives 0 on every failure path.
        Dim a As Object
        ' One combined test: true if any field in rows 0–7 is empty or any field in rows 8–11 is
        ' filled. VB's Or does not short-circuit, so every Text is read, which has no effect
        ' beyond the cost. If the test is false, the input holds exactly eight complete rows and
        ' the Else branch runs.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt4(5).Text = "" Or txt5(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt4(6).Text = "" Or txt5(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt4(7).Text = "" Or txt5(7).Text = "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' Checked before any single field. If row 7 (⑧) is wholly empty, the user probably
            ' entered fewer than eight rows, so a count warning is shown instead of a
            ' missing-field message. Example: rows 0–6 filled and row 3's area blank still gives
            ' this warning, not the row ④ message, because this test comes first.
            If txt1(7).Text = "" And cboHekitai(7).Text = "" And txt4(7).Text = "" And txt5(7).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                Exit Sub
            End If
            ' From here each row 0–7 is checked field by field in the order name, wall part,
            ' adjacent space number, area. The first empty field found gets the message and the
            ' focus. The circled digit in each message is the row index plus one.
            If txt1(0).Text = "" Then
                MsgBox("①の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(0).Focus()
                Exit Sub
            End If
            ' A combo box counts as empty by its Text, so typed text passes this check even if it
            ' was not picked from the list.
            If cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(0).Focus()
                Exit Sub
            End If
            If txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(0).Focus()
                Exit Sub
            End If
            If txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(0).Focus()
                Exit Sub
            End If
            ' Row ② (index 1) repeats the same four checks as row ①. The later blocks through ⑧
            ' follow the same pattern, each with its own index and digit.
            If txt1(1).Text = "" Then
                MsgBox("②の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(1).Focus()
                Exit Sub
            End If
            If cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(1).Focus()
                Exit Sub
            End If
            If txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(1).Focus()
                Exit Sub
            End If
            If txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(1).Focus()
                Exit Sub
            End If
            If txt1(2).Text = "" Then
                MsgBox("③の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(2).Focus()
                Exit Sub
            End If
            If cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(2).Focus()
                Exit Sub
            End If
            If txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(2).Focus()
                Exit Sub
            End If
            If txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(2).Focus()
                Exit Sub
            End If
            If txt1(3).Text = "" Then
                MsgBox("④の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(3).Focus()
                Exit Sub
            End If
            If cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(3).Focus()
                Exit Sub
            End If
            If txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(3).Focus()
                Exit Sub
            End If
            If txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(3).Focus()
                Exit Sub
            End If
            If txt1(4).Text = "" Then
                MsgBox("⑤の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(4).Focus()
                Exit Sub
            End If
            If cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(4).Focus()
                Exit Sub
            End If
            If txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(4).Focus()
                Exit Sub
            End If
            If txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(4).Focus()
                Exit Sub
            End If
            If txt1(5).Text = "" Then
                MsgBox("⑥の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(5).Focus()
                Exit Sub
            End If
            If cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(5).Focus()
                Exit Sub
            End If
            If txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(5).Focus()
                Exit Sub
            End If
            If txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(5).Focus()
                Exit Sub
            End If
            If txt1(6).Text = "" Then
                MsgBox("⑦の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(6).Focus()
                Exit Sub
            End If
            If cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(6).Focus()
                Exit Sub
            End If
            If txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(6).Focus()
                Exit Sub
            End If
            If txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(6).Focus()
                Exit Sub
            End If
            ' Row ⑧ is reached only when it is partly filled, since the wholly empty case was
            ' caught earlier. Example: name and wall part filled, space number blank, gives the ⑧
            ' space-number message.
            If txt1(7).Text = "" Then
                MsgBox("⑧の間仕切り名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt1(7).Focus()
                Exit Sub
            End If
            If cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                cboHekitai(7).Focus()
                Exit Sub
            End If
            If txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt4(7).Focus()
                Exit Sub
            End If
            If txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                a = Val("入力なし")
                Text1.Text = ""
                txt5(7).Focus()
                Exit Sub
            End If

            ' Reached only when every field in rows 0–7 is filled. The outer test can then only
            ' have failed because some field in rows 8–11 holds text. Example: eight full rows
            ' plus "12" in txt5(9) ends here, and no focus is set because no single blank field is
            ' to blame.
            MsgBox("数が間違っているか" & vbNewLine & _
            "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            a = Val("入力なし")
            Text1.Text = ""
        Else
            ' Runs only after all checks pass, and before Me.Close(), so it executes while this
            ' form is still open.
            SetMajikiri2Data()
            Me.Close()
            ' Opens frmKakuData after this form is closed, passing control back to that form.
            frmKakuData.Show()
            ' Sets lblOK(10) visible on the form just shown; it is changed only on this success
            ' path.
            frmKakuData.lblOK(10).Visible = True
        End If

    End Sub

End Class
