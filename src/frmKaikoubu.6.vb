' Moves the opening-structure editor back one record after deciding whether the current record
' slot is blank, edited or unchanged. The decision compares the shared grid KPSD, indexed by field
' number 1–141 and then record number, with the form's text boxes. In a blank slot, typed text
' triggers a prompt before it is discarded. Edited data must pass layer-count checks before Remake
' and SetData run, and unchanged data simply moves. Every path that moves lowers KTargetRec,
' copies it into KRecord, then calls Complete, GetData and Remake2 in that order and refreshes
' lblRec.
Partial Friend Class frmKaikoubu
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Handles the previous-record button. Record 1 is the lower bound, and any validation failure
    ''' leaves the user on the current record.
    ''' </summary>
    Private Sub cmdRew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRew.Click
        '前レコード呼び出し
        Dim msgtext As Object
        Dim style As Object
        Dim response, title As Object

        msgtext = "今入力中の新規開口部データが失われます。よろしいですか？"
        ' Style 20 is YesNo (4) plus Critical (16), so the prompt offers Yes and No and the answer
        ' is tested against vbYes.
        style = 20
        title = "LESCOM"

        ' Record 1 has no predecessor, so the click is ignored and the focus at the end is skipped
        ' too.
        If KTargetRec = 1 Then
            Exit Sub
        End If
        ' Because And does not short-circuit, all 141 IsNothing tests run every time. A slot with
        ' even one stored field goes on to the comparison branch below.
        If IsNothing(KPSD(1, KTargetRec)) And IsNothing(KPSD(2, KTargetRec)) And IsNothing(KPSD(3, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(4, KTargetRec)) And IsNothing(KPSD(5, KTargetRec)) And IsNothing(KPSD(6, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(7, KTargetRec)) And IsNothing(KPSD(8, KTargetRec)) And IsNothing(KPSD(9, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(10, KTargetRec)) And IsNothing(KPSD(11, KTargetRec)) And IsNothing(KPSD(12, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(13, KTargetRec)) And IsNothing(KPSD(14, KTargetRec)) And IsNothing(KPSD(15, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(16, KTargetRec)) And IsNothing(KPSD(17, KTargetRec)) And IsNothing(KPSD(18, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(19, KTargetRec)) And IsNothing(KPSD(20, KTargetRec)) And IsNothing(KPSD(21, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(22, KTargetRec)) And IsNothing(KPSD(23, KTargetRec)) And IsNothing(KPSD(24, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(25, KTargetRec)) And IsNothing(KPSD(26, KTargetRec)) And IsNothing(KPSD(27, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(28, KTargetRec)) And IsNothing(KPSD(29, KTargetRec)) And IsNothing(KPSD(30, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(31, KTargetRec)) And IsNothing(KPSD(32, KTargetRec)) And IsNothing(KPSD(33, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(34, KTargetRec)) And IsNothing(KPSD(35, KTargetRec)) And IsNothing(KPSD(36, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(37, KTargetRec)) And IsNothing(KPSD(38, KTargetRec)) And IsNothing(KPSD(39, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(40, KTargetRec)) And IsNothing(KPSD(41, KTargetRec)) And IsNothing(KPSD(42, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(43, KTargetRec)) And IsNothing(KPSD(44, KTargetRec)) And IsNothing(KPSD(45, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(46, KTargetRec)) And IsNothing(KPSD(47, KTargetRec)) And IsNothing(KPSD(48, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(49, KTargetRec)) And IsNothing(KPSD(50, KTargetRec)) And IsNothing(KPSD(51, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(52, KTargetRec)) And IsNothing(KPSD(53, KTargetRec)) And IsNothing(KPSD(54, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(55, KTargetRec)) And IsNothing(KPSD(56, KTargetRec)) And IsNothing(KPSD(57, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(58, KTargetRec)) And IsNothing(KPSD(59, KTargetRec)) And IsNothing(KPSD(60, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(61, KTargetRec)) And IsNothing(KPSD(62, KTargetRec)) And IsNothing(KPSD(63, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(64, KTargetRec)) And IsNothing(KPSD(65, KTargetRec)) And IsNothing(KPSD(66, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(67, KTargetRec)) And IsNothing(KPSD(68, KTargetRec)) And IsNothing(KPSD(69, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(70, KTargetRec)) And IsNothing(KPSD(71, KTargetRec)) And IsNothing(KPSD(72, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(73, KTargetRec)) And IsNothing(KPSD(74, KTargetRec)) And IsNothing(KPSD(75, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(76, KTargetRec)) And IsNothing(KPSD(77, KTargetRec)) And IsNothing(KPSD(78, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(79, KTargetRec)) And IsNothing(KPSD(80, KTargetRec)) And IsNothing(KPSD(81, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(82, KTargetRec)) And IsNothing(KPSD(83, KTargetRec)) And IsNothing(KPSD(84, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(85, KTargetRec)) And IsNothing(KPSD(86, KTargetRec)) And IsNothing(KPSD(87, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(88, KTargetRec)) And IsNothing(KPSD(89, KTargetRec)) And IsNothing(KPSD(90, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(91, KTargetRec)) And IsNothing(KPSD(92, KTargetRec)) And IsNothing(KPSD(93, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(94, KTargetRec)) And IsNothing(KPSD(95, KTargetRec)) And IsNothing(KPSD(96, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(97, KTargetRec)) And IsNothing(KPSD(98, KTargetRec)) And IsNothing(KPSD(99, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(100, KTargetRec)) And IsNothing(KPSD(101, KTargetRec)) And IsNothing(KPSD(102, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(103, KTargetRec)) And IsNothing(KPSD(104, KTargetRec)) And IsNothing(KPSD(105, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(106, KTargetRec)) And IsNothing(KPSD(107, KTargetRec)) And IsNothing(KPSD(108, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(109, KTargetRec)) And IsNothing(KPSD(110, KTargetRec)) And IsNothing(KPSD(111, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(112, KTargetRec)) And IsNothing(KPSD(113, KTargetRec)) And IsNothing(KPSD(114, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(115, KTargetRec)) And IsNothing(KPSD(116, KTargetRec)) And IsNothing(KPSD(117, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(118, KTargetRec)) And IsNothing(KPSD(119, KTargetRec)) And IsNothing(KPSD(120, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(121, KTargetRec)) And IsNothing(KPSD(122, KTargetRec)) And IsNothing(KPSD(123, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(124, KTargetRec)) And IsNothing(KPSD(125, KTargetRec)) And IsNothing(KPSD(126, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(127, KTargetRec)) And IsNothing(KPSD(128, KTargetRec)) And IsNothing(KPSD(129, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(130, KTargetRec)) And IsNothing(KPSD(131, KTargetRec)) And IsNothing(KPSD(132, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(133, KTargetRec)) And IsNothing(KPSD(134, KTargetRec)) And IsNothing(KPSD(135, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(136, KTargetRec)) And IsNothing(KPSD(137, KTargetRec)) And IsNothing(KPSD(138, KTargetRec)) And   '全部空だったら新規データと見なす
        IsNothing(KPSD(139, KTargetRec)) And IsNothing(KPSD(140, KTargetRec)) And IsNothing(KPSD(141, KTargetRec)) Then   '全部空だったら新規データと見なす
            Dim count As Short
            ' Only txtSouname changes with count, while the other three boxes are tested on every
            ' pass. Any typed structure name, layer count or sash name therefore triggers the
            ' prompt on the first pass.
            For count = 0 To 3
                If txtKaikoubu.Text <> "" Or txtSouname(count).Text <> "" Or txtSosu.Text <> "" Or txtSassiName.Text <> "" Then
                    response = MsgBox(msgtext, style, title)
                    If response = vbYes Then
                        ' Answering Yes steps back without calling Remake or SetData, so the text
                        ' typed into the blank slot is not written anywhere by this handler.
                        KTargetRec = KTargetRec - 1
                        KRecord = KTargetRec
                        Call Complete()
                        Call GetData()
                        Call Remake2()
                        lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
                    Else
                        Exit Sub
                    End If
                    ' Whatever the answer, the handler leaves after a single prompt, skipping the
                    ' blank-slot sequence below and the final focus call.
                    Exit Sub
                End If
            Next count
            ' Reached only when none of the checked boxes hold text. Remake and SetData run while
            ' KTargetRec still points at the slot being left.
            Call Remake()
            Call SetData()
            KTargetRec = KTargetRec - 1
            KRecord = KTargetRec
            Call Complete()
            Call GetData()
            Call Remake2()
            ' Str puts a leading space before positive numbers, which Trim removes, so record 3 of
            ' 5 shows as "3/5".
            lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
        ElseIf txtKaikoubu.Text <> KPSD(1, KTargetRec) Or txtSosu.Text <> KPSD(2, KTargetRec) Or txtSouname(0).Text <> KPSD(3, KTargetRec) _
            Or txtSouname(1).Text <> KPSD(30, KTargetRec) _
            Or txtSouname(2).Text <> KPSD(57, KTargetRec) _
            Or txtSouname(3).Text <> KPSD(84, KTargetRec) _
            Or txtTyuku(0).Text <> KPSD(17, KTargetRec) _
            Or txtTyuku(1).Text <> KPSD(44, KTargetRec) _
            Or txtTyuku(2).Text <> KPSD(71, KTargetRec) _
            Or txtGaiki.Text <> KPSD(107, KTargetRec) _
            Or txtSitunai.Text <> KPSD(108, KTargetRec) _
            Or txtSassiName.Text <> KPSD(109, KTargetRec) _
            Or txtSassiSozai.Text <> KPSD(110, KTargetRec) _
            Or txtW.Text <> KPSD(133, KTargetRec) _
            Or txtH.Text <> KPSD(134, KTargetRec) _
            Or txtFrameNisyaSyutoku.Text <> KPSD(132, KTargetRec) Then

            ' Field numbers repeat every 27 per layer: names sit at 3, 30, 57 and 84, and Tyuku
            ' values at 17, 44 and 71. Fields 107–110 and 132–134 hold single values. A difference
            ' in any listed box shows this warning before validation.
            MsgBox(KTargetRec & "番目に登録した開口部データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
            ' A missing structure name also clears the layer-count box, and the user stays on the
            ' current record.
            If txtKaikoubu.Text = "" Then
                MsgBox("開口部構造名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                txtSosu.Text = ""
                Exit Sub
            ElseIf txtSassiName.Text = "" Then
                MsgBox("サッシフレーム部形状を選択してください。", MsgBoxStyle.Critical, "LESCOM")
                Exit Sub
            End If
            ' A count that would not round into 0–4 is refused before the conversion to Short.
            If Val(txtSosu.Text) < -0.5 Or Val(txtSosu.Text) > 4.5 Then
                MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                txtSosu.Text = ""
                Exit Sub
            End If
            Dim sousu As Short
            ' Assigning to Short rounds half to even, so "2.6" becomes 3, "4.5" becomes 4 and
            ' "0.4" becomes 0. After the range test, sousu is always 0–4.
            sousu = Val(txtSosu.Text)
            ' Blank text gives Val 0, so an empty count lands here. It only warns and leaves the
            ' text as it is.
            If sousu = 0 Then
                MsgBox("層数を入力して下さい。", MsgBoxStyle.Exclamation, "LESCOM")
                Exit Sub
            ElseIf sousu = 1 Then
                If txtTyuku(0).Text <> "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or _
        txtSouname(0).Text = "" Or txtSouname(1).Text <> "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                    ' One layer allows only the first name and no Tyuku value. A mismatch clears
                    ' the count box so the user must enter it again.
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    sousu = Val("")
                    txtSosu.Text = ""
                    Exit Sub
                End If
            ElseIf sousu = 2 Then
                ' Two layers need Tyuku 0 filled and two names, with the third and fourth name
                ' boxes empty.
                If txtTyuku(0).Text = "" Or txtTyuku(1).Text <> "" Or txtTyuku(2).Text <> "" Or _
        txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text <> "" Or txtSouname(3).Text <> "" Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    sousu = Val("")
                    txtSosu.Text = ""
                    Exit Sub
                End If
            ElseIf sousu = 3 Then
                ' Three layers need Tyuku 0 and 1, Tyuku 2 blank, three names and the fourth name
                ' blank.
                If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text <> "" Or _
        txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text <> "" Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    sousu = Val("")
                    txtSosu.Text = ""
                    Exit Sub
                End If
            ElseIf sousu = 4 Then
                ' Four layers need every Tyuku and name box filled; no box may be left blank.
                If txtTyuku(0).Text = "" Or txtTyuku(1).Text = "" Or txtTyuku(2).Text = "" Or _
        txtSouname(0).Text = "" Or txtSouname(1).Text = "" Or txtSouname(2).Text = "" Or txtSouname(3).Text = "" Then
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    sousu = Val("")
                    txtSosu.Text = ""
                    Exit Sub
                End If
            End If

            ' Data that passes every check runs through Remake and SetData while KTargetRec still
            ' names the edited record, then takes the same step-back sequence as the other paths.
            Call Remake()
            Call SetData()
            KTargetRec = KTargetRec - 1
            KRecord = KTargetRec
            Call Complete()
            Call GetData()
            Call Remake2()
            lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
        Else
            ' No box differs from the stored fields, so the handler steps back at once without
            ' Remake or SetData.
            KTargetRec = KTargetRec - 1
            KRecord = KTargetRec
            Call Complete()
            Call GetData()
            Call Remake2()
            lblRec.Text = Trim(Str(KTargetRec)) & "/" & Trim(Str(Kmaxrec))
        End If
        ' Only paths that have moved back a record reach this line, and focus returns to the
        ' layer-count box for the newly loaded record.
        txtSosu.Focus()

    End Sub
End Class
