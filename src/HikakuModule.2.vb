' Writes a plain-text change report that compares two parallel sets of member data: the arrays
' ending in H supply the value shown before each arrow, and the unsuffixed arrays supply the value
' after it. For each record index from 1 to maxrecH, it checks six per-record fields and then 34
' slots of the two-dimensional PSD table, writing one line for each difference. A record's index
' header is written only once, before its first differing field. After the loop it notes a change
' in record count, and it writes なし when nothing differed. All arrays and counts are module-level
' state, so they must be filled before BuzaiHikaku is called.
Imports VB = Microsoft.VisualBasic

Partial Module HikakuModule
    Public Sub BuzaiHikaku()
        Dim filename As String
        Dim sln As Short
        Dim CountFlg As Short
        Dim fcnt As Short
        Dim i As Short
        Dim faflg As Short

        ' The report goes next to the executable under a fixed name with no extension, and
        ' OpenMode.Output replaces whatever the previous run wrote there.
        filename = My.Application.Info.DirectoryPath & "\" & "BuzaidataHikaku"
        ' CountFlg counts every reported difference, including the record-count change, but only
        ' whether it is zero matters, at the end.
        CountFlg = 0

        ' This uses fixed file number 1, which must not be open elsewhere when this runs. It stays
        ' open until FileClose at the end.
        FileOpen(1, filename, OpenMode.Output)

        ' Only indices up to maxrecH are compared field by field. Extra records in the current
        ' arrays appear only in the count line after the loop: with maxrecH 5 and maxrec 7,
        ' indices 6 and 7 are never printed individually.
        For i = 1 To maxrecH
            ' faflg is reset for each record. While it is zero, the next difference found must
            ' first write the "i番目" header at column 4. Once it is nonzero, later differences
            ' write only their indented detail at column 8.
            faflg = 0
            ' No faflg test is needed here because this is the first field checked for the record,
            ' so the header is always due.
            If Not (HTypeH(i) = HType(i)) Then
                CountFlg = CountFlg + 1
                PrintLine(1, TAB(4), i & "番目")
                PrintLine(1, TAB(8), "熱伝達のタイプ：" & HTypeH(i) & "→" & HType(i))
                faflg = faflg + 1
            End If
            If Not (CnameH(i) = Cname(i)) Then
                CountFlg = CountFlg + 1
                If faflg = 0 Then
                    PrintLine(1, TAB(4), i & "番目")
                    PrintLine(1, TAB(8), "CTYPE層名称：" & CnameH(i) & "→" & Cname(i))
                    faflg = faflg + 1
                Else
                    PrintLine(1, TAB(8), "CTYPE層名称：" & CnameH(i) & "→" & Cname(i))
                End If
            End If
            If Not (CAtusaH(i) = CAtusa(i)) Then
                CountFlg = CountFlg + 1
                If faflg = 0 Then
                    PrintLine(1, TAB(4), i & "番目")
                    PrintLine(1, TAB(8), "CTYPE層厚さ：" & CAtusaH(i) & "→" & CAtusa(i))
                    faflg = faflg + 1
                Else
                    PrintLine(1, TAB(8), "CTYPE層厚さ：" & CAtusaH(i) & "→" & CAtusa(i))
                End If
            End If
            If Not (CNetuyoryoH(i) = CNetuyoryo(i)) Then
                CountFlg = CountFlg + 1
                If faflg = 0 Then
                    PrintLine(1, TAB(4), i & "番目")
                    PrintLine(1, TAB(8), "CTYPE層熱容量：" & CNetuyoryoH(i) & "→" & CNetuyoryo(i))
                    faflg = faflg + 1
                Else
                    PrintLine(1, TAB(8), "CTYPE層熱容量：" & CNetuyoryoH(i) & "→" & CNetuyoryo(i))
                End If
            End If
            If Not (CNetudenH(i) = CNetuden(i)) Then
                CountFlg = CountFlg + 1
                If faflg = 0 Then
                    PrintLine(1, TAB(4), i & "番目")
                    PrintLine(1, TAB(8), "CTYPE層熱伝導率：" & CNetudenH(i) & "→" & CNetuden(i))
                    faflg = faflg + 1
                Else
                    PrintLine(1, TAB(8), "CTYPE層熱伝導率：" & CNetudenH(i) & "→" & CNetuden(i))
                End If
            End If
            If Not (NetudentatuH(i) = Netudentatu(i)) Then
                CountFlg = CountFlg + 1
                If faflg = 0 Then
                    PrintLine(1, TAB(4), i & "番目")
                    PrintLine(1, TAB(8), "内側熱伝達率：" & NetudentatuH(i) & "→" & Netudentatu(i))
                    faflg = faflg + 1
                Else
                    PrintLine(1, TAB(8), "内側熱伝達率：" & NetudentatuH(i) & "→" & Netudentatu(i))
                End If
            End If
            ' sln walks the PSD slots for record i. Going by the labels, slot 1 is the layer
            ' count, slot 2 is the wall name, and slots 3 to 6 are layer ①'s name, thickness, heat
            ' capacity and conductivity. After that, each layer from ② to ⑧ takes four slots,
            ' starting at 7, 11, 15, 19, 23, 27 and 31.
            sln = 1
            Do
                If Not (PSDH(sln, i) = PSD(sln, i)) Then
                    CountFlg = CountFlg + 1
                    If faflg = 0 Then
                        ' Unlike the earlier fields, faflg is not raised here. It is raised once
                        ' after the Select, so the header still appears at most once per record.
                        PrintLine(1, TAB(4), i & "番目")
                    End If
                    Select Case sln
                        Case 1
                            PrintLine(1, TAB(8), "層数：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 2
                            PrintLine(1, TAB(8), "壁体名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 3
                            PrintLine(1, TAB(8), "層①名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 4
                            PrintLine(1, TAB(8), "層①厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 5
                            PrintLine(1, TAB(8), "層①熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 6
                            PrintLine(1, TAB(8), "層①熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 7
                            ' A layer whose current name is empty, while the old one is not, is
                            ' reported as deleted on one line using the old thickness, heat
                            ' capacity and conductivity. Setting sln to 10, plus the increment
                            ' below, resumes at 11, so slots 8 to 10 of that layer are not
                            ' reported again.
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層②名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(8, i) & " " & "熱容量：" & PSDH(9, i) & " " & "熱伝導率：" & PSDH(10, i) & "を削除")
                                sln = 10
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層②名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(8, i) & " " & "熱容量：" & PSD(9, i) & " " & "熱伝導率：" & PSD(10, i) & "を追加")
                                sln = 10
                            Else
                                PrintLine(1, TAB(8), "層②名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 8
                            PrintLine(1, TAB(8), "層②厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 9
                            PrintLine(1, TAB(8), "層②熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 10
                            PrintLine(1, TAB(8), "層②熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 11
                            ' Layer ③ follows the same delete, add or rename pattern, with its
                            ' detail slots at 12 to 14. A jump to 14 continues at slot 15.
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層③名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(12, i) & " " & "熱容量：" & PSDH(13, i) & " " & "熱伝導率：" & PSDH(14, i) & "を削除")
                                sln = 14
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層③名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(12, i) & " " & "熱容量：" & PSD(13, i) & " " & "熱伝導率：" & PSD(14, i) & "を追加")
                                sln = 14
                            Else
                                PrintLine(1, TAB(8), "層③名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 12
                            PrintLine(1, TAB(8), "層③厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 13
                            PrintLine(1, TAB(8), "層③熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 14
                            PrintLine(1, TAB(8), "層③熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 15
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層④名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(16, i) & " " & "熱容量：" & PSDH(17, i) & " " & "熱伝導率：" & PSDH(18, i) & "を削除")
                                sln = 18
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層④名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(16, i) & " " & "熱容量：" & PSD(17, i) & " " & "熱伝導率：" & PSD(18, i) & "を追加")
                                sln = 18
                            Else
                                PrintLine(1, TAB(8), "層④名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 16
                            PrintLine(1, TAB(8), "層④厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 17
                            PrintLine(1, TAB(8), "層④熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 18
                            PrintLine(1, TAB(8), "層④熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 19
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑤名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(20, i) & " " & "熱容量：" & PSDH(21, i) & " " & "熱伝導率：" & PSDH(22, i) & "を削除")
                                sln = 22
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑤名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(20, i) & " " & "熱容量：" & PSD(21, i) & " " & "熱伝導率：" & PSD(22, i) & "を追加")
                                sln = 22
                            Else
                                PrintLine(1, TAB(8), "層⑤名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 20
                            PrintLine(1, TAB(8), "層⑤厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 21
                            PrintLine(1, TAB(8), "層⑤熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 22
                            PrintLine(1, TAB(8), "層⑤熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 23
                            ' For layer ⑥, a delete or add jumps to 26, so the next slot checked
                            ' is 27, the name slot of layer ⑦.
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑥名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(24, i) & " " & "熱容量：" & PSDH(25, i) & " " & "熱伝導率：" & PSDH(26, i) & "を削除")
                                sln = 26
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑥名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(24, i) & " " & "熱容量：" & PSD(25, i) & " " & "熱伝導率：" & PSD(26, i) & "を追加")
                                sln = 26
                            Else
                                PrintLine(1, TAB(8), "層⑥名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 24
                            PrintLine(1, TAB(8), "層⑥厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 25
                            PrintLine(1, TAB(8), "層⑥熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 26
                            PrintLine(1, TAB(8), "層⑥熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 27
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑦名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(28, i) & " " & "熱容量：" & PSDH(29, i) & " " & "熱伝導率：" & PSDH(30, i) & "を削除")
                                sln = 30
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑦名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(28, i) & " " & "熱容量：" & PSD(29, i) & " " & "熱伝導率：" & PSD(30, i) & "を追加")
                                sln = 30
                            Else
                                PrintLine(1, TAB(8), "層⑦名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 28
                            PrintLine(1, TAB(8), "層⑦厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 29
                            PrintLine(1, TAB(8), "層⑦熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 30
                            PrintLine(1, TAB(8), "層⑦熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 31
                            ' For layer ⑧, the last group, setting sln to 34 makes the increment
                            ' reach 35, which ends the Do loop for this record.
                            If PSD(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑧名称：" & PSDH(sln, i) & " " & "厚さ：" & PSDH(32, i) & " " & "熱容量：" & PSDH(33, i) & " " & "熱伝導率：" & PSDH(34, i) & "を削除")
                                sln = 34
                            ElseIf PSDH(sln, i) = "" Then
                                PrintLine(1, TAB(8), "層⑧名称：" & PSD(sln, i) & " " & "厚さ：" & PSD(32, i) & " " & "熱容量：" & PSD(33, i) & " " & "熱伝導率：" & PSD(34, i) & "を追加")
                                sln = 34
                            Else
                                PrintLine(1, TAB(8), "層⑧名称：" & PSDH(sln, i) & "→" & PSD(sln, i))
                            End If
                        Case 32
                            PrintLine(1, TAB(8), "層⑧厚さ：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 33
                            PrintLine(1, TAB(8), "層⑧熱容量：" & PSDH(sln, i) & "→" & PSD(sln, i))
                        Case 34
                            PrintLine(1, TAB(8), "層⑧熱伝導率：" & PSDH(sln, i) & "→" & PSD(sln, i))
                    End Select
                    ' Each differing PSD slot raises faflg, but only its being nonzero matters,
                    ' for the header test above.
                    faflg = faflg + 1
                End If
                ' Loop Until is tested after the increment, so the body runs once for each sln
                ' from 1 to 34, minus any slots skipped by the jumps.
                sln = sln + 1
            Loop Until sln > 34
        Next i

        ' A record-count change counts as a difference even when every compared field matched, so
        ' it alone keeps なし from being written.
        If Not (maxrecH = maxrec) Then
            CountFlg = CountFlg + 1
            ' fcnt is the signed count difference, for example maxrec 7 minus maxrecH 5 gives 2 in
            ' the message.
            fcnt = maxrec - maxrecH
            PrintLine(1, TAB(4), "部材データを" & fcnt & "加えました。")
        End If

        ' なし is written only when CountFlg stayed zero, so the report always has at least one
        ' line.
        If CountFlg = 0 Then
            PrintLine(1, "なし")
        End If

        ' Closing file number 1 flushes the report and frees the number for the next FileOpen.
        FileClose(1)
    End Sub

End Module
