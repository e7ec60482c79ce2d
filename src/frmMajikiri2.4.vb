' Checks a twelve-row entry grid on this form and moves on to the next form only when every cell
' is filled. Row i (0 to 11) is made of four controls: txt1(i) for the partition name,
' cboHekitai(i) for the wall element, txt4(i) for the adjacent space number and txt5(i) for the
' area. Tyui12 first tests all 48 cells in one condition. Any blank cell leads to a diagnosis that
' reports a single problem, clears Text1 and stops. With no blanks it calls SetMajikiri2Data,
' closes this form, then shows frmKakuData with lblOK(10) visible.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The only way through is with all twelve rows complete; no path accepts fewer rows. A cell
    ''' counts as empty only when its Text equals "", so a cell holding just a space passes. The
    ''' space number and area are not checked for being numeric here.
    ''' </summary>
    Sub Tyui12()
        ' Or is used, not OrElse, so all 48 Text reads run even after a blank is found. The result
        ' is the same; only the short-circuit is lost. When every control holds text, the whole
        ' block is skipped and the save-and-close steps below run.
        If Me.txt1(0).Text = "" Or cboHekitai(0).Text = "" Or Me.txt4(0).Text = "" Or Me.txt5(0).Text = "" Or Me.txt1(1).Text = "" Or cboHekitai(1).Text = "" Or Me.txt4(1).Text = "" Or Me.txt5(1).Text = "" Or Me.txt1(2).Text = "" Or cboHekitai(2).Text = "" Or Me.txt4(2).Text = "" Or Me.txt5(2).Text = "" Or Me.txt1(3).Text = "" Or cboHekitai(3).Text = "" Or Me.txt4(3).Text = "" Or Me.txt5(3).Text = "" Or Me.txt1(4).Text = "" Or cboHekitai(4).Text = "" Or Me.txt4(4).Text = "" Or Me.txt5(4).Text = "" Or Me.txt1(5).Text = "" Or cboHekitai(5).Text = "" Or Me.txt4(5).Text = "" Or Me.txt5(5).Text = "" Or Me.txt1(6).Text = "" Or cboHekitai(6).Text = "" Or Me.txt4(6).Text = "" Or Me.txt5(6).Text = "" Or Me.txt1(7).Text = "" Or cboHekitai(7).Text = "" Or Me.txt4(7).Text = "" Or Me.txt5(7).Text = "" Or Me.txt1(8).Text = "" Or cboHekitai(8).Text = "" Or Me.txt4(8).Text = "" Or Me.txt5(8).Text = "" Or Me.txt1(9).Text = "" Or cboHekitai(9).Text = "" Or Me.txt4(9).Text = "" Or Me.txt5(9).Text = "" Or Me.txt1(10).Text = "" Or cboHekitai(10).Text = "" Or Me.txt4(10).Text = "" Or Me.txt5(10).Text = "" Or Me.txt1(11).Text = "" Or cboHekitai(11).Text = "" Or Me.txt4(11).Text = "" Or Me.txt5(11).Text = "" Then
            ' This runs before any per-field message. When the last row is wholly blank, the user
            ' is told the row count may be wrong instead of being sent to a cell. Example: with
            ' rows ① to ⑤ filled and ⑥ to ⑫ empty, this one message appears, not "name of ⑥
            ' missing", because row ⑫ is entirely empty. A partly filled row ⑫ goes on to the
            ' per-field checks.
            If Me.txt1(11).Text = "" And cboHekitai(11).Text = "" And Me.txt4(11).Text = "" And Me.txt5(11).Text = "" Then
                ' Style 48 is the exclamation icon with only an OK button. Every message in this
                ' method uses it and the same caption.
                MsgBox("数が間違っている可能性があります！！", 48, "LESCOM")
                Val("")
                ' Every failure path clears Text1 before leaving, so a rejected attempt never
                ' leaves a value there.
                Me.Text1.Text = ""
                Exit Sub
            End If
            ' From here the rows are scanned from ① to ⑫. Within a row the order is name, wall
            ' element, space number, then area. Only the first blank found is reported, so the
            ' user fills gaps one at a time from the top.
            If Me.txt1(0).Text = "" Then
                MsgBox("①の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                ' Focus moves to the blank control so the user can type into it at once.
                Me.txt1(0).Focus()
                Exit Sub
            End If
            ' The combo is tested by its Text. Depending on its drop-down style, typed text can
            ' satisfy this check as well as a choice from the list.
            If cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(0).Focus()
                Exit Sub
            End If
            If Me.txt4(0).Text = "" Then
                MsgBox("①の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(0).Focus()
                Exit Sub
            End If
            If Me.txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(0).Focus()
                Exit Sub
            End If

            ' Row ② repeats the four checks of row ① with index 1. The circled numeral in each
            ' message is the control index plus one, so index 1 is reported as ②.
            If Me.txt1(1).Text = "" Then
                MsgBox("②の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(1).Focus()
                Exit Sub
            End If
            If cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(1).Focus()
                Exit Sub
            End If
            If Me.txt4(1).Text = "" Then
                MsgBox("②の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(1).Focus()
                Exit Sub
            End If
            If Me.txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(1).Focus()
                Exit Sub
            End If

            ' Row ③, index 2. Same four checks, same order, each ending the method at the first
            ' blank.
            If Me.txt1(2).Text = "" Then
                MsgBox("③の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(2).Focus()
                Exit Sub
            End If
            If cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(2).Focus()
                Exit Sub
            End If
            If Me.txt4(2).Text = "" Then
                MsgBox("③の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(2).Focus()
                Exit Sub
            End If
            If Me.txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(2).Focus()
                Exit Sub
            End If

            ' Row ④, index 3.
            If Me.txt1(3).Text = "" Then
                MsgBox("④の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(3).Focus()
                Exit Sub
            End If
            If cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(3).Focus()
                Exit Sub
            End If
            If Me.txt4(3).Text = "" Then
                MsgBox("④の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(3).Focus()
                Exit Sub
            End If
            If Me.txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(3).Focus()
                Exit Sub
            End If

            ' Row ⑤, index 4. The message numeral and the control index must stay in step if rows
            ' are added or reordered.
            If Me.txt1(4).Text = "" Then
                MsgBox("⑤の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(4).Focus()
                Exit Sub
            End If
            If cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(4).Focus()
                Exit Sub
            End If
            If Me.txt4(4).Text = "" Then
                MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(4).Focus()
                Exit Sub
            End If
            If Me.txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(4).Focus()
                Exit Sub
            End If

            ' Row ⑥, index 5.
            If Me.txt1(5).Text = "" Then
                MsgBox("⑥の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(5).Focus()
                Exit Sub
            End If
            If cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(5).Focus()
                Exit Sub
            End If
            If Me.txt4(5).Text = "" Then
                MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(5).Focus()
                Exit Sub
            End If
            If Me.txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(5).Focus()
                Exit Sub
            End If

            ' Row ⑦, index 6.
            If Me.txt1(6).Text = "" Then
                MsgBox("⑦の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(6).Focus()
                Exit Sub
            End If
            If cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(6).Focus()
                Exit Sub
            End If
            If Me.txt4(6).Text = "" Then
                MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(6).Focus()
                Exit Sub
            End If
            If Me.txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(6).Focus()
                Exit Sub
            End If

            ' Row ⑧, index 7.
            If Me.txt1(7).Text = "" Then
                MsgBox("⑧の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(7).Focus()
                Exit Sub
            End If
            If cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(7).Focus()
                Exit Sub
            End If
            If Me.txt4(7).Text = "" Then
                MsgBox("⑧の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(7).Focus()
                Exit Sub
            End If
            If Me.txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(7).Focus()
                Exit Sub
            End If

            ' Row ⑨, index 8.
            If Me.txt1(8).Text = "" Then
                MsgBox("⑨の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(8).Focus()
                Exit Sub
            End If
            If cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(8).Focus()
                Exit Sub
            End If
            If Me.txt4(8).Text = "" Then
                MsgBox("⑨の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(8).Focus()
                Exit Sub
            End If
            If Me.txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(8).Focus()
                Exit Sub
            End If

            ' Row ⑩, index 9.
            If Me.txt1(9).Text = "" Then
                MsgBox("⑩の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(9).Focus()
                Exit Sub
            End If
            If cboHekitai(9).Text = "" Then
                MsgBox("⑩の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(9).Focus()
                Exit Sub
            End If
            If Me.txt4(9).Text = "" Then
                MsgBox("⑩の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(9).Focus()
                Exit Sub
            End If
            If Me.txt5(9).Text = "" Then
                MsgBox("⑩の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(9).Focus()
                Exit Sub
            End If

            ' Row ⑪, index 10.
            If Me.txt1(10).Text = "" Then
                MsgBox("⑪の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(10).Focus()
                Exit Sub
            End If
            If cboHekitai(10).Text = "" Then
                MsgBox("⑪の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(10).Focus()
                Exit Sub
            End If
            If Me.txt4(10).Text = "" Then
                MsgBox("⑪の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(10).Focus()
                Exit Sub
            End If
            If Me.txt5(10).Text = "" Then
                MsgBox("⑪の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(10).Focus()
                Exit Sub
            End If

            ' Row ⑫ is reached here only when it is partly filled, because the wholly blank case
            ' was handled before the scan began.
            If Me.txt1(11).Text = "" Then
                MsgBox("⑫の間仕切り名称が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt1(11).Focus()
                Exit Sub
            End If
            If cboHekitai(11).Text = "" Then
                MsgBox("⑫の壁体部位が選択されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                cboHekitai(11).Focus()
                Exit Sub
            End If
            If Me.txt4(11).Text = "" Then
                MsgBox("⑫の隣接するスペースＮＯ．が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt4(11).Focus()
                Exit Sub
            End If
            If Me.txt5(11).Text = "" Then
                MsgBox("⑫の面積が入力されていません。", 48, "LESCOM")
                Val("")
                Me.Text1.Text = ""
                Me.txt5(11).Focus()
                Exit Sub
            End If

            MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", 48, "LESCOM")
            Val("")
            Me.Text1.Text = ""
            Exit Sub

        End If

        ' Reached only when all 48 cells are non-empty. SetMajikiri2Data runs before Close, while
        ' this form and its controls are still open.
        Call SetMajikiri2Data()

        ' Closing comes before showing frmKakuData, so this form is already gone when the next one
        ' appears.
        Call Me.Close()

        Call frmKakuData.Show()
        ' The label is made visible after Show, on the same frmKakuData instance that was just
        ' shown.
        frmKakuData.lblOK(10).Visible = True
        Exit Sub
    End Sub
End Class
