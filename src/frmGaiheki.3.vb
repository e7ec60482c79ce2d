' Validates an eleven-row exterior wall entry grid on the form, then hands the data off and moves
' on to the next form. Tyui11 first requires that indices 0–10 each carry a wall name, wall part,
' area, orientation and tilt angle, and that index 11 is left completely blank. It then checks
' that no solar absorptance in indices 0–10 exceeds 1. Each rejection shows a message, empties
' Text1, usually focuses the offending control, and returns without saving. Only when every check
' passes does it call SetGaihekiData, close this form, show frmKakuData and reveal its lblOK(1)
' label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form
	

    ''' <summary>
    ''' Each row index i (0 to 10) appears to the user as circled number i+1, so index 0 is ① and
    ''' index 10 is ⑪. The checks run in a fixed order: the fully blank index 10 test, the per-field
    ''' required walk, the extra-row test, then the absorptance range test. The first failure wins
    ''' and nothing after it runs. cboKage and txt8 are never required for indices 0–10; they are
    ''' only forbidden in index 11.
    ''' </summary>
    Public Sub Tyui11()

        ' The outer test is true when any required field in indices 0–10 is blank, or when any of
        ' those five fields in index 11 holds text. VB's Or does not short-circuit, so all 60
        ' comparisons (12 rows × 5 fields) are evaluated. Example: with indices 0–10 fully filled,
        ' any text in txt6(11) still makes the test true, through the last clause alone.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or
               txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or
               txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or
               txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or
               txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or
               txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or
               txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or
               txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or
               txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or
               txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt7(9).Text = "" Or
               txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt5(10).Text = "" Or txt6(10).Text = "" Or txt7(10).Text = "" Or
               txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then


            ' This runs before the per-field walk, so a grid whose index 10 is entirely empty,
            ' including its optional cboKage and txt8, gets the count warning instead of a pointer
            ' at ⑪'s name. Example: rows filled through index 9 with index 10 untouched trip the
            ' outer test via txt1(10) and land here. If even index 10's absorptance is typed, this
            ' block is skipped and the walk below reports the first blank field.
            If txt1(10).Text = "" And cboHekitai(10).Text = "" And cboKage(10).Text = "" And txt5(10).Text = "" And txt6(10).Text = "" And txt7(10).Text = "" And txt8(10).Text = "" Then

                ' The message only hints that the entered count may be wrong; no control is
                ' focused, so the user decides what to correct.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                ' Every rejection path empties Text1 before returning, so a failed attempt always
                ' leaves it blank.
                Text1.Text = ""


                ' Returning here skips SetGaihekiData and the form switch at the end, so nothing
                ' from this attempt is passed on.
                Exit Sub

            End If

            '------------------------
            '　10データがない場合
            '------------------------


            If txt1(0).Text = "" Then

                ' The walk goes row by row and, inside a row, checks name, wall part, area,
                ' orientation, then tilt; the message names the first blank field it meets.
                ' Example: if ①'s area and ②'s name are both blank, only ①'s area is reported.
                MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                ' Focus goes to the exact field the message names, so the user can type the
                ' missing value straight away.
                txt1(0).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(0).Text = "" Then

                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(0).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(0).Text = "" Then

                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(0).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(0).Text = "" Then

                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(0).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(0).Text = "" Then

                ' Tilt is the last required field of a row; once ①'s tilt is present, the walk
                ' moves on to ②'s name.
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(0).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(1).Text = "" Then

                ' Reaching ② implies every required ① field was non-empty; each later branch
                ' likewise relies on all earlier rows having passed.
                MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(1).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(1).Text = "" Then

                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(1).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(1).Text = "" Then

                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(1).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(1).Text = "" Then

                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(1).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(1).Text = "" Then

                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(1).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(2).Text = "" Then

                ' The same five-field order repeats for ③ through ⑪, each branch differing only in
                ' index and circled number.
                MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(2).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(2).Text = "" Then

                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(2).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(2).Text = "" Then

                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(2).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(2).Text = "" Then

                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(2).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(2).Text = "" Then

                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(2).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(3).Text = "" Then

                MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(3).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(3).Text = "" Then

                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(3).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(3).Text = "" Then

                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(3).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(3).Text = "" Then

                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(3).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(3).Text = "" Then

                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(3).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(4).Text = "" Then

                MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(4).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(4).Text = "" Then

                MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(4).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(4).Text = "" Then

                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(4).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(4).Text = "" Then

                MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(4).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(4).Text = "" Then

                MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(4).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(5).Text = "" Then

                MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(5).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(5).Text = "" Then

                MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(5).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(5).Text = "" Then

                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(5).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(5).Text = "" Then

                MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(5).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(5).Text = "" Then

                MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(5).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(6).Text = "" Then

                MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(6).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(6).Text = "" Then

                MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(6).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(6).Text = "" Then

                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(6).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(6).Text = "" Then

                MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(6).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(6).Text = "" Then

                MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(6).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(7).Text = "" Then

                ' Row ⑧ and later are checked only after rows ① to ⑦ are complete, so at most one
                ' message appears per attempt.
                MsgBox("⑧の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(7).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(7).Text = "" Then

                MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(7).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(7).Text = "" Then

                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(7).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(7).Text = "" Then

                MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(7).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(7).Text = "" Then

                MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(7).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(8).Text = "" Then

                MsgBox("⑨の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(8).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(8).Text = "" Then

                MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(8).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(8).Text = "" Then

                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(8).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(8).Text = "" Then

                MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(8).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(8).Text = "" Then

                MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(8).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(9).Text = "" Then

                MsgBox("⑩の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(9).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(9).Text = "" Then

                MsgBox("⑩の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(9).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(9).Text = "" Then

                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(9).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(9).Text = "" Then

                MsgBox("⑩の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(9).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(9).Text = "" Then

                MsgBox("⑩の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(9).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt1(10).Text = "" Then

                ' ⑪ is reached only when at least one of index 10's seven controls is filled,
                ' because the fully blank case was handled above.
                MsgBox("⑪の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt1(10).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf cboHekitai(10).Text = "" Then

                MsgBox("⑪の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                cboHekitai(10).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt5(10).Text = "" Then

                MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt5(10).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt6(10).Text = "" Then

                MsgBox("⑪の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt6(10).Focus()

                'エンターキー移動

                Exit Sub

            ElseIf txt7(10).Text = "" Then

                MsgBox("⑪の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                txt7(10).Focus()

                'エンターキー移動

                Exit Sub

            Else

                ' Reached only when all 55 required fields in indices 0–10 are filled, so the
                ' outer test fired from text in index 11. The message therefore reports data
                ' beyond the entered count.
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

                Val("")

                Text1.Text = ""

                ' Leaving here keeps the index 11 text in place; while it remains, the outer test
                ' stays true and every attempt ends in this branch.
                Exit Sub

            End If

        ElseIf cboKage(11).Text <> "" Or txt8(11).Text <> "" Then

            ' Index 11's optional cboKage and txt8 are not part of the outer test, so they get
            ' their own check. Text in either one rejects the entry even when the five main fields
            ' of index 11 are blank.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            Exit Sub

            '入力した数より大きい箇所にデータが入力されている
        End If

        ' Val reads the leading number of the text and returns 0 for blank or non-numeric text, so
        ' an empty absorptance passes. Only values strictly above 1 are refused: "1" passes, "1.2"
        ' fails, and "1,5" reads as 1 and passes. Index 11 is not checked here because the earlier
        ' tests already forced it empty.
        If Val(txt8(0).Text) > 1 Then

            ' As in the required-field walk, only the first offending row in index order is
            ' reported.
            MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            ' Focus lands on the absorptance box of the row named in the message.
            txt8(0).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(1).Text) > 1 Then

            MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(1).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(2).Text) > 1 Then

            MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(2).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(3).Text) > 1 Then

            MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(3).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(4).Text) > 1 Then

            MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(4).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(5).Text) > 1 Then

            MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(5).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(6).Text) > 1 Then

            MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(6).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(7).Text) > 1 Then

            MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(7).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(8).Text) > 1 Then

            MsgBox("⑨の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(8).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(9).Text) > 1 Then

            MsgBox("⑩の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(9).Focus()

            'エンターキー移動

            Exit Sub

        ElseIf Val(txt8(10).Text) > 1 Then

            ' Index 10 is the last row range-checked, matching the eleven rows that the
            ' required-field walk covers.
            MsgBox("⑪の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")

            Val("")

            Text1.Text = ""

            txt8(10).Focus()

            'エンターキー移動

            Exit Sub

        End If


        ' Runs only once every check above has passed, so it sees all required fields filled in
        ' indices 0–10 and index 11 empty.
        SetGaihekiData()

        ' This form is closed before frmKakuData is shown.
        Close()

        ' Both this line and the next refer to frmKakuData by the same name, so the label change
        ' applies to the form just shown.
        frmKakuData.Show()

        ' lblOK(1) is made visible only on this success path, so it appears only after a full pass
        ' of every check in Tyui11.
        frmKakuData.lblOK(1).Visible = True

    End Sub

End Class
