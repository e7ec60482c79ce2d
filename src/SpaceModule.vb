''' <summary>
''' Moves one record between row TargetRec1 of the shared DataTable and the frmSpace controls, and
''' keeps the form's temperature boxes consistent while they are edited. SpaceGetFirstData fills the
''' form from columns 1 to 49 and the SpaceCHK1/SpaceCHK2 flags, then runs SpaceOndoCheck for entry
''' 0. Saving is split in two: SpaceSetFirstData writes columns 1 to 23, and SpaceSetFirstData2
''' writes columns 24 to 49 plus the two flags, so both must run to store a whole record. Each saved
''' combo index is also turned into a shifted value in the ON/OFF arrays at slot Rec, which is an
''' index separate from TargetRec1. SpaceOndoCheck reads both the live check boxes and the stored
''' flags to decide which limit boxes follow the temperature entries, and it refills the group 2
''' boxes with the mean of the group 0 and group 1 entries.
''' </summary>
Module SpaceModule
    ''' <summary>
    ''' Deselects four of the time combos, ON1 and ON4 in groups 0 and 1, by setting SelectedIndex
    ''' to -1. The other combos and all text boxes keep their contents. If the form is saved
    ''' afterwards, -1 goes into DataTable columns 12, 18, 31 and 37, and the array slots ON1, ON4,
    ''' ON7 and ON10 at Rec become 0.
    ''' </summary>
    Public Sub SpaceClear()
        frmSpace.cboON1(0).SelectedIndex = -1       'ON時間（時）差
        frmSpace.cboON1(1).SelectedIndex = -1       'ON時間（時）差
        frmSpace.cboON4(0).SelectedIndex = -1       'ON時間（時）差
        frmSpace.cboON4(1).SelectedIndex = -1       'ON時間（時）差
    End Sub

    ''' <summary>
    ''' Copies row TargetRec1 of DataTable into the form, so TargetRec1 must already name a row that
    ''' the two save routines have filled. Columns sit in fixed blocks: 1 to 4 feed the header
    ''' boxes, 5 to 23 group 0, 24 to 42 group 1 and 43 to 49 group 2. This is the same order
    ''' SpaceSetFirstData and SpaceSetFirstData2 use to write them, so a change to one side needs
    ''' the same change on the other. All boxes and check states are in place before the closing
    ''' SpaceOndoCheck call reads them.
    ''' </summary>
    Public Sub SpaceGetFirstData()                      '会議室選択用

        ' SpaceSetFirstData2 writes SpaceCHK1 and SpaceCHK2 as 0 or 1. Assigned to CheckState, 0
        ' is Unchecked and 1 is Checked, so a saved record reopens with the same ticks. These
        ' ticks then decide which branch SpaceOndoCheck takes at the end of this load.
        frmSpace.Check1.CheckState = SpaceCHK1(TargetRec1)              'チェックの読み込み１
        frmSpace.Check2.CheckState = SpaceCHK2(TargetRec1)              'チェックの読み込み２
        ' Column 1 is shown here, but txtNumber is never read back. SpaceSetFirstData stores
        ' TargetRec1 itself in this column, so after a save the box shows the record's own index;
        ' for example, record 3 shows 3, whatever was typed into txtNumber before.
        frmSpace.txtNumber.Text = DataTable(1, TargetRec1)
        frmSpace.txtKazu.Text = DataTable(2, TargetRec1)
        frmSpace.txtName.Text = DataTable(3, TargetRec1)
        frmSpace.txtMenseki.Text = DataTable(4, TargetRec1)
        ' Column 5 becomes entry 0, which the closing SpaceOndoCheck(0) re-reads. If the stored
        ' text is not a number, the 入力エラー message appears during the load itself and the box is
        ' emptied, except when both check boxes come up ticked.
        frmSpace.txtOndo(0).Text = DataTable(5, TargetRec1)

        ' Column 6 does not always survive the load. With Check1 unticked, the closing
        ' SpaceOndoCheck(0) replaces txtMaxOndo(0) with the value of a numeric txtOndo(0), or
        ' empties it when txtOndo(0) is empty. The saved column 6 therefore stays as shown only
        ' when Check1 is ticked, or when entry 0 fails the number test. This box has no colour
        ' step, so it keeps whatever ForeColor it already had.
        frmSpace.txtMaxOndo(0).Text = DataTable(6, TargetRec1)              'OFF外気温
        ' Each highlighted box has its colour set on both branches. A red left over from the
        ' previously loaded record is therefore turned back to black when this record's value
        ' differs. The test is equality with the literal "0"; any other content, including an
        ' empty cell, leaves the box black.
        If DataTable(7, TargetRec1) = "0" Then                              'ON外気温
            frmSpace.txtMinOndo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMinOndo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMinOndo(0).Text = DataTable(7, TargetRec1)

        ' Columns 8, 9 and 10 are each compared with "50". Only an exact match turns the box red,
        ' so a value such as 49 or 51 shows in black. Colour is set before the text so the box
        ' never shows new text in an old colour.
        If DataTable(8, TargetRec1) = "50" Then                             'OFF設定湿度
            frmSpace.txtSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(0).Text = DataTable(8, TargetRec1)

        If DataTable(9, TargetRec1) = "50" Then                             'ON設定湿度
            frmSpace.txtMaxSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(0).Text = DataTable(9, TargetRec1)

        If DataTable(10, TargetRec1) = "50" Then                            'OFF現在湿度
            frmSpace.txtMinSitudo(0).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(0).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(0).Text = DataTable(10, TargetRec1)

        ' Column 11 uses "1" as its red value, unlike the "50" of the three columns before it. For
        ' example, 1 shows red and 2 shows black.
        If DataTable(11, TargetRec1) = "1" Then                           'ON現在湿度
            frmSpace.txtYonetu(0).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(0).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(0).Text = DataTable(11, TargetRec1)

        ' Combo indexes come straight from columns 12 to 23, in ON/OFF pairs for slots 1 to 6. A
        ' stored -1 leaves a combo with no selection. A value at or beyond a combo's item count
        ' makes the SelectedIndex setter throw ArgumentOutOfRangeException, so each combo's item
        ' list must already be filled, with at least as many entries as when the row was saved.
        frmSpace.cboON1(0).SelectedIndex = DataTable(12, TargetRec1)
        frmSpace.cboOFF1(0).SelectedIndex = DataTable(13, TargetRec1)
        frmSpace.cboON2(0).SelectedIndex = DataTable(14, TargetRec1)
        frmSpace.cboOFF2(0).SelectedIndex = DataTable(15, TargetRec1)
        frmSpace.cboON3(0).SelectedIndex = DataTable(16, TargetRec1)
        frmSpace.cboOFF3(0).SelectedIndex = DataTable(17, TargetRec1)
        frmSpace.cboON4(0).SelectedIndex = DataTable(18, TargetRec1)
        frmSpace.cboOFF4(0).SelectedIndex = DataTable(19, TargetRec1)
        frmSpace.cboON5(0).SelectedIndex = DataTable(20, TargetRec1)
        frmSpace.cboOFF5(0).SelectedIndex = DataTable(21, TargetRec1)
        frmSpace.cboON6(0).SelectedIndex = DataTable(22, TargetRec1)
        frmSpace.cboOFF6(0).SelectedIndex = DataTable(23, TargetRec1)

        '-------------------------------------------------------------------------------------------------------------------------------------------------
        frmSpace.txtOndo(1).Text = DataTable(24, TargetRec1)

        ' In group 1 the red checks move. Column 25, the max box, is compared with "100", and
        ' column 26, the min box, is loaded with no colour change. This is the reverse of group 0,
        ' where the min box (column 7) is checked and the max box (column 6) is not.
        If DataTable(25, TargetRec1) = "100" Then
            frmSpace.txtMaxOndo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMaxOndo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMaxOndo(1).Text = DataTable(25, TargetRec1)
        ' txtMinOndo(1) has no colour step, so it keeps its current ForeColor. As in group 0 with
        ' txtMaxOndo(0), its loaded text can later be replaced by SpaceOndoCheck when entry 1
        ' loses focus and Check2 is unticked.
        frmSpace.txtMinOndo(1).Text = DataTable(26, TargetRec1)

        ' Columns 27 to 29 repeat the "50" test used on columns 8 to 10. Each box is set to red or
        ' black before its text is assigned.
        If DataTable(27, TargetRec1) = "50" Then
            frmSpace.txtSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(1).Text = DataTable(27, TargetRec1)

        If DataTable(28, TargetRec1) = "50" Then
            frmSpace.txtMaxSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(1).Text = DataTable(28, TargetRec1)

        If DataTable(29, TargetRec1) = "50" Then
            frmSpace.txtMinSitudo(1).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(1).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(1).Text = DataTable(29, TargetRec1)

        ' As with column 11, the group 1 box at column 30 turns red only for "1".
        If DataTable(30, TargetRec1) = "1" Then
            frmSpace.txtYonetu(1).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(1).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(1).Text = DataTable(30, TargetRec1)

        ' Group 1 combos read columns 31 to 42 in the same ON/OFF order as group 0, offset by 19
        ' columns; for example, cboON1(1) uses column 31 where cboON1(0) uses 12.
        ' SpaceSetFirstData2 writes them back to the same columns, and the same out-of-range rule
        ' for SelectedIndex applies.
        frmSpace.cboON1(1).SelectedIndex = DataTable(31, TargetRec1)
        frmSpace.cboOFF1(1).SelectedIndex = DataTable(32, TargetRec1)
        frmSpace.cboON2(1).SelectedIndex = DataTable(33, TargetRec1)
        frmSpace.cboOFF2(1).SelectedIndex = DataTable(34, TargetRec1)
        frmSpace.cboON3(1).SelectedIndex = DataTable(35, TargetRec1)
        frmSpace.cboOFF3(1).SelectedIndex = DataTable(36, TargetRec1)
        frmSpace.cboON4(1).SelectedIndex = DataTable(37, TargetRec1)
        frmSpace.cboOFF4(1).SelectedIndex = DataTable(38, TargetRec1)
        frmSpace.cboON5(1).SelectedIndex = DataTable(39, TargetRec1)
        frmSpace.cboOFF5(1).SelectedIndex = DataTable(40, TargetRec1)
        frmSpace.cboON6(1).SelectedIndex = DataTable(41, TargetRec1)
        frmSpace.cboOFF6(1).SelectedIndex = DataTable(42, TargetRec1)

        '-------------------------------------------------------------------------------------------------------------------------------------------------

        frmSpace.txtOndo(2).Text = DataTable(43, TargetRec1)
        ' Group 2 has no combos, and its three temperature boxes take no colour, so columns 43 to
        ' 45 load as plain text. The closing SpaceOndoCheck(0) may overwrite them with the group
        ' 0/1 average, or empty them when txtOndo(0) is empty.
        frmSpace.txtMaxOndo(2).Text = DataTable(44, TargetRec1)
        frmSpace.txtMinOndo(2).Text = DataTable(45, TargetRec1)

        ' Columns 46 to 48 use the same "50" red test as their group 0 and group 1 counterparts.
        If DataTable(46, TargetRec1) = "50" Then
            frmSpace.txtSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtSitudo(2).Text = DataTable(46, TargetRec1)

        If DataTable(47, TargetRec1) = "50" Then
            frmSpace.txtMaxSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtMaxSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtMaxSitudo(2).Text = DataTable(47, TargetRec1)

        If DataTable(48, TargetRec1) = "50" Then
            frmSpace.txtMinSitudo(2).ForeColor = Color.Red
        Else
            frmSpace.txtMinSitudo(2).ForeColor = Color.Black
        End If
        frmSpace.txtMinSitudo(2).Text = DataTable(48, TargetRec1)

        ' Column 49, red only for "1", is the highest column this module reads or writes. It
        ' closes the row before the temperature check runs.
        If DataTable(49, TargetRec1) = "1" Then
            frmSpace.txtYonetu(2).ForeColor = Color.Red
        Else
            frmSpace.txtYonetu(2).ForeColor = Color.Black
        End If
        frmSpace.txtYonetu(2).Text = DataTable(49, TargetRec1)


        ' After a load, the summer temperature (entry 0) is checked as if its box had been left.
        SpaceOndoCheck(0)
    End Sub

    ''' <summary>
    ''' Runs when temperature box txtOndo(OndoFocusIndex) loses focus, and after each load for entry
    ''' 0. Text that is not a number gives the 入力エラー message and is cleared (not when Check1
    ''' and Check2 are both ticked); a number is copied into its paired limit unless Check1 / Check2
    ''' keep that limit apart, and the group 2 boxes get the average of groups 0 and 1.
    ''' </summary>
    Public Sub SpaceOndoCheck(ByVal OndoFocusIndex As Object)
        ' OndoFocus holds the Double that Val returns, so the sums below are numeric addition.
        ' Each result is turned back into text when it is assigned to a box; for example, 24.5
        ' becomes "24.5".
        Dim OndoFocus As Object              'TextBoxのFocus用

        ' Val runs before any validation. In the first three branches, text that fails IsNumeric
        ' makes the routine return before OndoFocus is used. In the last branch there is no such
        ' check, so Val's reading of the text is what gets averaged.
        OndoFocus = Val(frmSpace.txtOndo(OndoFocusIndex).Text)

        '---------- CHKが両方OFFの時の処理（元の計算式）---------------------------------------------------------------------------------------------------------------------------
        If frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked _
            And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked _
            Or IsNothing(SpaceCHK1(TargetRec1)) = False And IsNothing(SpaceCHK2(TargetRec1)) = False _
            And SpaceCHK1(TargetRec1) = 0 And SpaceCHK2(TargetRec1) = 0 Then
            ' This branch runs when both boxes are unticked, or when the stored flags for
            ' TargetRec1 are both 0. VB's And binds tighter than Or, so either pair on its own
            ' selects it. The flags change only when SpaceSetFirstData2 saves, so a record saved
            ' with no ticks still lands here after the user ticks a box, until it is saved again.
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then
                ' Empty text in entry 0 also empties its paired txtMaxOndo(0) and all three group
                ' 2 boxes, because the mean can no longer be formed. Entry 1 does the same with
                ' txtMinOndo(1). Both return without any message.
                If OndoFocusIndex = 0 Then
                    frmSpace.txtMaxOndo(OndoFocusIndex).Text = ""
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                ElseIf OndoFocusIndex = 1 Then
                    frmSpace.txtMinOndo(OndoFocusIndex).Text = ""
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                Else

                End If
            End If
            ' Only non-empty text reaches the numeric test below. An empty index 2, or any index
            ' the cases above do not handle, passes through here and then does nothing further.
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit
            Else
                ' IsNumeric decides whether the text is valid. On failure the box is emptied and
                ' the routine returns, leaving the paired limit box and the group 2 boxes as they
                ' were. For example, "2a" gives the message and an empty box, while "26" passes.
                If IsNumeric(frmSpace.txtOndo(OndoFocusIndex).Text) = False Then        '数値として扱われない文字がはいった時
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "RENVETRO")
                    frmSpace.txtOndo(OndoFocusIndex).Text = ""
                    Exit Sub
                Else                                        'frmSpace.txtOndoが""以外（数値が入力されている場合）
                End If
            End If
            ' Index 0 feeds the group 0 max box and index 1 the group 1 min box. Each then
            ' averages with the other entry, but only if that entry is filled. For example,
            ' txtOndo(0)=26 and txtOndo(1)=22 put (26+22)/2 = 24 into txtOndo(2), txtMaxOndo(2)
            ' and txtMinOndo(2). The values 26 and 21 give 23.5, because / is floating-point
            ' division.
            Select Case OndoFocusIndex                              'OndoFocusが0の時、
                Case Is = 0
                    frmSpace.txtMaxOndo(OndoFocusIndex).Text = OndoFocus
                    ' If txtOndo(1) is empty, the group 2 boxes are left untouched rather than
                    ' cleared. They were already emptied when txtOndo(1) itself was cleared on
                    ' losing focus.
                    If frmSpace.txtOndo(1).Text <> "" Then          'Ondo(1)が未記入、OK
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2      'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                    Else

                    End If
                Case Is = 1
                    ' Mirror of case 0: the group 1 entry sets txtMinOndo(1) and averages with
                    ' txtOndo(0). Group 2 therefore comes out the same whichever entry was edited
                    ' last; for example, 22 here with 26 in entry 0 also gives 24.
                    frmSpace.txtMinOndo(OndoFocusIndex).Text = OndoFocus
                    If frmSpace.txtOndo(0).Text <> "" Then
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                    Else

                    End If
                ' Any other index, such as 2, is only checked for empty or non-numeric text in
                ' this branch. Nothing is copied or averaged.
                Case Else
            End Select
            '--------------チェック1４か所が１つ、チェック2４か所が１つの時---------------------------------------------------------------------------
        ElseIf frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked _
            And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Checked _
            Or SpaceCHK1(TargetRec1) = 0 And SpaceCHK2(TargetRec1) = 1 Then
            ' This branch runs when Check1 is unticked and Check2 is ticked, or when the stored
            ' flags are 0 and 1. It is tested only after the first condition fails, so stored
            ' flags of 0/0 still win over the live boxes. Check2 keeps txtMinOndo(1) separate
            ' here: an empty entry 1 clears only the group 2 boxes, and txtMinOndo(1) keeps what
            ' was typed in it.
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit
                If OndoFocusIndex = 0 Then
                    frmSpace.txtMaxOndo(OndoFocusIndex).Text = ""
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                ElseIf OndoFocusIndex = 1 Then
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                Else

                End If
            End If
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit

            Else
                ' Validation matches the first branch: message, empty box and return, with no
                ' other box changed.
                If IsNumeric(frmSpace.txtOndo(OndoFocusIndex).Text) = False Then        '数値として扱われない文字がはいった時
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "RENVETRO")
                    frmSpace.txtOndo(OndoFocusIndex).Text = ""
                    Exit Sub
                Else                                        'frmSpace.txtOndoが""以外（数値が入力されている場合）
                End If
            End If
            ' Case 0 still copies into txtMaxOndo(0), because Check1 is unticked in this branch.
            ' The averaging of group 2 is the same as in the first branch.
            Select Case OndoFocusIndex                              'OndoFocusが0の時、
                Case Is = 0
                    frmSpace.txtMaxOndo(OndoFocusIndex).Text = OndoFocus
                    If frmSpace.txtOndo(1).Text <> "" Then          'Ondo(1)が未記入、OK
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2      'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                    Else

                    End If
                ' Case 1 skips the txtMinOndo(1) copy, so with Check2 ticked that box keeps its
                ' own value while group 2 is still averaged. For example, 22 here with 26 in entry
                ' 0 gives 24 in group 2, whatever txtMinOndo(1) holds.
                Case Is = 1
                    If frmSpace.txtOndo(0).Text <> "" Then
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                    Else

                    End If
                ' Any other index gets only the empty and numeric checks above.
                Case Else
            End Select
        ElseIf frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Checked _
            And frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked _
            Or SpaceCHK1(TargetRec1) = 1 And SpaceCHK2(TargetRec1) = 0 Then
            ' This branch runs when Check1 is ticked and Check2 is unticked, or when the stored
            ' flags are 1 and 0. Check1 keeps txtMaxOndo(0) separate: an empty entry 0 clears only
            ' group 2, and case 0 below never writes txtMaxOndo(0). Entry 1 still drives
            ' txtMinOndo(1), both when clearing and when copying.
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit
                If OndoFocusIndex = 0 Then
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                ElseIf OndoFocusIndex = 1 Then
                    frmSpace.txtMinOndo(OndoFocusIndex).Text = ""
                    frmSpace.txtOndo(2).Text = ""
                    frmSpace.txtMaxOndo(2).Text = ""
                    frmSpace.txtMinOndo(2).Text = ""
                    Exit Sub
                Else

                End If
            End If
            If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit

            Else
                ' Same IsNumeric guard as the earlier branches; a rejected entry leaves both limit
                ' boxes and group 2 unchanged.
                If IsNumeric(frmSpace.txtOndo(OndoFocusIndex).Text) = False Then        '数値として扱われない文字がはいった時
                    MsgBox("入力エラー！！" & vbCrLf & "数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "RENVETRO")
                    frmSpace.txtOndo(OndoFocusIndex).Text = ""
                    Exit Sub
                Else                                        'frmSpace.txtOndoが""以外（数値が入力されている場合）
                End If
            End If
            Select Case OndoFocusIndex                              'OndoFocusが0の時、
                Case Is = 0
                    ' With no max copy, case 0 only averages. If txtOndo(1) is empty, nothing
                    ' changes after validation.
                    If frmSpace.txtOndo(1).Text <> "" Then          'Ondo(1)が未記入、OK
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2      'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                    Else

                    End If
                Case Is = 1
                    ' Check2 is unticked here, so the group 1 min box follows its entry, as in the
                    ' first branch.
                    frmSpace.txtMinOndo(OndoFocusIndex).Text = OndoFocus
                    If frmSpace.txtOndo(0).Text <> "" Then
                        frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                    Else

                    End If
                ' Other indexes get validation only.
                Case Else
            End Select
        Else
            ' This branch runs when none of the three pairs matched. That covers both boxes ticked
            ' (or stored flags 1/1), and an Indeterminate check state that the stored flags do not
            ' override. Neither limit box is touched and no IsNumeric test runs, so Val reads the
            ' text as it is. For example, "abc" counts as 0, and "abc" with 22 in the other entry
            ' gives 11 in group 2.
            Select Case OndoFocusIndex

                Case Is = 0

                    ' An empty entry clears the group 2 boxes. Unlike the branches above, the
                    ' routine continues to End Select instead of returning, but nothing follows,
                    ' so the effect is the same.
                    If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                    Else
                        ' The average needs the other entry to be filled; otherwise group 2 keeps
                        ' its previous contents. For example, 30 here with 20 in entry 1 gives 25.
                        If frmSpace.txtOndo(1).Text <> "" Then          'Ondo(1)が未記入、OK
                            frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2      'Ondo(1)が記入済みの時、計算し、代入
                            frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                            frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(1).Text)) / 2   'Ondo(1)が記入済みの時、計算し、代入
                        Else

                        End If
                    End If

                Case Is = 1

                    ' Entry 1 mirrors entry 0 here: it clears or averages group 2 and never
                    ' touches txtMinOndo(1).
                    If frmSpace.txtOndo(OndoFocusIndex).Text = "" Then      'Lost時が""の場合、Exit
                        frmSpace.txtOndo(2).Text = ""
                        frmSpace.txtMaxOndo(2).Text = ""
                        frmSpace.txtMinOndo(2).Text = ""
                    Else
                        If frmSpace.txtOndo(0).Text <> "" Then
                            frmSpace.txtOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                            frmSpace.txtMaxOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                            frmSpace.txtMinOndo(2).Text = (OndoFocus + Val(frmSpace.txtOndo(0).Text)) / 2
                        Else

                        End If
                    End If

                ' Other indexes do nothing when both boxes are ticked.
                Case Else
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Writes the header and group 0 of the form into row TargetRec1, columns 1 to 23, and fills
    ''' ON1 to ON6 and OFF1 to OFF6 at slot Rec. It does not write the check flags or columns 24 to
    ''' 49; SpaceSetFirstData2 does. If that routine is skipped, those columns keep what the
    ''' previous save put there.
    ''' </summary>
    Public Sub SpaceSetFirstData()                                  'キーセット用

        ' Column 1 takes the record index rather than txtNumber's text, so anything typed in
        ' txtNumber is not saved. SpaceGetFirstData later shows this index in that box.
        DataTable(1, TargetRec1) = TargetRec1
        ' Header texts are stored as typed, with no validation. An empty box is stored empty, and
        ' on reload it matches no red value.
        DataTable(2, TargetRec1) = frmSpace.txtKazu.Text
        DataTable(3, TargetRec1) = frmSpace.txtName.Text
        DataTable(4, TargetRec1) = frmSpace.txtMenseki.Text
        ' txtOndo(0) and its two limits go into columns 5 to 7. SpaceOndoCheck may already have
        ' copied txtOndo(0) into txtMaxOndo(0), in which case columns 5 and 6 hold the same
        ' number.
        DataTable(5, TargetRec1) = frmSpace.txtOndo(0).Text
        DataTable(6, TargetRec1) = frmSpace.txtMaxOndo(0).Text
        DataTable(7, TargetRec1) = frmSpace.txtMinOndo(0).Text
        ' Columns 8 to 11 are the boxes that SpaceGetFirstData compares with "50" and "1" when it
        ' reloads the record.
        DataTable(8, TargetRec1) = frmSpace.txtSitudo(0).Text
        DataTable(9, TargetRec1) = frmSpace.txtMaxSitudo(0).Text
        DataTable(10, TargetRec1) = frmSpace.txtMinSitudo(0).Text
        DataTable(11, TargetRec1) = frmSpace.txtYonetu(0).Text
        ' Each combo is saved twice. Its raw SelectedIndex goes into the DataTable column, which
        ' SpaceGetFirstData puts back unchanged, and a shifted value goes into the matching array
        ' at slot Rec. The chain maps -1, 0 and 1 to 0, and any index n from 2 to 25 to n-1; for
        ' example, index 9 gives ON1(Rec)=8. An index above 25 matches no branch and leaves
        ' ON1(Rec) as it was.
        DataTable(12, TargetRec1) = frmSpace.cboON1(0).SelectedIndex
        If frmSpace.cboON1(0).SelectedIndex = -1 Then
            ON1(Rec) = 0
        ElseIf frmSpace.cboON1(0).SelectedIndex = 0 Then
            ON1(Rec) = 0
        ElseIf frmSpace.cboON1(0).SelectedIndex = 1 Then
            ON1(Rec) = 0
        ElseIf frmSpace.cboON1(0).SelectedIndex = 2 Then
            ON1(Rec) = 1
        ElseIf frmSpace.cboON1(0).SelectedIndex = 3 Then
            ON1(Rec) = 2
        ElseIf frmSpace.cboON1(0).SelectedIndex = 4 Then
            ON1(Rec) = 3
        ElseIf frmSpace.cboON1(0).SelectedIndex = 5 Then
            ON1(Rec) = 4
        ElseIf frmSpace.cboON1(0).SelectedIndex = 6 Then
            ON1(Rec) = 5
        ElseIf frmSpace.cboON1(0).SelectedIndex = 7 Then
            ON1(Rec) = 6
        ElseIf frmSpace.cboON1(0).SelectedIndex = 8 Then
            ON1(Rec) = 7
        ElseIf frmSpace.cboON1(0).SelectedIndex = 9 Then
            ON1(Rec) = 8
        ElseIf frmSpace.cboON1(0).SelectedIndex = 10 Then
            ON1(Rec) = 9
        ElseIf frmSpace.cboON1(0).SelectedIndex = 11 Then
            ON1(Rec) = 10
        ElseIf frmSpace.cboON1(0).SelectedIndex = 12 Then
            ON1(Rec) = 11
        ElseIf frmSpace.cboON1(0).SelectedIndex = 13 Then
            ON1(Rec) = 12
        ElseIf frmSpace.cboON1(0).SelectedIndex = 14 Then
            ON1(Rec) = 13
        ElseIf frmSpace.cboON1(0).SelectedIndex = 15 Then
            ON1(Rec) = 14
        ElseIf frmSpace.cboON1(0).SelectedIndex = 16 Then
            ON1(Rec) = 15
        ElseIf frmSpace.cboON1(0).SelectedIndex = 17 Then
            ON1(Rec) = 16
        ElseIf frmSpace.cboON1(0).SelectedIndex = 18 Then
            ON1(Rec) = 17
        ElseIf frmSpace.cboON1(0).SelectedIndex = 19 Then
            ON1(Rec) = 18
        ElseIf frmSpace.cboON1(0).SelectedIndex = 20 Then
            ON1(Rec) = 19
        ElseIf frmSpace.cboON1(0).SelectedIndex = 21 Then
            ON1(Rec) = 20
        ElseIf frmSpace.cboON1(0).SelectedIndex = 22 Then
            ON1(Rec) = 21
        ElseIf frmSpace.cboON1(0).SelectedIndex = 23 Then
            ON1(Rec) = 22
        ElseIf frmSpace.cboON1(0).SelectedIndex = 24 Then
            ON1(Rec) = 23
        ElseIf frmSpace.cboON1(0).SelectedIndex = 25 Then
            ON1(Rec) = 24
        End If
        ' Same mapping for cboOFF1(0), into column 13 and OFF1(Rec): index 2 gives 1, index 25
        ' gives 24, and no selection gives 0. That 0 is the same as for indexes 0 and 1, so only
        ' the DataTable column keeps those three cases apart.
        DataTable(13, TargetRec1) = frmSpace.cboOFF1(0).SelectedIndex
        If frmSpace.cboOFF1(0).SelectedIndex = -1 Then
            OFF1(Rec) = 0
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 0 Then
            OFF1(Rec) = 0
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 1 Then
            OFF1(Rec) = 0
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 2 Then
            OFF1(Rec) = 1
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 3 Then
            OFF1(Rec) = 2
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 4 Then
            OFF1(Rec) = 3
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 5 Then
            OFF1(Rec) = 4
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 6 Then
            OFF1(Rec) = 5
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 7 Then
            OFF1(Rec) = 6
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 8 Then
            OFF1(Rec) = 7
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 9 Then
            OFF1(Rec) = 8
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 10 Then
            OFF1(Rec) = 9
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 11 Then
            OFF1(Rec) = 10
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 12 Then
            OFF1(Rec) = 11
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 13 Then
            OFF1(Rec) = 12
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 14 Then
            OFF1(Rec) = 13
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 15 Then
            OFF1(Rec) = 14
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 16 Then
            OFF1(Rec) = 15
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 17 Then
            OFF1(Rec) = 16
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 18 Then
            OFF1(Rec) = 17
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 19 Then
            OFF1(Rec) = 18
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 20 Then
            OFF1(Rec) = 19
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 21 Then
            OFF1(Rec) = 20
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 22 Then
            OFF1(Rec) = 21
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 23 Then
            OFF1(Rec) = 22
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 24 Then
            OFF1(Rec) = 23
        ElseIf frmSpace.cboOFF1(0).SelectedIndex = 25 Then
            OFF1(Rec) = 24
        End If
        ' cboON2(0) goes to column 14 and ON2(Rec); for example, index 14 stores 14 in the column
        ' and 13 in the array.
        DataTable(14, TargetRec1) = frmSpace.cboON2(0).SelectedIndex
        If frmSpace.cboON2(0).SelectedIndex = -1 Then
            ON2(Rec) = 0
        ElseIf frmSpace.cboON2(0).SelectedIndex = 0 Then
            ON2(Rec) = 0
        ElseIf frmSpace.cboON2(0).SelectedIndex = 1 Then
            ON2(Rec) = 0
        ElseIf frmSpace.cboON2(0).SelectedIndex = 2 Then
            ON2(Rec) = 1
        ElseIf frmSpace.cboON2(0).SelectedIndex = 3 Then
            ON2(Rec) = 2
        ElseIf frmSpace.cboON2(0).SelectedIndex = 4 Then
            ON2(Rec) = 3
        ElseIf frmSpace.cboON2(0).SelectedIndex = 5 Then
            ON2(Rec) = 4
        ElseIf frmSpace.cboON2(0).SelectedIndex = 6 Then
            ON2(Rec) = 5
        ElseIf frmSpace.cboON2(0).SelectedIndex = 7 Then
            ON2(Rec) = 6
        ElseIf frmSpace.cboON2(0).SelectedIndex = 8 Then
            ON2(Rec) = 7
        ElseIf frmSpace.cboON2(0).SelectedIndex = 9 Then
            ON2(Rec) = 8
        ElseIf frmSpace.cboON2(0).SelectedIndex = 10 Then
            ON2(Rec) = 9
        ElseIf frmSpace.cboON2(0).SelectedIndex = 11 Then
            ON2(Rec) = 10
        ElseIf frmSpace.cboON2(0).SelectedIndex = 12 Then
            ON2(Rec) = 11
        ElseIf frmSpace.cboON2(0).SelectedIndex = 13 Then
            ON2(Rec) = 12
        ElseIf frmSpace.cboON2(0).SelectedIndex = 14 Then
            ON2(Rec) = 13
        ElseIf frmSpace.cboON2(0).SelectedIndex = 15 Then
            ON2(Rec) = 14
        ElseIf frmSpace.cboON2(0).SelectedIndex = 16 Then
            ON2(Rec) = 15
        ElseIf frmSpace.cboON2(0).SelectedIndex = 17 Then
            ON2(Rec) = 16
        ElseIf frmSpace.cboON2(0).SelectedIndex = 18 Then
            ON2(Rec) = 17
        ElseIf frmSpace.cboON2(0).SelectedIndex = 19 Then
            ON2(Rec) = 18
        ElseIf frmSpace.cboON2(0).SelectedIndex = 20 Then
            ON2(Rec) = 19
        ElseIf frmSpace.cboON2(0).SelectedIndex = 21 Then
            ON2(Rec) = 20
        ElseIf frmSpace.cboON2(0).SelectedIndex = 22 Then
            ON2(Rec) = 21
        ElseIf frmSpace.cboON2(0).SelectedIndex = 23 Then
            ON2(Rec) = 22
        ElseIf frmSpace.cboON2(0).SelectedIndex = 24 Then
            ON2(Rec) = 23
        ElseIf frmSpace.cboON2(0).SelectedIndex = 25 Then
            ON2(Rec) = 24
        End If
        ' cboOFF2(0) goes to column 15 and OFF2(Rec). The array slot is Rec, not TargetRec1, so
        ' Rec has to point at the intended slot before saving; otherwise these values land in
        ' another slot.
        DataTable(15, TargetRec1) = frmSpace.cboOFF2(0).SelectedIndex
        If frmSpace.cboOFF2(0).SelectedIndex = -1 Then
            OFF2(Rec) = 0
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 0 Then
            OFF2(Rec) = 0
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 1 Then
            OFF2(Rec) = 0
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 2 Then
            OFF2(Rec) = 1
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 3 Then
            OFF2(Rec) = 2
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 4 Then
            OFF2(Rec) = 3
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 5 Then
            OFF2(Rec) = 4
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 6 Then
            OFF2(Rec) = 5
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 7 Then
            OFF2(Rec) = 6
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 8 Then
            OFF2(Rec) = 7
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 9 Then
            OFF2(Rec) = 8
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 10 Then
            OFF2(Rec) = 9
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 11 Then
            OFF2(Rec) = 10
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 12 Then
            OFF2(Rec) = 11
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 13 Then
            OFF2(Rec) = 12
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 14 Then
            OFF2(Rec) = 13
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 15 Then
            OFF2(Rec) = 14
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 16 Then
            OFF2(Rec) = 15
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 17 Then
            OFF2(Rec) = 16
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 18 Then
            OFF2(Rec) = 17
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 19 Then
            OFF2(Rec) = 18
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 20 Then
            OFF2(Rec) = 19
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 21 Then
            OFF2(Rec) = 20
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 22 Then
            OFF2(Rec) = 21
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 23 Then
            OFF2(Rec) = 22
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 24 Then
            OFF2(Rec) = 23
        ElseIf frmSpace.cboOFF2(0).SelectedIndex = 25 Then
            OFF2(Rec) = 24
        End If
        ' cboON3(0) goes to column 16 and ON3(Rec); index 3 gives 2.
        DataTable(16, TargetRec1) = frmSpace.cboON3(0).SelectedIndex
        If frmSpace.cboON3(0).SelectedIndex = -1 Then
            ON3(Rec) = 0
        ElseIf frmSpace.cboON3(0).SelectedIndex = 0 Then
            ON3(Rec) = 0
        ElseIf frmSpace.cboON3(0).SelectedIndex = 1 Then
            ON3(Rec) = 0
        ElseIf frmSpace.cboON3(0).SelectedIndex = 2 Then
            ON3(Rec) = 1
        ElseIf frmSpace.cboON3(0).SelectedIndex = 3 Then
            ON3(Rec) = 2
        ElseIf frmSpace.cboON3(0).SelectedIndex = 4 Then
            ON3(Rec) = 3
        ElseIf frmSpace.cboON3(0).SelectedIndex = 5 Then
            ON3(Rec) = 4
        ElseIf frmSpace.cboON3(0).SelectedIndex = 6 Then
            ON3(Rec) = 5
        ElseIf frmSpace.cboON3(0).SelectedIndex = 7 Then
            ON3(Rec) = 6
        ElseIf frmSpace.cboON3(0).SelectedIndex = 8 Then
            ON3(Rec) = 7
        ElseIf frmSpace.cboON3(0).SelectedIndex = 9 Then
            ON3(Rec) = 8
        ElseIf frmSpace.cboON3(0).SelectedIndex = 10 Then
            ON3(Rec) = 9
        ElseIf frmSpace.cboON3(0).SelectedIndex = 11 Then
            ON3(Rec) = 10
        ElseIf frmSpace.cboON3(0).SelectedIndex = 12 Then
            ON3(Rec) = 11
        ElseIf frmSpace.cboON3(0).SelectedIndex = 13 Then
            ON3(Rec) = 12
        ElseIf frmSpace.cboON3(0).SelectedIndex = 14 Then
            ON3(Rec) = 13
        ElseIf frmSpace.cboON3(0).SelectedIndex = 15 Then
            ON3(Rec) = 14
        ElseIf frmSpace.cboON3(0).SelectedIndex = 16 Then
            ON3(Rec) = 15
        ElseIf frmSpace.cboON3(0).SelectedIndex = 17 Then
            ON3(Rec) = 16
        ElseIf frmSpace.cboON3(0).SelectedIndex = 18 Then
            ON3(Rec) = 17
        ElseIf frmSpace.cboON3(0).SelectedIndex = 19 Then
            ON3(Rec) = 18
        ElseIf frmSpace.cboON3(0).SelectedIndex = 20 Then
            ON3(Rec) = 19
        ElseIf frmSpace.cboON3(0).SelectedIndex = 21 Then
            ON3(Rec) = 20
        ElseIf frmSpace.cboON3(0).SelectedIndex = 22 Then
            ON3(Rec) = 21
        ElseIf frmSpace.cboON3(0).SelectedIndex = 23 Then
            ON3(Rec) = 22
        ElseIf frmSpace.cboON3(0).SelectedIndex = 24 Then
            ON3(Rec) = 23
        ElseIf frmSpace.cboON3(0).SelectedIndex = 25 Then
            ON3(Rec) = 24
        End If
        ' cboOFF3(0) goes to column 17 and OFF3(Rec); index 20 gives 19.
        DataTable(17, TargetRec1) = frmSpace.cboOFF3(0).SelectedIndex
        If frmSpace.cboOFF3(0).SelectedIndex = -1 Then
            OFF3(Rec) = 0
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 0 Then
            OFF3(Rec) = 0
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 1 Then
            OFF3(Rec) = 0
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 2 Then
            OFF3(Rec) = 1
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 3 Then
            OFF3(Rec) = 2
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 4 Then
            OFF3(Rec) = 3
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 5 Then
            OFF3(Rec) = 4
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 6 Then
            OFF3(Rec) = 5
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 7 Then
            OFF3(Rec) = 6
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 8 Then
            OFF3(Rec) = 7
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 9 Then
            OFF3(Rec) = 8
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 10 Then
            OFF3(Rec) = 9
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 11 Then
            OFF3(Rec) = 10
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 12 Then
            OFF3(Rec) = 11
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 13 Then
            OFF3(Rec) = 12
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 14 Then
            OFF3(Rec) = 13
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 15 Then
            OFF3(Rec) = 14
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 16 Then
            OFF3(Rec) = 15
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 17 Then
            OFF3(Rec) = 16
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 18 Then
            OFF3(Rec) = 17
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 19 Then
            OFF3(Rec) = 18
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 20 Then
            OFF3(Rec) = 19
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 21 Then
            OFF3(Rec) = 20
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 22 Then
            OFF3(Rec) = 21
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 23 Then
            OFF3(Rec) = 22
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 24 Then
            OFF3(Rec) = 23
        ElseIf frmSpace.cboOFF3(0).SelectedIndex = 25 Then
            OFF3(Rec) = 24
        End If
        ' cboON4(0), one of the combos SpaceClear deselects, goes to column 18 and ON4(Rec). After
        ' SpaceClear it saves -1 in the column and 0 in the array.
        DataTable(18, TargetRec1) = frmSpace.cboON4(0).SelectedIndex
        If frmSpace.cboON4(0).SelectedIndex = -1 Then
            ON4(Rec) = 0
        ElseIf frmSpace.cboON4(0).SelectedIndex = 0 Then
            ON4(Rec) = 0
        ElseIf frmSpace.cboON4(0).SelectedIndex = 1 Then
            ON4(Rec) = 0
        ElseIf frmSpace.cboON4(0).SelectedIndex = 2 Then
            ON4(Rec) = 1
        ElseIf frmSpace.cboON4(0).SelectedIndex = 3 Then
            ON4(Rec) = 2
        ElseIf frmSpace.cboON4(0).SelectedIndex = 4 Then
            ON4(Rec) = 3
        ElseIf frmSpace.cboON4(0).SelectedIndex = 5 Then
            ON4(Rec) = 4
        ElseIf frmSpace.cboON4(0).SelectedIndex = 6 Then
            ON4(Rec) = 5
        ElseIf frmSpace.cboON4(0).SelectedIndex = 7 Then
            ON4(Rec) = 6
        ElseIf frmSpace.cboON4(0).SelectedIndex = 8 Then
            ON4(Rec) = 7
        ElseIf frmSpace.cboON4(0).SelectedIndex = 9 Then
            ON4(Rec) = 8
        ElseIf frmSpace.cboON4(0).SelectedIndex = 10 Then
            ON4(Rec) = 9
        ElseIf frmSpace.cboON4(0).SelectedIndex = 11 Then
            ON4(Rec) = 10
        ElseIf frmSpace.cboON4(0).SelectedIndex = 12 Then
            ON4(Rec) = 11
        ElseIf frmSpace.cboON4(0).SelectedIndex = 13 Then
            ON4(Rec) = 12
        ElseIf frmSpace.cboON4(0).SelectedIndex = 14 Then
            ON4(Rec) = 13
        ElseIf frmSpace.cboON4(0).SelectedIndex = 15 Then
            ON4(Rec) = 14
        ElseIf frmSpace.cboON4(0).SelectedIndex = 16 Then
            ON4(Rec) = 15
        ElseIf frmSpace.cboON4(0).SelectedIndex = 17 Then
            ON4(Rec) = 16
        ElseIf frmSpace.cboON4(0).SelectedIndex = 18 Then
            ON4(Rec) = 17
        ElseIf frmSpace.cboON4(0).SelectedIndex = 19 Then
            ON4(Rec) = 18
        ElseIf frmSpace.cboON4(0).SelectedIndex = 20 Then
            ON4(Rec) = 19
        ElseIf frmSpace.cboON4(0).SelectedIndex = 21 Then
            ON4(Rec) = 20
        ElseIf frmSpace.cboON4(0).SelectedIndex = 22 Then
            ON4(Rec) = 21
        ElseIf frmSpace.cboON4(0).SelectedIndex = 23 Then
            ON4(Rec) = 22
        ElseIf frmSpace.cboON4(0).SelectedIndex = 24 Then
            ON4(Rec) = 23
        ElseIf frmSpace.cboON4(0).SelectedIndex = 25 Then
            ON4(Rec) = 24
        End If
        ' cboOFF4(0) goes to column 19 and OFF4(Rec); index 5 gives 4.
        DataTable(19, TargetRec1) = frmSpace.cboOFF4(0).SelectedIndex
        If frmSpace.cboOFF4(0).SelectedIndex = -1 Then
            OFF4(Rec) = 0
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 0 Then
            OFF4(Rec) = 0
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 1 Then
            OFF4(Rec) = 0
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 2 Then
            OFF4(Rec) = 1
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 3 Then
            OFF4(Rec) = 2
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 4 Then
            OFF4(Rec) = 3
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 5 Then
            OFF4(Rec) = 4
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 6 Then
            OFF4(Rec) = 5
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 7 Then
            OFF4(Rec) = 6
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 8 Then
            OFF4(Rec) = 7
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 9 Then
            OFF4(Rec) = 8
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 10 Then
            OFF4(Rec) = 9
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 11 Then
            OFF4(Rec) = 10
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 12 Then
            OFF4(Rec) = 11
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 13 Then
            OFF4(Rec) = 12
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 14 Then
            OFF4(Rec) = 13
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 15 Then
            OFF4(Rec) = 14
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 16 Then
            OFF4(Rec) = 15
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 17 Then
            OFF4(Rec) = 16
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 18 Then
            OFF4(Rec) = 17
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 19 Then
            OFF4(Rec) = 18
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 20 Then
            OFF4(Rec) = 19
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 21 Then
            OFF4(Rec) = 20
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 22 Then
            OFF4(Rec) = 21
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 23 Then
            OFF4(Rec) = 22
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 24 Then
            OFF4(Rec) = 23
        ElseIf frmSpace.cboOFF4(0).SelectedIndex = 25 Then
            OFF4(Rec) = 24
        End If
        ' cboON5(0) goes to column 20 and ON5(Rec); index 1 gives 0 and index 2 gives 1, the first
        ' index that moves off zero.
        DataTable(20, TargetRec1) = frmSpace.cboON5(0).SelectedIndex
        If frmSpace.cboON5(0).SelectedIndex = -1 Then
            ON5(Rec) = 0
        ElseIf frmSpace.cboON5(0).SelectedIndex = 0 Then
            ON5(Rec) = 0
        ElseIf frmSpace.cboON5(0).SelectedIndex = 1 Then
            ON5(Rec) = 0
        ElseIf frmSpace.cboON5(0).SelectedIndex = 2 Then
            ON5(Rec) = 1
        ElseIf frmSpace.cboON5(0).SelectedIndex = 3 Then
            ON5(Rec) = 2
        ElseIf frmSpace.cboON5(0).SelectedIndex = 4 Then
            ON5(Rec) = 3
        ElseIf frmSpace.cboON5(0).SelectedIndex = 5 Then
            ON5(Rec) = 4
        ElseIf frmSpace.cboON5(0).SelectedIndex = 6 Then
            ON5(Rec) = 5
        ElseIf frmSpace.cboON5(0).SelectedIndex = 7 Then
            ON5(Rec) = 6
        ElseIf frmSpace.cboON5(0).SelectedIndex = 8 Then
            ON5(Rec) = 7
        ElseIf frmSpace.cboON5(0).SelectedIndex = 9 Then
            ON5(Rec) = 8
        ElseIf frmSpace.cboON5(0).SelectedIndex = 10 Then
            ON5(Rec) = 9
        ElseIf frmSpace.cboON5(0).SelectedIndex = 11 Then
            ON5(Rec) = 10
        ElseIf frmSpace.cboON5(0).SelectedIndex = 12 Then
            ON5(Rec) = 11
        ElseIf frmSpace.cboON5(0).SelectedIndex = 13 Then
            ON5(Rec) = 12
        ElseIf frmSpace.cboON5(0).SelectedIndex = 14 Then
            ON5(Rec) = 13
        ElseIf frmSpace.cboON5(0).SelectedIndex = 15 Then
            ON5(Rec) = 14
        ElseIf frmSpace.cboON5(0).SelectedIndex = 16 Then
            ON5(Rec) = 15
        ElseIf frmSpace.cboON5(0).SelectedIndex = 17 Then
            ON5(Rec) = 16
        ElseIf frmSpace.cboON5(0).SelectedIndex = 18 Then
            ON5(Rec) = 17
        ElseIf frmSpace.cboON5(0).SelectedIndex = 19 Then
            ON5(Rec) = 18
        ElseIf frmSpace.cboON5(0).SelectedIndex = 20 Then
            ON5(Rec) = 19
        ElseIf frmSpace.cboON5(0).SelectedIndex = 21 Then
            ON5(Rec) = 20
        ElseIf frmSpace.cboON5(0).SelectedIndex = 22 Then
            ON5(Rec) = 21
        ElseIf frmSpace.cboON5(0).SelectedIndex = 23 Then
            ON5(Rec) = 22
        ElseIf frmSpace.cboON5(0).SelectedIndex = 24 Then
            ON5(Rec) = 23
        ElseIf frmSpace.cboON5(0).SelectedIndex = 25 Then
            ON5(Rec) = 24
        End If
        ' cboOFF5(0) goes to column 21 and OFF5(Rec); index 12 gives 11.
        DataTable(21, TargetRec1) = frmSpace.cboOFF5(0).SelectedIndex
        If frmSpace.cboOFF5(0).SelectedIndex = -1 Then
            OFF5(Rec) = 0
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 0 Then
            OFF5(Rec) = 0
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 1 Then
            OFF5(Rec) = 0
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 2 Then
            OFF5(Rec) = 1
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 3 Then
            OFF5(Rec) = 2
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 4 Then
            OFF5(Rec) = 3
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 5 Then
            OFF5(Rec) = 4
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 6 Then
            OFF5(Rec) = 5
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 7 Then
            OFF5(Rec) = 6
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 8 Then
            OFF5(Rec) = 7
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 9 Then
            OFF5(Rec) = 8
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 10 Then
            OFF5(Rec) = 9
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 11 Then
            OFF5(Rec) = 10
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 12 Then
            OFF5(Rec) = 11
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 13 Then
            OFF5(Rec) = 12
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 14 Then
            OFF5(Rec) = 13
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 15 Then
            OFF5(Rec) = 14
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 16 Then
            OFF5(Rec) = 15
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 17 Then
            OFF5(Rec) = 16
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 18 Then
            OFF5(Rec) = 17
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 19 Then
            OFF5(Rec) = 18
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 20 Then
            OFF5(Rec) = 19
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 21 Then
            OFF5(Rec) = 20
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 22 Then
            OFF5(Rec) = 21
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 23 Then
            OFF5(Rec) = 22
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 24 Then
            OFF5(Rec) = 23
        ElseIf frmSpace.cboOFF5(0).SelectedIndex = 25 Then
            OFF5(Rec) = 24
        End If
        ' cboON6(0) goes to column 22 and ON6(Rec); index 24 gives 23.
        DataTable(22, TargetRec1) = frmSpace.cboON6(0).SelectedIndex
        If frmSpace.cboON6(0).SelectedIndex = -1 Then
            ON6(Rec) = 0
        ElseIf frmSpace.cboON6(0).SelectedIndex = 0 Then
            ON6(Rec) = 0
        ElseIf frmSpace.cboON6(0).SelectedIndex = 1 Then
            ON6(Rec) = 0
        ElseIf frmSpace.cboON6(0).SelectedIndex = 2 Then
            ON6(Rec) = 1
        ElseIf frmSpace.cboON6(0).SelectedIndex = 3 Then
            ON6(Rec) = 2
        ElseIf frmSpace.cboON6(0).SelectedIndex = 4 Then
            ON6(Rec) = 3
        ElseIf frmSpace.cboON6(0).SelectedIndex = 5 Then
            ON6(Rec) = 4
        ElseIf frmSpace.cboON6(0).SelectedIndex = 6 Then
            ON6(Rec) = 5
        ElseIf frmSpace.cboON6(0).SelectedIndex = 7 Then
            ON6(Rec) = 6
        ElseIf frmSpace.cboON6(0).SelectedIndex = 8 Then
            ON6(Rec) = 7
        ElseIf frmSpace.cboON6(0).SelectedIndex = 9 Then
            ON6(Rec) = 8
        ElseIf frmSpace.cboON6(0).SelectedIndex = 10 Then
            ON6(Rec) = 9
        ElseIf frmSpace.cboON6(0).SelectedIndex = 11 Then
            ON6(Rec) = 10
        ElseIf frmSpace.cboON6(0).SelectedIndex = 12 Then
            ON6(Rec) = 11
        ElseIf frmSpace.cboON6(0).SelectedIndex = 13 Then
            ON6(Rec) = 12
        ElseIf frmSpace.cboON6(0).SelectedIndex = 14 Then
            ON6(Rec) = 13
        ElseIf frmSpace.cboON6(0).SelectedIndex = 15 Then
            ON6(Rec) = 14
        ElseIf frmSpace.cboON6(0).SelectedIndex = 16 Then
            ON6(Rec) = 15
        ElseIf frmSpace.cboON6(0).SelectedIndex = 17 Then
            ON6(Rec) = 16
        ElseIf frmSpace.cboON6(0).SelectedIndex = 18 Then
            ON6(Rec) = 17
        ElseIf frmSpace.cboON6(0).SelectedIndex = 19 Then
            ON6(Rec) = 18
        ElseIf frmSpace.cboON6(0).SelectedIndex = 20 Then
            ON6(Rec) = 19
        ElseIf frmSpace.cboON6(0).SelectedIndex = 21 Then
            ON6(Rec) = 20
        ElseIf frmSpace.cboON6(0).SelectedIndex = 22 Then
            ON6(Rec) = 21
        ElseIf frmSpace.cboON6(0).SelectedIndex = 23 Then
            ON6(Rec) = 22
        ElseIf frmSpace.cboON6(0).SelectedIndex = 24 Then
            ON6(Rec) = 23
        ElseIf frmSpace.cboON6(0).SelectedIndex = 25 Then
            ON6(Rec) = 24
        End If
        ' cboOFF6(0) fills column 23, the last group 0 column, and OFF6(Rec). The next column, 24,
        ' is written by SpaceSetFirstData2.
        DataTable(23, TargetRec1) = frmSpace.cboOFF6(0).SelectedIndex
        If frmSpace.cboOFF6(0).SelectedIndex = -1 Then
            OFF6(Rec) = 0
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 0 Then
            OFF6(Rec) = 0
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 1 Then
            OFF6(Rec) = 0
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 2 Then
            OFF6(Rec) = 1
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 3 Then
            OFF6(Rec) = 2
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 4 Then
            OFF6(Rec) = 3
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 5 Then
            OFF6(Rec) = 4
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 6 Then
            OFF6(Rec) = 5
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 7 Then
            OFF6(Rec) = 6
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 8 Then
            OFF6(Rec) = 7
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 9 Then
            OFF6(Rec) = 8
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 10 Then
            OFF6(Rec) = 9
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 11 Then
            OFF6(Rec) = 10
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 12 Then
            OFF6(Rec) = 11
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 13 Then
            OFF6(Rec) = 12
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 14 Then
            OFF6(Rec) = 13
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 15 Then
            OFF6(Rec) = 14
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 16 Then
            OFF6(Rec) = 15
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 17 Then
            OFF6(Rec) = 16
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 18 Then
            OFF6(Rec) = 17
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 19 Then
            OFF6(Rec) = 18
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 20 Then
            OFF6(Rec) = 19
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 21 Then
            OFF6(Rec) = 20
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 22 Then
            OFF6(Rec) = 21
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 23 Then
            OFF6(Rec) = 22
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 24 Then
            OFF6(Rec) = 23
        ElseIf frmSpace.cboOFF6(0).SelectedIndex = 25 Then
            OFF6(Rec) = 24
        End If
    End Sub

    ''' <summary>
    ''' Second half of the save. It writes group 1 (columns 24 to 42), group 2 (columns 43 to 49)
    ''' and the two check flags for row TargetRec1. It also fills ON7 to ON12 and OFF7 to OFF12 at
    ''' slot Rec, using the same index shift as SpaceSetFirstData. The flags it sets are what
    ''' SpaceOndoCheck and SpaceGetFirstData read back.
    ''' </summary>
    Public Sub SpaceSetFirstData2()

        ' Group 1 texts go into columns 24 to 30, in the same order as group 0's columns 5 to 11,
        ' shifted by 19.
        DataTable(24, TargetRec1) = frmSpace.txtOndo(1).Text
        DataTable(25, TargetRec1) = frmSpace.txtMaxOndo(1).Text
        DataTable(26, TargetRec1) = frmSpace.txtMinOndo(1).Text
        DataTable(27, TargetRec1) = frmSpace.txtSitudo(1).Text
        DataTable(28, TargetRec1) = frmSpace.txtMaxSitudo(1).Text
        DataTable(29, TargetRec1) = frmSpace.txtMinSitudo(1).Text
        DataTable(30, TargetRec1) = frmSpace.txtYonetu(1).Text
        ' Group 1 combos continue the array numbering: cboON1(1) feeds ON7, cboON2(1) feeds ON8,
        ' and so on up to ON12. For example, index 7 stores 7 in column 31 and 6 in ON7(Rec).
        DataTable(31, TargetRec1) = frmSpace.cboON1(1).SelectedIndex
        If frmSpace.cboON1(1).SelectedIndex = -1 Then
            ON7(Rec) = 0
        ElseIf frmSpace.cboON1(1).SelectedIndex = 0 Then
            ON7(Rec) = 0
        ElseIf frmSpace.cboON1(1).SelectedIndex = 1 Then
            ON7(Rec) = 0
        ElseIf frmSpace.cboON1(1).SelectedIndex = 2 Then
            ON7(Rec) = 1
        ElseIf frmSpace.cboON1(1).SelectedIndex = 3 Then
            ON7(Rec) = 2
        ElseIf frmSpace.cboON1(1).SelectedIndex = 4 Then
            ON7(Rec) = 3
        ElseIf frmSpace.cboON1(1).SelectedIndex = 5 Then
            ON7(Rec) = 4
        ElseIf frmSpace.cboON1(1).SelectedIndex = 6 Then
            ON7(Rec) = 5
        ElseIf frmSpace.cboON1(1).SelectedIndex = 7 Then
            ON7(Rec) = 6
        ElseIf frmSpace.cboON1(1).SelectedIndex = 8 Then
            ON7(Rec) = 7
        ElseIf frmSpace.cboON1(1).SelectedIndex = 9 Then
            ON7(Rec) = 8
        ElseIf frmSpace.cboON1(1).SelectedIndex = 10 Then
            ON7(Rec) = 9
        ElseIf frmSpace.cboON1(1).SelectedIndex = 11 Then
            ON7(Rec) = 10
        ElseIf frmSpace.cboON1(1).SelectedIndex = 12 Then
            ON7(Rec) = 11
        ElseIf frmSpace.cboON1(1).SelectedIndex = 13 Then
            ON7(Rec) = 12
        ElseIf frmSpace.cboON1(1).SelectedIndex = 14 Then
            ON7(Rec) = 13
        ElseIf frmSpace.cboON1(1).SelectedIndex = 15 Then
            ON7(Rec) = 14
        ElseIf frmSpace.cboON1(1).SelectedIndex = 16 Then
            ON7(Rec) = 15
        ElseIf frmSpace.cboON1(1).SelectedIndex = 17 Then
            ON7(Rec) = 16
        ElseIf frmSpace.cboON1(1).SelectedIndex = 18 Then
            ON7(Rec) = 17
        ElseIf frmSpace.cboON1(1).SelectedIndex = 19 Then
            ON7(Rec) = 18
        ElseIf frmSpace.cboON1(1).SelectedIndex = 20 Then
            ON7(Rec) = 19
        ElseIf frmSpace.cboON1(1).SelectedIndex = 21 Then
            ON7(Rec) = 20
        ElseIf frmSpace.cboON1(1).SelectedIndex = 22 Then
            ON7(Rec) = 21
        ElseIf frmSpace.cboON1(1).SelectedIndex = 23 Then
            ON7(Rec) = 22
        ElseIf frmSpace.cboON1(1).SelectedIndex = 24 Then
            ON7(Rec) = 23
        ElseIf frmSpace.cboON1(1).SelectedIndex = 25 Then
            ON7(Rec) = 24
        End If
        ' cboOFF1(1) goes to column 32 and OFF7(Rec); -1, 0 and 1 all give 0.
        DataTable(32, TargetRec1) = frmSpace.cboOFF1(1).SelectedIndex
        If frmSpace.cboOFF1(1).SelectedIndex = -1 Then
            OFF7(Rec) = 0
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 0 Then
            OFF7(Rec) = 0
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 1 Then
            OFF7(Rec) = 0
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 2 Then
            OFF7(Rec) = 1
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 3 Then
            OFF7(Rec) = 2
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 4 Then
            OFF7(Rec) = 3
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 5 Then
            OFF7(Rec) = 4
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 6 Then
            OFF7(Rec) = 5
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 7 Then
            OFF7(Rec) = 6
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 8 Then
            OFF7(Rec) = 7
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 9 Then
            OFF7(Rec) = 8
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 10 Then
            OFF7(Rec) = 9
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 11 Then
            OFF7(Rec) = 10
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 12 Then
            OFF7(Rec) = 11
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 13 Then
            OFF7(Rec) = 12
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 14 Then
            OFF7(Rec) = 13
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 15 Then
            OFF7(Rec) = 14
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 16 Then
            OFF7(Rec) = 15
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 17 Then
            OFF7(Rec) = 16
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 18 Then
            OFF7(Rec) = 17
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 19 Then
            OFF7(Rec) = 18
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 20 Then
            OFF7(Rec) = 19
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 21 Then
            OFF7(Rec) = 20
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 22 Then
            OFF7(Rec) = 21
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 23 Then
            OFF7(Rec) = 22
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 24 Then
            OFF7(Rec) = 23
        ElseIf frmSpace.cboOFF1(1).SelectedIndex = 25 Then
            OFF7(Rec) = 24
        End If
        ' cboON2(1) goes to column 33 and ON8(Rec); index 18 gives 17.
        DataTable(33, TargetRec1) = frmSpace.cboON2(1).SelectedIndex
        If frmSpace.cboON2(1).SelectedIndex = -1 Then
            ON8(Rec) = 0
        ElseIf frmSpace.cboON2(1).SelectedIndex = 0 Then
            ON8(Rec) = 0
        ElseIf frmSpace.cboON2(1).SelectedIndex = 1 Then
            ON8(Rec) = 0
        ElseIf frmSpace.cboON2(1).SelectedIndex = 2 Then
            ON8(Rec) = 1
        ElseIf frmSpace.cboON2(1).SelectedIndex = 3 Then
            ON8(Rec) = 2
        ElseIf frmSpace.cboON2(1).SelectedIndex = 4 Then
            ON8(Rec) = 3
        ElseIf frmSpace.cboON2(1).SelectedIndex = 5 Then
            ON8(Rec) = 4
        ElseIf frmSpace.cboON2(1).SelectedIndex = 6 Then
            ON8(Rec) = 5
        ElseIf frmSpace.cboON2(1).SelectedIndex = 7 Then
            ON8(Rec) = 6
        ElseIf frmSpace.cboON2(1).SelectedIndex = 8 Then
            ON8(Rec) = 7
        ElseIf frmSpace.cboON2(1).SelectedIndex = 9 Then
            ON8(Rec) = 8
        ElseIf frmSpace.cboON2(1).SelectedIndex = 10 Then
            ON8(Rec) = 9
        ElseIf frmSpace.cboON2(1).SelectedIndex = 11 Then
            ON8(Rec) = 10
        ElseIf frmSpace.cboON2(1).SelectedIndex = 12 Then
            ON8(Rec) = 11
        ElseIf frmSpace.cboON2(1).SelectedIndex = 13 Then
            ON8(Rec) = 12
        ElseIf frmSpace.cboON2(1).SelectedIndex = 14 Then
            ON8(Rec) = 13
        ElseIf frmSpace.cboON2(1).SelectedIndex = 15 Then
            ON8(Rec) = 14
        ElseIf frmSpace.cboON2(1).SelectedIndex = 16 Then
            ON8(Rec) = 15
        ElseIf frmSpace.cboON2(1).SelectedIndex = 17 Then
            ON8(Rec) = 16
        ElseIf frmSpace.cboON2(1).SelectedIndex = 18 Then
            ON8(Rec) = 17
        ElseIf frmSpace.cboON2(1).SelectedIndex = 19 Then
            ON8(Rec) = 18
        ElseIf frmSpace.cboON2(1).SelectedIndex = 20 Then
            ON8(Rec) = 19
        ElseIf frmSpace.cboON2(1).SelectedIndex = 21 Then
            ON8(Rec) = 20
        ElseIf frmSpace.cboON2(1).SelectedIndex = 22 Then
            ON8(Rec) = 21
        ElseIf frmSpace.cboON2(1).SelectedIndex = 23 Then
            ON8(Rec) = 22
        ElseIf frmSpace.cboON2(1).SelectedIndex = 24 Then
            ON8(Rec) = 23
        ElseIf frmSpace.cboON2(1).SelectedIndex = 25 Then
            ON8(Rec) = 24
        End If
        ' cboOFF2(1) goes to column 34 and OFF8(Rec); index 10 gives 9.
        DataTable(34, TargetRec1) = frmSpace.cboOFF2(1).SelectedIndex
        If frmSpace.cboOFF2(1).SelectedIndex = -1 Then
            OFF8(Rec) = 0
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 0 Then
            OFF8(Rec) = 0
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 1 Then
            OFF8(Rec) = 0
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 2 Then
            OFF8(Rec) = 1
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 3 Then
            OFF8(Rec) = 2
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 4 Then
            OFF8(Rec) = 3
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 5 Then
            OFF8(Rec) = 4
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 6 Then
            OFF8(Rec) = 5
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 7 Then
            OFF8(Rec) = 6
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 8 Then
            OFF8(Rec) = 7
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 9 Then
            OFF8(Rec) = 8
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 10 Then
            OFF8(Rec) = 9
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 11 Then
            OFF8(Rec) = 10
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 12 Then
            OFF8(Rec) = 11
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 13 Then
            OFF8(Rec) = 12
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 14 Then
            OFF8(Rec) = 13
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 15 Then
            OFF8(Rec) = 14
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 16 Then
            OFF8(Rec) = 15
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 17 Then
            OFF8(Rec) = 16
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 18 Then
            OFF8(Rec) = 17
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 19 Then
            OFF8(Rec) = 18
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 20 Then
            OFF8(Rec) = 19
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 21 Then
            OFF8(Rec) = 20
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 22 Then
            OFF8(Rec) = 21
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 23 Then
            OFF8(Rec) = 22
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 24 Then
            OFF8(Rec) = 23
        ElseIf frmSpace.cboOFF2(1).SelectedIndex = 25 Then
            OFF8(Rec) = 24
        End If
        ' cboON3(1) goes to column 35 and ON9(Rec); index 16 gives 15.
        DataTable(35, TargetRec1) = frmSpace.cboON3(1).SelectedIndex
        If frmSpace.cboON3(1).SelectedIndex = -1 Then
            ON9(Rec) = 0
        ElseIf frmSpace.cboON3(1).SelectedIndex = 0 Then
            ON9(Rec) = 0
        ElseIf frmSpace.cboON3(1).SelectedIndex = 1 Then
            ON9(Rec) = 0
        ElseIf frmSpace.cboON3(1).SelectedIndex = 2 Then
            ON9(Rec) = 1
        ElseIf frmSpace.cboON3(1).SelectedIndex = 3 Then
            ON9(Rec) = 2
        ElseIf frmSpace.cboON3(1).SelectedIndex = 4 Then
            ON9(Rec) = 3
        ElseIf frmSpace.cboON3(1).SelectedIndex = 5 Then
            ON9(Rec) = 4
        ElseIf frmSpace.cboON3(1).SelectedIndex = 6 Then
            ON9(Rec) = 5
        ElseIf frmSpace.cboON3(1).SelectedIndex = 7 Then
            ON9(Rec) = 6
        ElseIf frmSpace.cboON3(1).SelectedIndex = 8 Then
            ON9(Rec) = 7
        ElseIf frmSpace.cboON3(1).SelectedIndex = 9 Then
            ON9(Rec) = 8
        ElseIf frmSpace.cboON3(1).SelectedIndex = 10 Then
            ON9(Rec) = 9
        ElseIf frmSpace.cboON3(1).SelectedIndex = 11 Then
            ON9(Rec) = 10
        ElseIf frmSpace.cboON3(1).SelectedIndex = 12 Then
            ON9(Rec) = 11
        ElseIf frmSpace.cboON3(1).SelectedIndex = 13 Then
            ON9(Rec) = 12
        ElseIf frmSpace.cboON3(1).SelectedIndex = 14 Then
            ON9(Rec) = 13
        ElseIf frmSpace.cboON3(1).SelectedIndex = 15 Then
            ON9(Rec) = 14
        ElseIf frmSpace.cboON3(1).SelectedIndex = 16 Then
            ON9(Rec) = 15
        ElseIf frmSpace.cboON3(1).SelectedIndex = 17 Then
            ON9(Rec) = 16
        ElseIf frmSpace.cboON3(1).SelectedIndex = 18 Then
            ON9(Rec) = 17
        ElseIf frmSpace.cboON3(1).SelectedIndex = 19 Then
            ON9(Rec) = 18
        ElseIf frmSpace.cboON3(1).SelectedIndex = 20 Then
            ON9(Rec) = 19
        ElseIf frmSpace.cboON3(1).SelectedIndex = 21 Then
            ON9(Rec) = 20
        ElseIf frmSpace.cboON3(1).SelectedIndex = 22 Then
            ON9(Rec) = 21
        ElseIf frmSpace.cboON3(1).SelectedIndex = 23 Then
            ON9(Rec) = 22
        ElseIf frmSpace.cboON3(1).SelectedIndex = 24 Then
            ON9(Rec) = 23
        ElseIf frmSpace.cboON3(1).SelectedIndex = 25 Then
            ON9(Rec) = 24
        End If
        ' cboOFF3(1) goes to column 36 and OFF9(Rec); index 25, the highest index mapped, gives
        ' 24.
        DataTable(36, TargetRec1) = frmSpace.cboOFF3(1).SelectedIndex
        If frmSpace.cboOFF3(1).SelectedIndex = -1 Then
            OFF9(Rec) = 0
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 0 Then
            OFF9(Rec) = 0
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 1 Then
            OFF9(Rec) = 0
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 2 Then
            OFF9(Rec) = 1
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 3 Then
            OFF9(Rec) = 2
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 4 Then
            OFF9(Rec) = 3
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 5 Then
            OFF9(Rec) = 4
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 6 Then
            OFF9(Rec) = 5
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 7 Then
            OFF9(Rec) = 6
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 8 Then
            OFF9(Rec) = 7
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 9 Then
            OFF9(Rec) = 8
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 10 Then
            OFF9(Rec) = 9
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 11 Then
            OFF9(Rec) = 10
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 12 Then
            OFF9(Rec) = 11
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 13 Then
            OFF9(Rec) = 12
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 14 Then
            OFF9(Rec) = 13
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 15 Then
            OFF9(Rec) = 14
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 16 Then
            OFF9(Rec) = 15
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 17 Then
            OFF9(Rec) = 16
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 18 Then
            OFF9(Rec) = 17
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 19 Then
            OFF9(Rec) = 18
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 20 Then
            OFF9(Rec) = 19
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 21 Then
            OFF9(Rec) = 20
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 22 Then
            OFF9(Rec) = 21
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 23 Then
            OFF9(Rec) = 22
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 24 Then
            OFF9(Rec) = 23
        ElseIf frmSpace.cboOFF3(1).SelectedIndex = 25 Then
            OFF9(Rec) = 24
        End If
        ' cboON4(1) is the other combo SpaceClear resets. It goes to column 37 and ON10(Rec), so
        ' after a clear, -1 is saved in the column and 0 in the array.
        DataTable(37, TargetRec1) = frmSpace.cboON4(1).SelectedIndex
        If frmSpace.cboON4(1).SelectedIndex = -1 Then
            ON10(Rec) = 0
        ElseIf frmSpace.cboON4(1).SelectedIndex = 0 Then
            ON10(Rec) = 0
        ElseIf frmSpace.cboON4(1).SelectedIndex = 1 Then
            ON10(Rec) = 0
        ElseIf frmSpace.cboON4(1).SelectedIndex = 2 Then
            ON10(Rec) = 1
        ElseIf frmSpace.cboON4(1).SelectedIndex = 3 Then
            ON10(Rec) = 2
        ElseIf frmSpace.cboON4(1).SelectedIndex = 4 Then
            ON10(Rec) = 3
        ElseIf frmSpace.cboON4(1).SelectedIndex = 5 Then
            ON10(Rec) = 4
        ElseIf frmSpace.cboON4(1).SelectedIndex = 6 Then
            ON10(Rec) = 5
        ElseIf frmSpace.cboON4(1).SelectedIndex = 7 Then
            ON10(Rec) = 6
        ElseIf frmSpace.cboON4(1).SelectedIndex = 8 Then
            ON10(Rec) = 7
        ElseIf frmSpace.cboON4(1).SelectedIndex = 9 Then
            ON10(Rec) = 8
        ElseIf frmSpace.cboON4(1).SelectedIndex = 10 Then
            ON10(Rec) = 9
        ElseIf frmSpace.cboON4(1).SelectedIndex = 11 Then
            ON10(Rec) = 10
        ElseIf frmSpace.cboON4(1).SelectedIndex = 12 Then
            ON10(Rec) = 11
        ElseIf frmSpace.cboON4(1).SelectedIndex = 13 Then
            ON10(Rec) = 12
        ElseIf frmSpace.cboON4(1).SelectedIndex = 14 Then
            ON10(Rec) = 13
        ElseIf frmSpace.cboON4(1).SelectedIndex = 15 Then
            ON10(Rec) = 14
        ElseIf frmSpace.cboON4(1).SelectedIndex = 16 Then
            ON10(Rec) = 15
        ElseIf frmSpace.cboON4(1).SelectedIndex = 17 Then
            ON10(Rec) = 16
        ElseIf frmSpace.cboON4(1).SelectedIndex = 18 Then
            ON10(Rec) = 17
        ElseIf frmSpace.cboON4(1).SelectedIndex = 19 Then
            ON10(Rec) = 18
        ElseIf frmSpace.cboON4(1).SelectedIndex = 20 Then
            ON10(Rec) = 19
        ElseIf frmSpace.cboON4(1).SelectedIndex = 21 Then
            ON10(Rec) = 20
        ElseIf frmSpace.cboON4(1).SelectedIndex = 22 Then
            ON10(Rec) = 21
        ElseIf frmSpace.cboON4(1).SelectedIndex = 23 Then
            ON10(Rec) = 22
        ElseIf frmSpace.cboON4(1).SelectedIndex = 24 Then
            ON10(Rec) = 23
        ElseIf frmSpace.cboON4(1).SelectedIndex = 25 Then
            ON10(Rec) = 24
        End If
        ' cboOFF4(1) goes to column 38 and OFF10(Rec); index 4 gives 3.
        DataTable(38, TargetRec1) = frmSpace.cboOFF4(1).SelectedIndex
        If frmSpace.cboOFF4(1).SelectedIndex = -1 Then
            OFF10(Rec) = 0
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 0 Then
            OFF10(Rec) = 0
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 1 Then
            OFF10(Rec) = 0
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 2 Then
            OFF10(Rec) = 1
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 3 Then
            OFF10(Rec) = 2
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 4 Then
            OFF10(Rec) = 3
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 5 Then
            OFF10(Rec) = 4
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 6 Then
            OFF10(Rec) = 5
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 7 Then
            OFF10(Rec) = 6
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 8 Then
            OFF10(Rec) = 7
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 9 Then
            OFF10(Rec) = 8
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 10 Then
            OFF10(Rec) = 9
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 11 Then
            OFF10(Rec) = 10
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 12 Then
            OFF10(Rec) = 11
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 13 Then
            OFF10(Rec) = 12
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 14 Then
            OFF10(Rec) = 13
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 15 Then
            OFF10(Rec) = 14
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 16 Then
            OFF10(Rec) = 15
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 17 Then
            OFF10(Rec) = 16
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 18 Then
            OFF10(Rec) = 17
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 19 Then
            OFF10(Rec) = 18
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 20 Then
            OFF10(Rec) = 19
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 21 Then
            OFF10(Rec) = 20
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 22 Then
            OFF10(Rec) = 21
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 23 Then
            OFF10(Rec) = 22
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 24 Then
            OFF10(Rec) = 23
        ElseIf frmSpace.cboOFF4(1).SelectedIndex = 25 Then
            OFF10(Rec) = 24
        End If
        ' cboON5(1) goes to column 39 and ON11(Rec); index 22 gives 21.
        DataTable(39, TargetRec1) = frmSpace.cboON5(1).SelectedIndex
        If frmSpace.cboON5(1).SelectedIndex = -1 Then
            ON11(Rec) = 0
        ElseIf frmSpace.cboON5(1).SelectedIndex = 0 Then
            ON11(Rec) = 0
        ElseIf frmSpace.cboON5(1).SelectedIndex = 1 Then
            ON11(Rec) = 0
        ElseIf frmSpace.cboON5(1).SelectedIndex = 2 Then
            ON11(Rec) = 1
        ElseIf frmSpace.cboON5(1).SelectedIndex = 3 Then
            ON11(Rec) = 2
        ElseIf frmSpace.cboON5(1).SelectedIndex = 4 Then
            ON11(Rec) = 3
        ElseIf frmSpace.cboON5(1).SelectedIndex = 5 Then
            ON11(Rec) = 4
        ElseIf frmSpace.cboON5(1).SelectedIndex = 6 Then
            ON11(Rec) = 5
        ElseIf frmSpace.cboON5(1).SelectedIndex = 7 Then
            ON11(Rec) = 6
        ElseIf frmSpace.cboON5(1).SelectedIndex = 8 Then
            ON11(Rec) = 7
        ElseIf frmSpace.cboON5(1).SelectedIndex = 9 Then
            ON11(Rec) = 8
        ElseIf frmSpace.cboON5(1).SelectedIndex = 10 Then
            ON11(Rec) = 9
        ElseIf frmSpace.cboON5(1).SelectedIndex = 11 Then
            ON11(Rec) = 10
        ElseIf frmSpace.cboON5(1).SelectedIndex = 12 Then
            ON11(Rec) = 11
        ElseIf frmSpace.cboON5(1).SelectedIndex = 13 Then
            ON11(Rec) = 12
        ElseIf frmSpace.cboON5(1).SelectedIndex = 14 Then
            ON11(Rec) = 13
        ElseIf frmSpace.cboON5(1).SelectedIndex = 15 Then
            ON11(Rec) = 14
        ElseIf frmSpace.cboON5(1).SelectedIndex = 16 Then
            ON11(Rec) = 15
        ElseIf frmSpace.cboON5(1).SelectedIndex = 17 Then
            ON11(Rec) = 16
        ElseIf frmSpace.cboON5(1).SelectedIndex = 18 Then
            ON11(Rec) = 17
        ElseIf frmSpace.cboON5(1).SelectedIndex = 19 Then
            ON11(Rec) = 18
        ElseIf frmSpace.cboON5(1).SelectedIndex = 20 Then
            ON11(Rec) = 19
        ElseIf frmSpace.cboON5(1).SelectedIndex = 21 Then
            ON11(Rec) = 20
        ElseIf frmSpace.cboON5(1).SelectedIndex = 22 Then
            ON11(Rec) = 21
        ElseIf frmSpace.cboON5(1).SelectedIndex = 23 Then
            ON11(Rec) = 22
        ElseIf frmSpace.cboON5(1).SelectedIndex = 24 Then
            ON11(Rec) = 23
        ElseIf frmSpace.cboON5(1).SelectedIndex = 25 Then
            ON11(Rec) = 24
        End If
        ' cboOFF5(1) goes to column 40 and OFF11(Rec). An index of 26 or higher leaves OFF11(Rec)
        ' unchanged, while column 40 still records the index.
        DataTable(40, TargetRec1) = frmSpace.cboOFF5(1).SelectedIndex
        If frmSpace.cboOFF5(1).SelectedIndex = -1 Then
            OFF11(Rec) = 0
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 0 Then
            OFF11(Rec) = 0
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 1 Then
            OFF11(Rec) = 0
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 2 Then
            OFF11(Rec) = 1
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 3 Then
            OFF11(Rec) = 2
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 4 Then
            OFF11(Rec) = 3
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 5 Then
            OFF11(Rec) = 4
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 6 Then
            OFF11(Rec) = 5
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 7 Then
            OFF11(Rec) = 6
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 8 Then
            OFF11(Rec) = 7
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 9 Then
            OFF11(Rec) = 8
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 10 Then
            OFF11(Rec) = 9
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 11 Then
            OFF11(Rec) = 10
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 12 Then
            OFF11(Rec) = 11
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 13 Then
            OFF11(Rec) = 12
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 14 Then
            OFF11(Rec) = 13
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 15 Then
            OFF11(Rec) = 14
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 16 Then
            OFF11(Rec) = 15
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 17 Then
            OFF11(Rec) = 16
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 18 Then
            OFF11(Rec) = 17
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 19 Then
            OFF11(Rec) = 18
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 20 Then
            OFF11(Rec) = 19
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 21 Then
            OFF11(Rec) = 20
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 22 Then
            OFF11(Rec) = 21
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 23 Then
            OFF11(Rec) = 22
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 24 Then
            OFF11(Rec) = 23
        ElseIf frmSpace.cboOFF5(1).SelectedIndex = 25 Then
            OFF11(Rec) = 24
        End If
        ' cboON6(1) goes to column 41 and ON12(Rec); index 13 gives 12.
        DataTable(41, TargetRec1) = frmSpace.cboON6(1).SelectedIndex
        If frmSpace.cboON6(1).SelectedIndex = -1 Then
            ON12(Rec) = 0
        ElseIf frmSpace.cboON6(1).SelectedIndex = 0 Then
            ON12(Rec) = 0
        ElseIf frmSpace.cboON6(1).SelectedIndex = 1 Then
            ON12(Rec) = 0
        ElseIf frmSpace.cboON6(1).SelectedIndex = 2 Then
            ON12(Rec) = 1
        ElseIf frmSpace.cboON6(1).SelectedIndex = 3 Then
            ON12(Rec) = 2
        ElseIf frmSpace.cboON6(1).SelectedIndex = 4 Then
            ON12(Rec) = 3
        ElseIf frmSpace.cboON6(1).SelectedIndex = 5 Then
            ON12(Rec) = 4
        ElseIf frmSpace.cboON6(1).SelectedIndex = 6 Then
            ON12(Rec) = 5
        ElseIf frmSpace.cboON6(1).SelectedIndex = 7 Then
            ON12(Rec) = 6
        ElseIf frmSpace.cboON6(1).SelectedIndex = 8 Then
            ON12(Rec) = 7
        ElseIf frmSpace.cboON6(1).SelectedIndex = 9 Then
            ON12(Rec) = 8
        ElseIf frmSpace.cboON6(1).SelectedIndex = 10 Then
            ON12(Rec) = 9
        ElseIf frmSpace.cboON6(1).SelectedIndex = 11 Then
            ON12(Rec) = 10
        ElseIf frmSpace.cboON6(1).SelectedIndex = 12 Then
            ON12(Rec) = 11
        ElseIf frmSpace.cboON6(1).SelectedIndex = 13 Then
            ON12(Rec) = 12
        ElseIf frmSpace.cboON6(1).SelectedIndex = 14 Then
            ON12(Rec) = 13
        ElseIf frmSpace.cboON6(1).SelectedIndex = 15 Then
            ON12(Rec) = 14
        ElseIf frmSpace.cboON6(1).SelectedIndex = 16 Then
            ON12(Rec) = 15
        ElseIf frmSpace.cboON6(1).SelectedIndex = 17 Then
            ON12(Rec) = 16
        ElseIf frmSpace.cboON6(1).SelectedIndex = 18 Then
            ON12(Rec) = 17
        ElseIf frmSpace.cboON6(1).SelectedIndex = 19 Then
            ON12(Rec) = 18
        ElseIf frmSpace.cboON6(1).SelectedIndex = 20 Then
            ON12(Rec) = 19
        ElseIf frmSpace.cboON6(1).SelectedIndex = 21 Then
            ON12(Rec) = 20
        ElseIf frmSpace.cboON6(1).SelectedIndex = 22 Then
            ON12(Rec) = 21
        ElseIf frmSpace.cboON6(1).SelectedIndex = 23 Then
            ON12(Rec) = 22
        ElseIf frmSpace.cboON6(1).SelectedIndex = 24 Then
            ON12(Rec) = 23
        ElseIf frmSpace.cboON6(1).SelectedIndex = 25 Then
            ON12(Rec) = 24
        End If
        ' cboOFF6(1), the last combo, goes to column 42 and OFF12(Rec); index 2 gives 1.
        DataTable(42, TargetRec1) = frmSpace.cboOFF6(1).SelectedIndex
        If frmSpace.cboOFF6(1).SelectedIndex = -1 Then
            OFF12(Rec) = 0
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 0 Then
            OFF12(Rec) = 0
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 1 Then
            OFF12(Rec) = 0
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 2 Then
            OFF12(Rec) = 1
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 3 Then
            OFF12(Rec) = 2
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 4 Then
            OFF12(Rec) = 3
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 5 Then
            OFF12(Rec) = 4
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 6 Then
            OFF12(Rec) = 5
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 7 Then
            OFF12(Rec) = 6
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 8 Then
            OFF12(Rec) = 7
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 9 Then
            OFF12(Rec) = 8
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 10 Then
            OFF12(Rec) = 9
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 11 Then
            OFF12(Rec) = 10
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 12 Then
            OFF12(Rec) = 11
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 13 Then
            OFF12(Rec) = 12
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 14 Then
            OFF12(Rec) = 13
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 15 Then
            OFF12(Rec) = 14
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 16 Then
            OFF12(Rec) = 15
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 17 Then
            OFF12(Rec) = 16
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 18 Then
            OFF12(Rec) = 17
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 19 Then
            OFF12(Rec) = 18
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 20 Then
            OFF12(Rec) = 19
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 21 Then
            OFF12(Rec) = 20
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 22 Then
            OFF12(Rec) = 21
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 23 Then
            OFF12(Rec) = 22
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 24 Then
            OFF12(Rec) = 23
        ElseIf frmSpace.cboOFF6(1).SelectedIndex = 25 Then
            OFF12(Rec) = 24
        End If

        ' Group 2 boxes are saved as displayed, including any averages SpaceOndoCheck wrote. For
        ' example, entries 26 and 22 save 24 in columns 43 to 45. This group has no combos, so no
        ' array is set.
        DataTable(43, TargetRec1) = frmSpace.txtOndo(2).Text
        DataTable(44, TargetRec1) = frmSpace.txtMaxOndo(2).Text
        DataTable(45, TargetRec1) = frmSpace.txtMinOndo(2).Text
        ' Columns 46 to 49 are the group 2 boxes that SpaceGetFirstData reloads with the "50" and
        ' "1" red tests.
        DataTable(46, TargetRec1) = frmSpace.txtSitudo(2).Text
        DataTable(47, TargetRec1) = frmSpace.txtMaxSitudo(2).Text
        DataTable(48, TargetRec1) = frmSpace.txtMinSitudo(2).Text
        DataTable(49, TargetRec1) = frmSpace.txtYonetu(2).Text
        ' Flags are stored as 0 or 1. Any state other than Unchecked, including Indeterminate,
        ' saves as 1 and so reloads as Checked. The flags are written last, after every column of
        ' the row.
        If frmSpace.Check1.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SpaceCHK1(TargetRec1) = 0
        Else
            SpaceCHK1(TargetRec1) = 1
        End If
        ' SpaceCHK2 follows the same rule. Together the two flags choose the branch SpaceOndoCheck
        ' takes for this record, even when the live boxes differ, until the next save.
        If frmSpace.Check2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            SpaceCHK2(TargetRec1) = 0
        Else
            SpaceCHK2(TargetRec1) = 1
        End If
    End Sub

End Module
