' Checks that exactly the first seven of twelve input rows are fully filled and that the last five
' are blank, then moves on to frmKakuData. Each row is four controls at the same index: txt1
' (floor name), cboHekitai (wall member), txt4 (adjacent space number) and txt5 (area), as the
' messages name them. A failed check shows an exclamation box titled LESCOM and clears Text1, and
' when one field is to blame, focus moves to it. A passed check calls SetYuka2Data, closes this
' form and shows frmKakuData with lblOK(07) made visible.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Friend Class frmYuka2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing, so the outcome shows only in the message shown and in which form is left
    ''' open.
    ''' </summary>
    Public Sub Tyui7()
        ' True when any field in rows 0 to 6 is empty or any field in rows 7 to 11 is not, so only
        ' exactly seven full rows pass. VB's Or does not short-circuit, so all 48 controls are
        ' read each time and every index 0 to 11 must exist in all four arrays.
        If txt1(00).Text = "" Or cboHekitai(00).Text = "" Or txt4(00).Text = "" Or txt5(00).Text = "" Or txt1(01).Text = "" Or cboHekitai(01).Text = "" Or txt4(01).Text = "" Or txt5(01).Text = "" Or txt1(02).Text = "" Or cboHekitai(02).Text = "" Or txt4(02).Text = "" Or txt5(02).Text = "" Or txt1(03).Text = "" Or cboHekitai(03).Text = "" Or txt4(03).Text = "" Or txt5(03).Text = "" Or txt1(04).Text = "" Or cboHekitai(04).Text = "" Or txt4(04).Text = "" Or txt5(04).Text = "" Or txt1(05).Text = "" Or cboHekitai(05).Text = "" Or txt4(05).Text = "" Or txt5(05).Text = "" Or txt1(06).Text = "" Or cboHekitai(06).Text = "" Or txt4(06).Text = "" Or txt5(06).Text = "" Or txt1(07).Text <> "" Or cboHekitai(07).Text <> "" Or txt4(07).Text <> "" Or txt5(07).Text <> "" Or txt1(08).Text <> "" Or cboHekitai(08).Text <> "" Or txt4(08).Text <> "" Or txt5(08).Text <> "" Or txt1(09).Text <> "" Or cboHekitai(09).Text <> "" Or txt4(09).Text <> "" Or txt5(09).Text <> "" Or txt1(10).Text <> "" Or cboHekitai(10).Text <> "" Or txt4(10).Text <> "" Or txt5(10).Text <> "" Or txt1(11).Text <> "" Or cboHekitai(11).Text <> "" Or txt4(11).Text <> "" Or txt5(11).Text <> "" Then
            ' A wholly blank row 6 is tested before any single field, so it wins. With rows 0 to 5
            ' full and row 6 empty, or even with row 0 also blank, the user gets the count warning
            ' rather than a pointer to a field.
            If txt1(06).Text = "" And cboHekitai(06).Text = "" And txt4(06).Text = "" And txt5(06).Text = "" Then
                Call MsgBox("数が間違っている可能性があります！！", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                ' Every failure branch clears Text1 the same way, so Text1 is empty whenever the
                ' check does not pass.
                Me.Text1.Text = ""
            ElseIf txt1(00).Text = "" Then
                ' From here fields are tried row by row in the order name, wall member, adjacent
                ' space number, area, and only the first blank one is reported. For example, rows
                ' 0 to 2 full and cboHekitai(03) blank gives the ④ wall-member message and focus
                ' on that combo box.
                Call MsgBox("①の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                ' Focus goes to the very control found blank, so the user lands on the field the
                ' message names. The count warnings move no focus because no single field is at
                ' fault.
                txt1(00).Focus()
            ElseIf cboHekitai(00).Text = "" Then
                Call MsgBox("①の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(00).Focus()
            ElseIf txt4(00).Text = "" Then
                Call MsgBox("①の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(00).Focus()
            ElseIf txt5(00).Text = "" Then
                Call MsgBox("①の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(00).Focus()
            ElseIf txt1(01).Text = "" Then
                Call MsgBox("②の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(01).Focus()
            ElseIf cboHekitai(01).Text = "" Then
                Call MsgBox("②の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(01).Focus()
            ElseIf txt4(01).Text = "" Then
                Call MsgBox("②の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(01).Focus()
            ElseIf txt5(01).Text = "" Then
                Call MsgBox("②の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(01).Focus()
            ElseIf txt1(02).Text = "" Then
                Call MsgBox("③の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(02).Focus()
            ElseIf cboHekitai(02).Text = "" Then
                Call MsgBox("③の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(02).Focus()
            ElseIf txt4(02).Text = "" Then
                Call MsgBox("③の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(02).Focus()
            ElseIf txt5(02).Text = "" Then
                Call MsgBox("③の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(02).Focus()
            ElseIf txt1(03).Text = "" Then
                Call MsgBox("④の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(03).Focus()
            ElseIf cboHekitai(03).Text = "" Then
                Call MsgBox("④の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(03).Focus()
            ElseIf txt4(03).Text = "" Then
                Call MsgBox("④の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(03).Focus()
            ElseIf txt5(03).Text = "" Then
                Call MsgBox("④の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(03).Focus()
            ElseIf txt1(04).Text = "" Then
                Call MsgBox("⑤の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(04).Focus()
            ElseIf cboHekitai(04).Text = "" Then
                Call MsgBox("⑤の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(04).Focus()
            ElseIf txt4(04).Text = "" Then
                Call MsgBox("⑤の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(04).Focus()
            ElseIf txt5(04).Text = "" Then
                Call MsgBox("⑤の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(04).Focus()
            ElseIf txt1(05).Text = "" Then
                Call MsgBox("⑥の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(05).Focus()
            ElseIf cboHekitai(05).Text = "" Then
                Call MsgBox("⑥の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(05).Focus()
            ElseIf txt4(05).Text = "" Then
                Call MsgBox("⑥の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(05).Focus()
            ElseIf txt5(05).Text = "" Then
                Call MsgBox("⑥の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(05).Focus()
            ElseIf txt1(06).Text = "" Then
                ' Row 6 reaches these branches only when it is partly filled, since a wholly blank
                ' row 6 was caught first.
                Call MsgBox("⑦の床名称が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt1(06).Focus()
            ElseIf cboHekitai(06).Text = "" Then
                Call MsgBox("⑦の壁体部材が選択されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                cboHekitai(06).Focus()
            ElseIf txt4(06).Text = "" Then
                Call MsgBox("⑦の隣接するスペースＮＯ．が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt4(06).Focus()
            ElseIf txt5(06).Text = "" Then
                Call MsgBox("⑦の面積が入力されていません。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
                txt5(06).Focus()
            Else
                ' Reached only with rows 0 to 6 all full, so the outer test failed on something
                ' typed in rows 7 to 11. For example, a value in txt5(08) lands here.
                Call MsgBox("数が間違っているか" & vbCrLf & "入力した数より大きな箇所にデータが入力されています。", MsgBoxStyle.Exclamation, "LESCOM")
                Call Val("")
                Me.Text1.Text = ""
            End If
        Else
            ' Reached only with rows 0 to 6 full and rows 7 to 11 empty. SetYuka2Data is called
            ' before Me.Close, while this form's controls are still in place.
            Call SetYuka2Data()
            Me.Close()
            ' frmKakuData is used through its default instance, and lblOK(07) is made visible on
            ' that same instance after it is shown.
            frmKakuData.Show()
            frmKakuData.lblOK(07).Visible = True
        End If
    End Sub
End Class
