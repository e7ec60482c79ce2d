' Moves the opening-record editor one step forward, after checking and saving what is on the form.
' It branches on where Kaikobu.KTargetRec sits relative to Kaikobu.Kmaxrec. On the last stored
' record it either saves edits or offers to start a new record. On an earlier record it saves and
' loads the next one. On an unsaved record it saves and grows the count. Each save path runs the
' same checks first: a structure name, a frame shape, and a layer count whose layer-name and gap
' boxes agree. It then calls Remake, SetData and Remake2 in that order, and lblRec shows
' "current/total".
Option Strict Off
Option Explicit On

Partial Friend Class frmKaikoubu
    Inherits System.Windows.Forms.Form

    Private Sub cmdFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFF.Click

        ' Holds the rounded layer count that picks which layer-name and gap boxes must be filled.
        Dim KKeisiki As Short
        Dim msg
        ' Style gets no value in this handler, so it adds nothing to the message style below.
        Dim Style
        ' At record 50 the click ends at once, before any check or message, so this button does
        ' nothing there.
        If Kaikobu.KTargetRec = 50 Then Exit Sub
        ' An empty count ends the click with no message. Most failures below clear this box, so
        ' later clicks stay silent until a count is typed again.
        If txtSosu.Text = "" Then Exit Sub
        ' A count that would not round into 0–4 is refused before any branch converts it to Short.
        If Val(txtSosu.Text) < -0.5 Or Val(txtSosu.Text) > 4.5 Then
            ' The count box is cleared so the wrong value is not checked again on the next click.
            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
            txtSosu.Text = ""
            Exit Sub
        End If

        ' Cases are tested in order and the first match wins. Equality with Kmaxrec is therefore
        ' caught before the less-than, 1 and greater-than tests.
        Select Case Kaikobu.KTargetRec

            ' On the last stored record, the form is compared with the stored copy. A difference
            ' means save in place, and no difference means offer a new record.
            Case Kaikobu.Kmaxrec
                ' Each box is compared as text with its KPSD slot for this record. Layer names sit
                ' at 3, 30, 57 and 84, and gaps at 17, 44 and 71, so each layer's fields are 27
                ' slots apart. Any single difference counts as a change.
                If txtKaikoubu.Text <> Kaikobu.KPSD(1, Kaikobu.KTargetRec) Or txtSosu.Text <> Kaikobu.KPSD(2, Kaikobu.KTargetRec) Or txtSouname(0).Text <> Kaikobu.KPSD(3, Kaikobu.KTargetRec) Or txtSouname(1).Text <> Kaikobu.KPSD(30, Kaikobu.KTargetRec) Or txtSouname(2).Text <> Kaikobu.KPSD(57, Kaikobu.KTargetRec) Or txtSouname(3).Text <> Kaikobu.KPSD(84, Kaikobu.KTargetRec) Or txtTyuku(0).Text <> Kaikobu.KPSD(17, Kaikobu.KTargetRec) Or txtTyuku(1).Text <> Kaikobu.KPSD(44, Kaikobu.KTargetRec) Or txtTyuku(2).Text <> Kaikobu.KPSD(71, Kaikobu.KTargetRec) Or txtGaiki.Text <> Kaikobu.KPSD(107, Kaikobu.KTargetRec) Or txtSitunai.Text <> Kaikobu.KPSD(108, Kaikobu.KTargetRec) Or txtSassiName.Text <> Kaikobu.KPSD(109, Kaikobu.KTargetRec) Or txtSassiSozai.Text <> Kaikobu.KPSD(110, Kaikobu.KTargetRec) Or txtW.Text <> Kaikobu.KPSD(133, Kaikobu.KTargetRec) Or txtH.Text <> Kaikobu.KPSD(134, Kaikobu.KTargetRec) Or txtFrameNisyaSyutoku.Text <> Kaikobu.KPSD(132, Kaikobu.KTargetRec) Then
                    ' This warning does not stop the click. If the checks below pass, the changed
                    ' data is still saved by SetData.
                    MsgBox(CStr(Kaikobu.KTargetRec) & "番目に登録した開口部データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
                    ' A missing name also clears the count, so the count must be entered again as
                    ' well.
                    If txtKaikoubu.Text = "" Then
                        MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                    ' A missing frame shape leaves the count as typed, so the next click repeats
                    ' the checks without it being re-entered.
                    If txtSassiName.Text = "" Then
                        MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")
                        Exit Sub
                    End If

                    '追加
                    KKeisiki = Val(txtSosu.Text)
                    ' N layers need exactly N layer names and N-1 gaps, with the rest empty. For 2
                    ' layers, txtSouname(0) and (1) and txtTyuku(0) must be filled, and everything
                    ' else empty. Non-numeric text gives Val 0. Fractions round to even, so "2.5"
                    ' becomes 2 and "2.7" becomes 3. A count outside 0–4 was refused above.
                    Select Case KKeisiki
                        ' A count of 0 shows only a warning and leaves the box unchanged, so the
                        ' user can correct it in place.
                        Case 0
                            MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")

                            Exit Sub
                        Case 1
                            If txtTyuku(0).Text <> "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                                MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                                KKeisiki = Val("")
                                ' Clearing the count makes the next click stop at the empty-count
                                ' test until a new count is typed.
                                txtSosu.Text = ""
                                Exit Sub
                            End If

                        Case 2
                            If txtTyuku(0).Text = "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                                MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                                KKeisiki = Val("")
                                txtSosu.Text = ""
                                Exit Sub
                            End If

                        Case 3
                            If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text <> "" Then
                                MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                                KKeisiki = Val("")
                                txtSosu.Text = ""
                                Exit Sub
                            End If

                        Case 4
                            If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text = "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text = "" Then
                                MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                                KKeisiki = Val("")
                                txtSosu.Text = ""
                                Exit Sub
                            End If

                    End Select
                    '追加ここまで
                    Remake()
                    ' SetData runs while KTargetRec still names this record, so the edits are
                    ' stored under the last record and the form stays on it.
                    SetData()
                    ' On entry to this branch the two values are equal. This test passes only if
                    ' Remake or SetData changed one of them.
                    If Kaikobu.KTargetRec > Kaikobu.Kmaxrec Then
                        Kaikobu.Kmaxrec = Kaikobu.Kmaxrec + 1
                        lblRec.Text = Trim(Str(Kaikobu.KTargetRec)) & "/" & Trim(Str(Kaikobu.Kmaxrec))
                    End If
                    ' Remake2 closes each save path, after the record number and count are
                    ' settled.
                    Remake2()

                Else

                    msg = "開口部データを追加しますか？" 'メッセージを設定
                    ' With Style empty, the style is 20: Yes/No buttons (4) plus the critical icon
                    ' (16). Answering No leaves the form and record numbers untouched.
                    If MsgBox(msg, 20 + Style, "LESCOM") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                    ' NewData runs before the numbers move. The form then stands one past the
                    ' stored records, so the next click takes the greater-than branch.
                    NewData()


                    ' For example, with 5 stored records the target and KRecord both become 6 and
                    ' the label reads 6/新規.
                    Kaikobu.KTargetRec = Kaikobu.Kmaxrec + 1
                    Kaikobu.KRecord = Kaikobu.Kmaxrec + 1
                    lblRec.Text = Trim(Str(Kaikobu.KTargetRec)) & "/" & "新規"

                End If
            ' On an earlier stored record, the edits are saved and the form moves to the next
            ' record. This happens whether or not anything changed.
            Case Is < Kaikobu.Kmaxrec
                If txtKaikoubu.Text = "" Then
                    MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                    txtSosu.Text = ""
                    Exit Sub
                End If
                If txtSassiName.Text = "" Then
                    MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")
                    Exit Sub
                End If

                '追加
                KKeisiki = Val(txtSosu.Text)
                Select Case KKeisiki
                    Case 0
                        MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")

                        Exit Sub
                    Case 1
                        If txtTyuku(0).Text <> "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 2
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 3
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 4
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text = "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text = "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                End Select
                '追加ここまで

                Remake()
                ' SetData must come before the increment so the edits go to the record being left,
                ' not the one being loaded.
                SetData()
                ' For example, standing on 3 of 5, the target and KRecord become 4 and the label
                ' shows 4/5. Kmaxrec does not change here.
                Kaikobu.KTargetRec = Kaikobu.KTargetRec + 1
                Kaikobu.KRecord = Kaikobu.KTargetRec
                Complete()
                ' GetData runs after the increment and after Complete, so it fills the form from
                ' the newly selected record.
                GetData()

                Remake2()
                ' The label is written last, once the record number has moved.
                lblRec.Text = Trim(Str(Kaikobu.KTargetRec)) & "/" & Trim(Str(Kaikobu.Kmaxrec))

            ' Record 1 reaches this case only when Kmaxrec is below 1, since the equal and
            ' less-than cases catch it otherwise. It runs the same checks and save as the
            ' greater-than case below.
            Case 1
                If txtKaikoubu.Text = "" Then
                    MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                    txtSosu.Text = ""
                    Exit Sub
                End If
                If txtSassiName.Text = "" Then
                    MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")
                    Exit Sub
                End If

                '追加
                KKeisiki = Val(txtSosu.Text)
                Select Case KKeisiki
                    Case 0
                        MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")

                        Exit Sub
                    Case 1
                        If txtTyuku(0).Text <> "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 2
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 3
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 4
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text = "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text = "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""

                            Exit Sub
                        End If

                End Select
                '追加ここまで

                Remake()
                SetData()
                ' For example, with no stored records, record 1 is greater than Kmaxrec 0. Kmaxrec
                ' becomes 1 and the label reads 1/1.
                If Kaikobu.KTargetRec > Kaikobu.Kmaxrec Then
                    Kaikobu.Kmaxrec = Kaikobu.Kmaxrec + 1
                    lblRec.Text = Trim(Str(Kaikobu.KTargetRec)) & "/" & Trim(Str(Kaikobu.Kmaxrec))
                End If

                Remake2()

            ' This is the unsaved new record. It is saved after the name and layer checks, and
            ' Kmaxrec grows to match it. For example, record 6 of 5 becomes 6/6.
            Case Is > Kaikobu.Kmaxrec
                If txtKaikoubu.Text = "" Then
                    MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                    txtSosu.Text = ""
                    Exit Sub
                End If
                If txtSassiName.Text = "" Then
                    MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")
                    Exit Sub
                End If

                '追加
                KKeisiki = Val(txtSosu.Text)
                Select Case KKeisiki
                    Case 0
                        MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")

                        Exit Sub
                    Case 1
                        If txtTyuku(0).Text <> "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 2
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 3
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text <> "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text <> "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                    Case 4
                        If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text = "" Or txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text = "" Then
                            MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                            KKeisiki = Val("")
                            txtSosu.Text = ""
                            Exit Sub
                        End If

                End Select
                '追加ここまで

                Remake()
                SetData()
                If Kaikobu.KTargetRec > Kaikobu.Kmaxrec Then
                    Kaikobu.Kmaxrec = Kaikobu.Kmaxrec + 1
                    lblRec.Text = Trim(Str(Kaikobu.KTargetRec)) & "/" & Trim(Str(Kaikobu.Kmaxrec))
                End If
                Remake2()
        End Select

        ' This runs only when no check failed and the new-record prompt was not refused. It
        ' returns focus to the name box and shows Button2 and Button4.
        txtKaikoubu.Focus()
        Button2.Visible = True
        Button4.Visible = True
    End Sub
End Class
