Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "

#End Region 
''' <summary>
''' Checks the three roof rows and reports only the first problem it finds, leaving this form open.
''' The data is saved and the next screen opened only when every check passes.
''' </summary>
Sub Tyui3()

        Dim Dum As Object

        ' This test is true if any of the five required fields in rows ① to ③ is blank, or if any
        ' of those fields has data in rows 4 to 12. Shading (cboKage) and absorptance (txt8) are
        ' not part of this test.
        If txt1(0).Text = "" Or cboHekitai(0).Text = "" Or txt5(0).Text = "" Or txt6(0).Text = "" Or txt7(0).Text = "" Or txt1(1).Text = "" Or cboHekitai(1).Text = "" Or txt5(1).Text = "" Or txt6(1).Text = "" Or txt7(1).Text = "" Or txt1(2).Text = "" Or cboHekitai(2).Text = "" Or txt5(2).Text = "" Or txt6(2).Text = "" Or txt7(2).Text = "" Or txt1(3).Text <> "" Or cboHekitai(3).Text <> "" Or txt5(3).Text <> "" Or txt6(3).Text <> "" Or txt7(3).Text <> "" Or txt1(4).Text <> "" Or cboHekitai(4).Text <> "" Or txt5(4).Text <> "" Or txt6(4).Text <> "" Or txt7(4).Text <> "" Or txt1(5).Text <> "" Or cboHekitai(5).Text <> "" Or txt5(5).Text <> "" Or txt6(5).Text <> "" Or txt7(5).Text <> "" Or txt1(6).Text <> "" Or cboHekitai(6).Text <> "" Or txt5(6).Text <> "" Or txt6(6).Text <> "" Or txt7(6).Text <> "" Or txt1(7).Text <> "" Or cboHekitai(7).Text <> "" Or txt5(7).Text <> "" Or txt6(7).Text <> "" Or txt7(7).Text <> "" Or txt1(8).Text <> "" Or cboHekitai(8).Text <> "" Or txt5(8).Text <> "" Or txt6(8).Text <> "" Or txt7(8).Text <> "" Or txt1(9).Text <> "" Or cboHekitai(9).Text <> "" Or txt5(9).Text <> "" Or txt6(9).Text <> "" Or txt7(9).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt5(10).Text <> "" Or txt6(10).Text <> "" Or txt7(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt5(11).Text <> "" Or txt6(11).Text <> "" Or txt7(11).Text <> "" Then

            ' A fully blank row ③, shading and absorptance included, is checked before rows ① and
            ' ②. So if only row ① is filled, the user gets the count message rather than "② name
            ' missing".
            If txt1(2).Text = "" And cboHekitai(2).Text = "" And cboKage(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" And txt7(2).Text = "" And txt8(2).Text = "" Then
                ' Fires whenever all seven controls of row ③ are empty, whatever rows ① and ②
                ' hold. For example, rows ① and ② complete with row ③ blank land here rather than
                ' on a later branch. Unlike the per-field messages, this one moves focus nowhere.
                MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                ' Every failing branch clears Text1 and returns without saving, so the form stays
                ' open with the user's entries in place. Only the final Else path leaves Text1 as
                ' it was.
                Text1.Text = ""
            ElseIf txt1(0).Text = "" Then
                ' Row ① fields are tested in a fixed order: name, wall part, area, orientation,
                ' tilt. Only the first blank one is named. If area and tilt are both empty, the
                ' area message shows and focus goes to txt5(0).
                MsgBox("①の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                ' Focus goes to the field just reported so the user can type straight into it.
                txt1(0).Focus()
            ElseIf cboHekitai(0).Text = "" Then
                MsgBox("①の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                cboHekitai(0).Focus()
            ElseIf txt5(0).Text = "" Then
                MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt5(0).Focus()
            ElseIf txt6(0).Text = "" Then
                MsgBox("①の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt6(0).Focus()
            ElseIf txt7(0).Text = "" Then
                MsgBox("①の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt7(0).Focus()
            ElseIf txt1(0).Text <> "" And cboHekitai(0).Text <> "" And txt5(0).Text <> "" And txt6(0).Text <> "" And txt7(0).Text <> "" And txt1(1).Text = "" And cboHekitai(1).Text = "" And cboKage(1).Text = "" And txt5(1).Text = "" And txt6(1).Text = "" And txt7(1).Text = "" And txt8(1).Text = "" And txt1(2).Text = "" And cboHekitai(2).Text = "" And cboKage(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" And txt7(2).Text = "" And txt8(2).Text = "" Then
                MsgBox("数が間違っている可能性があります。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
            ElseIf txt1(1).Text = "" Then
                ' Row ② is reached only when row ① is complete and row ③ is not fully blank, and a
                ' row ③ holding just a shading choice counts. Example: row ① full, row ② empty and
                ' cboKage(2) set gives the ② name message.
                MsgBox("②の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt1(1).Focus()
            ElseIf cboHekitai(1).Text = "" Then
                MsgBox("②の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                cboHekitai(1).Focus()
            ElseIf txt5(1).Text = "" Then
                MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt5(1).Focus()
            ElseIf txt6(1).Text = "" Then
                MsgBox("②の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt6(1).Focus()
            ElseIf txt7(1).Text = "" Then
                MsgBox("②の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt7(1).Focus()
            ElseIf txt1(0).Text <> "" And cboHekitai(0).Text <> "" And txt5(0).Text <> "" And txt6(0).Text <> "" And txt7(0).Text <> "" And txt1(1).Text <> "" And cboHekitai(1).Text <> "" And txt5(1).Text <> "" And txt6(1).Text <> "" And txt7(1).Text <> "" And txt1(2).Text = "" And cboHekitai(2).Text = "" And cboKage(2).Text = "" And txt5(2).Text = "" And txt6(2).Text = "" And txt7(2).Text = "" And txt8(2).Text = "" Then
                MsgBox("数が間違っている可能性があります。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
            ElseIf txt1(2).Text = "" Then
                ' Row ③ checks run only after rows ① and ② pass and row ③ is known to hold
                ' something in at least one of its seven controls. A blank field among these five
                ' is reported before control can fall to the Else below.
                MsgBox("③の屋根名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt1(2).Focus()
            ElseIf cboHekitai(2).Text = "" Then
                MsgBox("③の壁体部位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                cboHekitai(2).Focus()
            ElseIf txt5(2).Text = "" Then
                MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt5(2).Focus()
            ElseIf txt6(2).Text = "" Then
                MsgBox("③の方位が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt6(2).Focus()
            ElseIf txt7(2).Text = "" Then
                MsgBox("③の傾斜角が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
                txt7(2).Focus()
            Else
                ' Reached when rows ① to ③ have all five required fields. The outer test was then
                ' true only because a name, wall part, area, orientation or tilt field at index 3
                ' to 11 holds text, for example txt6(5). No single field is focused.
                MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Dum = Val("")
                Text1.Text = ""
            End If
        ElseIf cboKage(3).Text <> "" Or txt8(3).Text <> "" Or cboKage(4).Text <> "" Or txt8(4).Text <> "" Or cboKage(5).Text <> "" Or txt8(5).Text <> "" Or cboKage(6).Text <> "" Or txt8(6).Text <> "" Or cboKage(7).Text <> "" Or txt8(7).Text <> "" Or cboKage(8).Text <> "" Or txt8(8).Text <> "" Or cboKage(9).Text <> "" Or txt8(9).Text <> "" Or cboKage(10).Text <> "" Or txt8(10).Text <> "" Or cboKage(11).Text <> "" Or txt8(11).Text <> "" Then
            ' Shading and absorptance of rows 4 to 12 are caught here because the outer test
            ' ignores them. This branch runs only when rows ① to ③ are complete and every required
            ' field at index 3 to 11 is blank.
            MsgBox("入力した数より大きい箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
            Dum = Val("")
            Text1.Text = ""
        ElseIf Val(txt8(0).Text) > 1 Then
            ' Val reads the leading number in the text, so only values above 1 are rejected: "1.2"
            ' fails and "1" passes. Blank or non-numeric text evaluates to 0 and passes. Rows are
            ' checked ① to ③, so only the first offending row is reported.
            MsgBox("①の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            Dum = Val("")
            Text1.Text = ""
            txt8(0).Focus()
        ElseIf Val(txt8(1).Text) > 1 Then
            MsgBox("②の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            Dum = Val("")
            Text1.Text = ""
            txt8(1).Focus()
        ElseIf Val(txt8(2).Text) > 1 Then
            MsgBox("③の日射吸収率が不正な値です", MsgBoxStyle.Exclamation, "LESCOM")
            Dum = Val("")
            Text1.Text = ""
            txt8(2).Focus()
        Else
            ' This runs only after every check above has passed.
            SetYaneData()

            ' Close is reached only if SetYaneData returns normally. An exception from it skips
            ' both the close and the next form.
            Me.Close()

            ' My.Forms returns the default instance and creates it if needed, so Show and the
            ' label below refer to the same form.
            My.Forms.frmKakuData.Show()
            ' The label is set after Show on the same default instance, so it is visible on the
            ' form the user now sees.
            My.Forms.frmKakuData.lblOK(0).Visible = True
        End If
    End Sub
End Class
