Partial Class frmGaiheki
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Validates the twelve exterior-wall rows and stops at the first problem. It shows one
	''' message, moves focus to the offending control where there is one, and clears Text1. Required
	''' fields are checked before absorptance, so an absorptance error is reported only once all
	''' required fields are filled. Rows ① to ⑫ are indexes 0 to 11 of each control array.
	''' </summary>
	Public Sub Tyui12()
' Declared as Object and local to this method, so each value a branch below stores in it is held
' boxed and goes out of scope when Tyui12 returns. No other method can read it.
Dim buhi_scnt As Object

        ' Entry test: true when any of the five required fields (name, wall type, area,
        ' orientation, tilt) is blank in any of the twelve rows. Shading (cboKage) and absorptance
        ' (txt8) are not part of it, so they may stay empty. VB's Or does not short-circuit, so
        ' all sixty controls are read every time. A field holding only a space is not blank here,
        ' because the comparison is with "" exactly.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text = "" Or cboHekitai(3).Text = "" Or txt5(3).Text = "" Or txt6(3).Text = "" Or txt7(3).Text = "" Or txt1(4).Text = "" Or cboHekitai(4).Text = "" Or txt5(4).Text = "" Or txt6(4).Text = "" Or txt7(4).Text = "" Or txt1(5).Text = "" Or cboHekitai(5).Text = "" Or txt5(5).Text = "" Or txt6(5).Text = "" Or txt7(5).Text = "" Or txt1(6).Text = "" Or cboHekitai(6).Text = "" Or txt5(6).Text = "" Or txt6(6).Text = "" Or txt7(6).Text = "" Or txt1(7).Text = "" Or cboHekitai(7).Text = "" Or txt5(7).Text = "" Or txt6(7).Text = "" Or txt7(7).Text = "" Or txt1(8).Text = "" Or cboHekitai(8).Text = "" Or txt5(8).Text = "" Or txt6(8).Text = "" Or txt7(8).Text = "" Or txt1(9).Text = "" Or cboHekitai(9).Text = "" Or txt5(9).Text = "" Or txt6(9).Text = "" Or txt7(9).Text = "" Or txt1(10).Text = "" Or cboHekitai(10).Text = "" Or txt5(10).Text = "" Or txt6(10).Text = "" Or txt7(10).Text = "" Or txt1(11).Text = "" Or cboHekitai(11).Text = "" Or txt5(11).Text = "" Or txt6(11).Text = "" Or txt7(11).Text = "" Then
            ' This all-blank test on row ⑫ runs before any per-field check. So when the last row
            ' is completely empty, the user sees only the count warning, even if row ① also has
            ' gaps. It also looks at cboKage and txt8, which the outer test ignores. A row ⑫ with
            ' only shading or absorptance filled in therefore skips this warning and falls through
            ' to the field messages.
            If txt1(11).Text = "" And cboHekitai(11).Text = "" And cboKage(11).Text = "" And txt5(11).Text = "" And txt6(11).Text = "" And txt7(11).Text = "" And txt8(11).Text = "" Then
                ' No control gets focus after this warning, unlike the field messages below.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                ' This branch is reached whenever row ⑫ is wholly blank, even if rows ① to ⑪ are
                ' all complete. For example, eleven full rows and an empty twelfth still end here,
                ' because the entry test requires all five fields of every one of the twelve rows.
                buhi_scnt = Val("")
                ' Every rejected path clears Text1; the success path leaves it untouched.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' The ElseIf chain walks rows ① to ⑫ in order, and inside a row it checks name,
                ' wall type, area, orientation and tilt in that order. Only the first blank in
                ' that order is reported. For example, a blank tilt in row ① and a blank name in
                ' row ② give only the row ① tilt message, and Tyui12 must run again to report row
                ' ②.
                MsgBox("①の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                ' Each rejected branch repeats the same steps: the message, the reset of buhi_scnt
                ' and the clearing of Text1. Most branches then add a Focus call. A change to this
                ' pattern has to be made in every branch, including the absorptance branches
                ' further down.
                buhi_scnt = Val("")
                Text1.Text = ""
                ' MsgBox is modal, so Focus runs only after the user dismisses the message, and
                ' the caret then lands in the blank name box. The Boolean that Focus returns is
                ' not checked.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                ' Only an empty Text fails here. Any non-empty text in the combo box passes,
                ' whether or not it matches one of its items.
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                ' Area gets only the blank test, and nothing in this method reads its number. So
                ' text such as "abc" or "-5" in txt5 passes and reaches SetGaihekiData once every
                ' other check succeeds.
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                ' Orientation, like area, gets no range check here. Any non-blank text passes, so
                ' an orientation of 999 is accepted.
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                ' Tilt closes row ①. The chain moves on to row ② only when all five required
                ' fields of row ① hold text, so the user is guided through the rows strictly one
                ' at a time.
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(0).Focus()
            ElseIf txt1(1).Text = "" Then
                ' From row ② on, the same five branches repeat with the index raised by one,
                ' ending at index 11 for row ⑫. The circled number in each message must match the
                ' index used in that branch's condition and Focus call, or the user is sent to the
                ' wrong row.
                MsgBox("②の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt7(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(1).Focus()
            ElseIf txt1(2).Text = "" Then
                MsgBox("③の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt7(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(2).Focus()
            ElseIf txt1(3).Text = "" Then
                MsgBox("④の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(3).Focus()
            ElseIf cboHekitai(3).Text = "" Then
                MsgBox("④の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(3).Focus()
            ElseIf txt5(3).Text = "" Then
                MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(3).Focus()
            ElseIf txt6(3).Text = "" Then
                MsgBox("④の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(3).Focus()
            ElseIf txt7(3).Text = "" Then
                MsgBox("④の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(3).Focus()
            ElseIf txt1(4).Text = "" Then
                MsgBox("⑤の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(4).Focus()
            ElseIf cboHekitai(4).Text = "" Then
                MsgBox("⑤の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(4).Focus()
            ElseIf txt5(4).Text = "" Then
                MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(4).Focus()
            ElseIf txt6(4).Text = "" Then
                MsgBox("⑤の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(4).Focus()
            ElseIf txt7(4).Text = "" Then
                MsgBox("⑤の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(4).Focus()
            ElseIf txt1(5).Text = "" Then
                MsgBox("⑥の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(5).Focus()
            ElseIf cboHekitai(5).Text = "" Then
                MsgBox("⑥の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(5).Focus()
            ElseIf txt5(5).Text = "" Then
                MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(5).Focus()
            ElseIf txt6(5).Text = "" Then
                MsgBox("⑥の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(5).Focus()
            ElseIf txt7(5).Text = "" Then
                MsgBox("⑥の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(5).Focus()
            ElseIf txt1(6).Text = "" Then
                MsgBox("⑦の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(6).Focus()
            ElseIf cboHekitai(6).Text = "" Then
                MsgBox("⑦の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(6).Focus()
            ElseIf txt5(6).Text = "" Then
                MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(6).Focus()
            ElseIf txt6(6).Text = "" Then
                MsgBox("⑦の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(6).Focus()
            ElseIf txt7(6).Text = "" Then
                MsgBox("⑦の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(6).Focus()
            ElseIf txt1(7).Text = "" Then
                MsgBox("⑧の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(7).Focus()
            ElseIf cboHekitai(7).Text = "" Then
                MsgBox("⑧の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(7).Focus()
            ElseIf txt5(7).Text = "" Then
                MsgBox("⑧の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(7).Focus()
            ElseIf txt6(7).Text = "" Then
                MsgBox("⑧の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(7).Focus()
            ElseIf txt7(7).Text = "" Then
                MsgBox("⑧の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(7).Focus()
            ElseIf txt1(8).Text = "" Then
                MsgBox("⑨の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(8).Focus()
            ElseIf cboHekitai(8).Text = "" Then
                MsgBox("⑨の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(8).Focus()
            ElseIf txt5(8).Text = "" Then
                MsgBox("⑨の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(8).Focus()
            ElseIf txt6(8).Text = "" Then
                MsgBox("⑨の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(8).Focus()
            ElseIf txt7(8).Text = "" Then
                MsgBox("⑨の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(8).Focus()
            ElseIf txt1(9).Text = "" Then
                MsgBox("⑩の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(9).Focus()
            ElseIf cboHekitai(9).Text = "" Then
                MsgBox("⑩の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(9).Focus()
            ElseIf txt5(9).Text = "" Then
                MsgBox("⑩の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(9).Focus()
            ElseIf txt6(9).Text = "" Then
                MsgBox("⑩の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(9).Focus()
            ElseIf txt7(9).Text = "" Then
                MsgBox("⑩の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(9).Focus()
            ElseIf txt1(10).Text = "" Then
                ' A blank found here means rows ① to ⑩ are complete, because by this point the
                ' chain has passed fifty of the sixty required-field tests (ten rows of five).
                MsgBox("⑪の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(10).Focus()
            ElseIf cboHekitai(10).Text = "" Then
                MsgBox("⑪の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(10).Focus()
            ElseIf txt5(10).Text = "" Then
                MsgBox("⑪の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(10).Focus()
            ElseIf txt6(10).Text = "" Then
                MsgBox("⑪の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(10).Focus()
            ElseIf txt7(10).Text = "" Then
                MsgBox("⑪の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(10).Focus()
            ElseIf txt1(11).Text = "" Then
                ' Row ⑫ reaches this chain only when at least one of its seven fields holds text,
                ' since the wholly blank case was caught first. For example, a name in row ⑫ with
                ' no wall type leads to the next branch once rows ① to ⑪ are complete.
                MsgBox("⑫の外壁名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt1(11).Focus()
            ElseIf cboHekitai(11).Text = "" Then
                MsgBox("⑫の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                cboHekitai(11).Focus()
            ElseIf txt5(11).Text = "" Then
                MsgBox("⑫の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt5(11).Focus()
            ElseIf txt6(11).Text = "" Then
                MsgBox("⑫の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt6(11).Focus()
            ElseIf txt7(11).Text = "" Then
                ' Tilt of row ⑫ is the last required field tested, so this message appears only
                ' when the other fifty-nine required fields are filled.
                MsgBox("⑫の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt7(11).Focus()
            Else
                MsgBox("数が間違っているか" & vbNewLine & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
            End If
        Else
            ' Val reads only the leading number, so blank or non-numeric text gives 0 and passes,
            ' as do negative values; only values above 1 are refused. For example, "1.2" gives 1.2
            ' and is refused, while "0.8x" gives 0.8 and passes. "1,5" stops at the comma, gives 1
            ' and passes. Val always uses a period as the decimal point. Rows are tried in order
            ' and only the first one above 1 is reported.
            If Val(txt8(0).Text) > 1 Then
                ' This chain runs only when all sixty required fields hold text, so no row can be
                ' left out before SetGaihekiData is called. The limit is inclusive: "1" gives 1,
                ' which is not greater than 1 and passes, while "1.0001" is refused.
                MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                ' The text in txt8 is left exactly as typed, neither cleared nor clamped, so the
                ' user sees the rejected value in the box that now has focus.
                txt8(0).Focus()
            ElseIf Val(txt8(1).Text) > 1 Then
                ' Row ② is tested only after row ①'s absorptance has passed. For example, ① = 0.9
                ' with ② = 1.5 gives this message, while ① = 2 with ② = 1.5 gives only row ①'s
                ' message.
                MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(1).Focus()
            ElseIf Val(txt8(2).Text) > 1 Then
                MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(2).Focus()
            ElseIf Val(txt8(3).Text) > 1 Then
                MsgBox("④の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(3).Focus()
            ElseIf Val(txt8(4).Text) > 1 Then
                MsgBox("⑤の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(4).Focus()
            ElseIf Val(txt8(5).Text) > 1 Then
                MsgBox("⑥の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(5).Focus()
            ElseIf Val(txt8(6).Text) > 1 Then
                MsgBox("⑦の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(6).Focus()
            ElseIf Val(txt8(7).Text) > 1 Then
                MsgBox("⑧の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(7).Focus()
            ElseIf Val(txt8(8).Text) > 1 Then
                MsgBox("⑨の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(8).Focus()
            ElseIf Val(txt8(9).Text) > 1 Then
                MsgBox("⑩の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(9).Focus()
            ElseIf Val(txt8(10).Text) > 1 Then
                MsgBox("⑪の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(10).Focus()
            ElseIf Val(txt8(11).Text) > 1 Then
                ' Row ⑫ has the same limit as every other row, and no row has a bound of its own.
                ' A change to the limit of 1 must therefore be made in all twelve conditions.
                MsgBox("⑫の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
                buhi_scnt = Val("")
                Text1.Text = ""
                txt8(11).Focus()
            Else
                ' Reached only when every required field is filled and no absorptance exceeds 1.
                ' The data is saved before this screen closes and before the summary mark is set,
                ' so the mark never appears for input that was rejected.
                Call SetGaihekiData()
                ' Close does not end this method; the two lines after it still run and bring up
                ' the summary screen.
                Me.Close()
                ' frmKakuData is named by its class, which in VB refers to the project's default
                ' form instance. So the lblOK label set on the next line belongs to the same
                ' instance that is shown here, and because Show comes first, the mark is set on a
                ' form that is already open.
                frmKakuData.Show()
                ' Index 1 is the mark this step sets on the summary screen. Every rejected path
                ' above leaves it as it was.
                frmKakuData.lblOK(1).Visible = True
            End If
        End If
    End Sub
#End Region 
End Class
