' Checks that a floor entry grid was filled to exactly a stated number of rows, then saves it and
' returns to the confirmation screen. Each row spans four control arrays indexed 0 to 11: txt1
' (floor name), cboHekitai (wall member), txt4 (adjacent space number) and txt5 (area), with the
' meanings taken from the messages shown. Tyui4 expects rows 0–3 complete and rows 4–11 blank, and
' Tyui5 expects rows 0–4 complete and rows 5–11 blank. On the first problem found, a message is
' shown, Text1 is cleared and, where one field is to blame, that field gets focus; otherwise
' SetYuka2Data saves, the form closes and frmKakuData is shown with lblOK(7) made visible.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmYuka2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Validates a four-row entry, so row 3 is the last row that may hold data. Nothing is saved
	''' unless every check passes, and each failing path leaves the form open for correction.
	''' </summary>
	Public Sub Tyui4()
        
        '    # 最後に入力するデータが4行目(index=3)の場合
        If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "") Or (txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "") Or (txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "") Or (txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "") Or (txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt4(4).Text <> "" Or txt5(4).Text <> "") Or (txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "") Or (txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "") Or (txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "") Or (txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "") Or (txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "") Or (txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "") Or (txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "") Then
            ' A fully blank row 3 is reported first as a likely wrong row count, before the
            ' per-field checks. So with rows 0–2 partly empty and row 3 blank, the user sees only
            ' this general message and no field gets focus.
            If txt1(3).Text = "" And cboHekitai(3).Text = "" And txt4(3).Text = "" And txt5(3).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Exit Sub
            End If
            ' Rows are checked from 0 to 3. Within a row the order is name, wall member, adjacent
            ' space number, then area. Only the first empty field is reported and focused, and the
            ' method exits, so later gaps surface on the next attempt. The circled digits in the
            ' messages number rows from 1, so ① is index 0.
            If txt1(0).Text = "" Then
                MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(0).Focus()
                Exit Sub
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
                Exit Sub
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(0).Focus()
                Exit Sub
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()
                Exit Sub
            End If
            ' Row 1 is reached only when every field of row 0 is filled, because each failing
            ' check above exits.
            If txt1(1).Text = "" Then
                MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(1).Focus()
                Exit Sub
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()
                Exit Sub
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(1).Focus()
                Exit Sub
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(1).Focus()
                Exit Sub
            End If
            ' The same pattern applies for row 2, shown to the user as ③.
            If txt1(2).Text = "" Then
                MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(2).Focus()
                Exit Sub
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(2).Focus()
                Exit Sub
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(2).Focus()
                Exit Sub
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(2).Focus()
                Exit Sub
            End If
            ' Row 3 can only be partly filled here, since a fully blank row 3 has already left the
            ' method above.
            If txt1(3).Text = "" Then
                MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(3).Focus()
                Exit Sub
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(3).Focus()
                Exit Sub
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(3).Focus()
                Exit Sub
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(3).Focus()
                Exit Sub
            Else
                ' Reaching this branch means rows 0–3 are all complete, so the outer condition was
                ' true only because some row from 4 to 11 holds data. For example, with rows 0–3
                ' filled and just an area typed in row 6, the blank-row-3 check is skipped and all
                ' sixteen field checks pass. This message then appears without focusing any
                ' control.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Exit Sub
            End If
        Else
            '間違いがなかった場合の動作
            Call SetYuka2Data()     '入力したデータを保存
            ' The save has already run on the validated rows by this point. Close does not end the
            ' method, so the lines after it still run and show the confirmation form.
            Me.Close()              '保存して終了
            frmKakuData.Show()      '確認画面に戻る準備
            ' After a successful save, index 7 of lblOK on the confirmation form is made visible.
            ' The failure paths never touch it.
            frmKakuData.lblOK(7).Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs the same validation as Tyui4, but for five rows: rows 0–4 must be complete and rows
    ''' 5–11 blank. Row 4 therefore takes the place of row 3 as the last required row.
    ''' </summary>
    Public Sub Tyui5()
        
        ' Compared with Tyui4, row 4 moves from the must-be-empty group to the must-be-complete
        ' group; the rest of the expression is unchanged. The expression is true if any of the
        ' twenty fields in rows 0–4 is empty or any of the twenty-eight fields in rows 5–11 has
        ' text.
        If (txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt4(0).Text = "" Or txt5(0).Text = "") Or (txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt4(1).Text = "" Or txt5(1).Text = "") Or (txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt4(2).Text = "" Or txt5(2).Text = "") Or (txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt4(3).Text = "" Or txt5(3).Text = "") Or (txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt4(4).Text = "" Or txt5(4).Text = "") Or (txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt4(5).Text <> "" Or txt5(5).Text <> "") Or (txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt4(6).Text <> "" Or txt5(6).Text <> "") Or (txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt4(7).Text <> "" Or txt5(7).Text <> "") Or (txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt4(8).Text <> "" Or txt5(8).Text <> "") Or (txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt4(9).Text <> "" Or txt5(9).Text <> "") Or (txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "") Or (txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "") Then
            ' A fully blank row 4 suggests only four rows were entered, so this general warning
            ' comes before any per-field check and takes priority over gaps in earlier rows.
            If txt1(4).Text = "" And cboHekitai(4).Text = "" And txt4(4).Text = "" And txt5(4).Text = "" Then
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Exit Sub
            End If
            ' Rows 0–3 are checked exactly as in Tyui4. Each row is checked only after the
            ' previous one is complete, and checking stops at the first empty field.
            If txt1(0).Text = "" Then
                MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(0).Focus()
                Exit Sub
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
                Exit Sub
            ElseIf txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(0).Focus()
                Exit Sub
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(0).Focus()
                Exit Sub
            End If
            If txt1(1).Text = "" Then
                MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(1).Focus()
                Exit Sub
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()
                Exit Sub
            ElseIf txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(1).Focus()
                Exit Sub
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(1).Focus()
                Exit Sub
            End If
            If txt1(2).Text = "" Then
                MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(2).Focus()
                Exit Sub
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(2).Focus()
                Exit Sub
            ElseIf txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(2).Focus()
                Exit Sub
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(2).Focus()
                Exit Sub
            End If
            If txt1(3).Text = "" Then
                MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(3).Focus()
                Exit Sub
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(3).Focus()
                Exit Sub
            ElseIf txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(3).Focus()
                Exit Sub
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(3).Focus()
                Exit Sub
            End If
            ' Row 4 is the last row checked. It can only be partly filled here, because the fully
            ' blank case already left the method.
            If txt1(4).Text = "" Then
                MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt1(4).Focus()
                Exit Sub
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(4).Focus()
                Exit Sub
            ElseIf txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt4(4).Focus()
                Exit Sub
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                txt5(4).Focus()
                Exit Sub
            Else
                ' Reached when rows 0–4 are complete, so the failure came from text somewhere in
                ' rows 5–11. For example, five full rows plus a floor name typed in row 9 lands
                ' here with no control focused.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Exit Sub
            End If
        Else
            '間違いがなかった場合の動作
            Call SetYuka2Data()     '入力したデータを保存
            ' The closing sequence matches Tyui4's success path: save first, then close, then show
            ' the confirmation form.
            Me.Close()              '保存して終了
            frmKakuData.Show()      '確認画面に戻る準備
            ' Tyui4 and Tyui5 set the same label index on success.
            frmKakuData.lblOK(7).Visible = True
        End If
    End Sub
End Class
