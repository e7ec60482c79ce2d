Partial Class frmGaiheki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the 1-based number of the wall type picked in cboHekitai(3).
    ''' </summary>
    Private Sub _cboHekitai_3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cboHekitai_3.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is selected, which shows "0". Picking the third item
        ' (index 2) shows "3".
        TextBox4.Text = Val(cboHekitai(3).SelectedIndex) + 1
    End Sub

    ''' <summary>
    ''' Same mapping as above, for cboHekitai(4) into TextBox5.
    ''' </summary>
    Private Sub _cboHekitai_4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cboHekitai_4.SelectedIndexChanged
        ' Val reads the Integer index as a number, and the Double sum is turned back into text
        ' when it is assigned. Index 4 (the fifth item) shows "5". TextBox5 is overwritten on
        ' every change, so it only ever holds the latest pick.
        TextBox5.Text = Val(cboHekitai(4).SelectedIndex) + 1
    End Sub

    ''' <summary>
    ''' MouseDown fires for every mouse button and every press, so the prompt appears each time the
    ''' field is clicked, not only the first time.
    ''' </summary>
    Private Sub _txt1_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_1.MouseDown
        ' 324 is YesNo (4) + Information (64) + DefaultButton2 (256), so No is the default button.
        ' Any answer other than Yes leaves the form unchanged.
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            ' MsgBoxResult.Yes matches the Yes button of the YesNo style chosen by the value 324.
            ' The prompt asks whether to add exterior wall data.
            Case MsgBoxResult.Yes
                ' On Yes the clicked field keeps the focus, so the user can type in it.
                _txt1_1.Focus()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' The body is empty, so editing this field runs no code in this handler. Only the MouseDown
    ''' prompt reacts to the field.
    ''' </summary>
    Private Sub _txt1_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_1.TextChanged

    End Sub

    ''' <summary>
    ''' Same prompt and Yes branch as the field with index 1, repeated for each row index up to 11.
    ''' </summary>
    Private Sub _txt1_2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_2.MouseDown
        ' The prompt text, the style 324 and the caption match the index-1 handler word for word.
        ' Changing the wording or the buttons means editing each of the eleven MouseDown handlers,
        ' from _txt1_1 to _txt1_11.
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                ' Focus goes to this handler's own field by name rather than through sender. A
                ' copied handler for a new row must rename this reference too, or it would move
                ' focus to the wrong row.
                _txt1_2.Focus()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Like the other TextChanged handlers here, this one is empty, so typing in the field does
    ''' nothing in this code.
    ''' </summary>
    Private Sub _txt1_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_2.TextChanged

    End Sub

    ''' <summary>
    ''' In this code, Button4_Click is where _txt1_3 is made visible. This prompt is therefore
    ''' reached only after the user has added row 4 through that button.
    ''' </summary>
    Private Sub _txt1_3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_3.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_3.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_3.TextChanged

    End Sub

    ''' <summary>
    ''' _txt1_4 is made visible in Button5_Click. The same prompt then appears on each press in this
    ''' field.
    ''' </summary>
    Private Sub _txt1_4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_4.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_4.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_4.TextChanged

    End Sub

    ''' <summary>
    ''' _txt1_5 is made visible in Button6_Click. The Yes branch only restores focus, so no row or
    ''' data is added here.
    ''' </summary>
    Private Sub _txt1_5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_5.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_5.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_5.TextChanged

    End Sub

    Private Sub _txt1_6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_6.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_6.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_6.TextChanged

    End Sub

    Private Sub _txt1_7_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_7.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_7.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_7.TextChanged

    End Sub

    ''' <summary>
    ''' _txt1_8 belongs to the row shown by Button9_Click, which displays the message for row 9.
    ''' </summary>
    Private Sub _txt1_8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_8.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_8.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_8.TextChanged

    End Sub

    Private Sub _txt1_9_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_9.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_9.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_9.TextChanged

    End Sub

    Private Sub _txt1_10_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_10.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_10.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_10.TextChanged

    End Sub

    ''' <summary>
    ''' _txt1_11 is the name field of the last row, shown by Button12_Click. Its prompt behaves the
    ''' same as every other row's.
    ''' </summary>
    Private Sub _txt1_11_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_11.MouseDown
        Select Case MsgBox("外壁データを追加しますか？", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _txt1_11.Focus()
            Case Else
        End Select
    End Sub

    Private Sub _txt1_11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_11.TextChanged

    End Sub

    ''' <summary>
    ''' Reveals the row with index 1 (the second row on screen), then offers Button3 for the next
    ''' row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Answering No does nothing, and the button stays visible so the user can ask again.
        Select Case MsgBox("2行目を追加します", 324, "RENVETRO")
            ' Yes makes all seven controls of the row with index 1 visible together: the number
            ' label, the _txt1 field, the wall-type drop-down and the four fields _txt5 to _txt8.
            Case MsgBoxResult.Yes
                _lblNumber_1.Visible = True
                _txt1_1.Visible = True
                cboHekitai(1).Visible = True
                _txt5_1.Visible = True
                _txt6_1.Visible = True
                _txt7_1.Visible = True
                _txt8_1.Visible = True
                ' The next button is shown only after this row is visible, so rows can only appear
                ' in order. Clicking again after Yes only sets Visible to True again.
                Button3.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The row number in the message is one more than the control index it reveals. "3行目" (row
        ' 3) shows the controls with index 2, because index 0 is the first row on screen.
        Select Case MsgBox("3行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_2.Visible = True
                _txt1_2.Visible = True
                cboHekitai(2).Visible = True
                _txt5_2.Visible = True
                _txt6_2.Visible = True
                _txt7_2.Visible = True
                _txt8_2.Visible = True
                ' Button4 appears only here, so the row with index 3 cannot be reached before this
                ' row is shown.
                Button4.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Select Case MsgBox("4行目を追加します", 324, "RENVETRO")
            ' Of the rows revealed, this one is the first whose drop-down updates a text box in
            ' this code. A pick in cboHekitai(3) writes its 1-based number into TextBox4.
            Case MsgBoxResult.Yes
                _lblNumber_3.Visible = True
                _txt1_3.Visible = True
                ' This drop-down feeds TextBox4 once a wall type is chosen in it.
                cboHekitai(3).Visible = True
                _txt5_3.Visible = True
                _txt6_3.Visible = True
                _txt7_3.Visible = True
                _txt8_3.Visible = True
                ' Button5 is shown only on Yes. Answering No here leaves the chain stopped at
                ' Button4 until it is clicked again.
                Button5.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Select Case MsgBox("5行目を追加します", 324, "RENVETRO")
            ' Row 5, index 4, is shown here. After that, choosing in cboHekitai(4) fills TextBox5.
            Case MsgBoxResult.Yes
                _lblNumber_4.Visible = True
                _txt1_4.Visible = True
                ' This drop-down feeds TextBox5 once a wall type is chosen in it.
                cboHekitai(4).Visible = True
                _txt5_4.Visible = True
                _txt6_4.Visible = True
                _txt7_4.Visible = True
                _txt8_4.Visible = True
                ' Showing Button6 continues the chain. Every link sets Visible to True and never
                ' back to False, so rows that are already shown stay shown.
                Button6.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' "6行目" reveals the controls with index 5, keeping the message number one above the index.
        Select Case MsgBox("6行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_5.Visible = True
                _txt1_5.Visible = True
                cboHekitai(5).Visible = True
                _txt5_5.Visible = True
                _txt6_5.Visible = True
                _txt7_5.Visible = True
                _txt8_5.Visible = True
                Button7.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The same pattern holds: "7行目" shows the controls with index 6 and then offers Button8.
        Select Case MsgBox("7行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_6.Visible = True
                _txt1_6.Visible = True
                cboHekitai(6).Visible = True
                _txt5_6.Visible = True
                _txt6_6.Visible = True
                _txt7_6.Visible = True
                _txt8_6.Visible = True
                Button8.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' "8行目" shows the controls with index 7. The next link, Button9, becomes visible only on
        ' Yes.
        Select Case MsgBox("8行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_7.Visible = True
                _txt1_7.Visible = True
                cboHekitai(7).Visible = True
                _txt5_7.Visible = True
                _txt6_7.Visible = True
                _txt7_7.Visible = True
                _txt8_7.Visible = True
                Button9.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' "9行目" shows the controls with index 8 and offers Button10.
        Select Case MsgBox("9行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_8.Visible = True
                _txt1_8.Visible = True
                cboHekitai(8).Visible = True
                _txt5_8.Visible = True
                _txt6_8.Visible = True
                _txt7_8.Visible = True
                _txt8_8.Visible = True
                Button10.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' "10行目" shows the controls with index 9. Two-digit row numbers follow the same
        ' index-plus-one rule.
        Select Case MsgBox("10行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_9.Visible = True
                _txt1_9.Visible = True
                cboHekitai(9).Visible = True
                _txt5_9.Visible = True
                _txt6_9.Visible = True
                _txt7_9.Visible = True
                _txt8_9.Visible = True
                Button11.Visible = True
            Case Else
        End Select
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' "11行目" shows the controls with index 10 and offers Button12, the last button in the
        ' chain.
        Select Case MsgBox("11行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_10.Visible = True
                _txt1_10.Visible = True
                cboHekitai(10).Visible = True
                _txt5_10.Visible = True
                _txt6_10.Visible = True
                _txt7_10.Visible = True
                _txt8_10.Visible = True
                ' Button12 is made visible only here, after the row with index 10 is shown, so the
                ' final row can only be added last.
                Button12.Visible = True
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Last link in the chain. No further button is shown, so the row with index 11 (row 12) is the
    ''' final row that can be added.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' The message names row 12, and the controls that follow carry index 11, the highest index
        ' used in this code.
        Select Case MsgBox("12行目を追加します", 324, "RENVETRO")
            Case MsgBoxResult.Yes
                _lblNumber_11.Visible = True
                _txt1_11.Visible = True
                cboHekitai(11).Visible = True
                _txt5_11.Visible = True
                _txt6_11.Visible = True
                _txt7_11.Visible = True
                _txt8_11.Visible = True
            ' Unlike the earlier links, this Yes branch changes no button's visibility after the
            ' row's fields are shown. Button12 stays on screen, and clicking it again only sets
            ' the same controls to Visible once more.
            Case Else
        End Select
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
