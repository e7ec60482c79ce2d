Option Strict Off
Option Explicit On
Partial Module HikakuModule
    ''' <summary>
    ''' Writes a plain-text report of differences between the H-suffixed arrays (HGH, KageH, PSDH)
    ''' and their current counterparts (HG, Kage, PSD). Each changed value is printed as "old→new",
    ''' with the H-suffixed value on the left, grouped under a heading that names the entry number.
    ''' </summary>
    Public Sub KageHikaku()
        Dim DirPath As String
        Dim i, j As Short
        Dim l As Short
        Dim Hen As Short
        Dim GyouSuu As Short
        ' The path names the report file itself, KageHikaku with no extension, placed in the
        ' application's own folder, not a subfolder.
        DirPath = My.Application.Info.DirectoryPath & "\KageHikaku"
        ' Hen counts every reported difference across all entries. It decides whether the closing
        ' "なし" line is written.
        Hen = 0
        ' Output mode replaces any earlier report, so the file holds only this comparison. File
        ' number 1 is fixed and must not be open elsewhere while this runs.
        FileOpen(1, DirPath, OpenMode.Output)
        ' The bound is copied once before the loop, so entries are read from index 1 through MaxH,
        ' and both sets of arrays must hold at least that many entries.
        GyouSuu = MaxH
        ' Entries are compared only up to MaxH, the saved copy's count. Entries past it are
        ' reported further down as a single count, not field by field.
        For i = 1 To GyouSuu
            ' j is reset for each entry so that its "番目" heading is written at most once. The
            ' heading appears before the first difference found for that entry.
            j = 0
            ' The direction is checked before the 13 fields, so a direction change is always the
            ' first line under an entry's heading.
            If HGH(i) <> HG(i) Then
                Hen = Hen + 1
                ' Headings are indented to column 4 and detail lines to column 8, which makes each
                ' entry's changes read as a nested block.
                PrintLine(1, TAB(4), i & "番目")
                PrintLine(1, TAB(8), "方角：" & HGH(i) & "→" & HG(i))
                j = j + 1
            End If
            ' The first index of KageH and Kage picks the field and the second picks the entry, so
            ' for each entry the 13 fields are compared in index order.
            For l = 1 To 13
                ' Fields that match print nothing and leave j unchanged, so an entry whose values
                ' all match produces no heading at all.
                If KageH(l, i) <> Kage(l, i) Then
                Hen = Hen + 1
                ' The heading is skipped when a direction change has already printed it.
                If j = 0 Then PrintLine(1, TAB(4), i & "番目")
                ' Each index maps to a fixed label. Indexes 3 to 11 become L-1 to L-9, the label
                ' number being the index minus 2, so for example l = 7 prints "L-5".
                Select Case l
                    Case Is = 1
                        PrintLine(1, TAB(8), "影形状名称：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 2
                        PrintLine(1, TAB(8), "影ＮＯ．：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 3
                        PrintLine(1, TAB(8), "L-1：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 4
                        PrintLine(1, TAB(8), "L-2：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 5
                        PrintLine(1, TAB(8), "L-3：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 6
                        PrintLine(1, TAB(8), "L-4：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 7
                        PrintLine(1, TAB(8), "L-5：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 8
                        PrintLine(1, TAB(8), "L-6：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 9
                        PrintLine(1, TAB(8), "L-7：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 10
                        PrintLine(1, TAB(8), "L-8：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 11
                        PrintLine(1, TAB(8), "L-9：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 12
                        ' Index 12 carries the same label as the HGH/HG direction check, so one
                        ' entry can show two direction lines if both values differ.
                        PrintLine(1, TAB(8), "方角：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 13
                        PrintLine(1, TAB(8), "倍率：" & KageH(l, i) & "→" & Kage(l, i))
                    Case Is = 14
                        ' Cases from 14 on read PSDH and PSD instead of KageH and Kage.
                        PrintLine(1, TAB(8), "層③熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 15
                        ' Each layer occupies four consecutive indexes, which are its name,
                        ' thickness, heat capacity and thermal conductivity. An empty current name
                        ' means the layer was removed, so one line lists all four old values from
                        ' PSDH followed by "を削除".
                        If PSD(l, i) = "" Then
                            PrintLine(1, TAB(8), "層④名称：" & PSDH(l, i) & " " & "厚さ：" & PSDH(16, i) & " " & "熱容量：" & PSDH(17, i) & " " & "熱伝導率：" & PSDH(18, i) & "を削除")
                            ' Moving l to the layer's last index keeps the three following cases
                            ' from reporting the same layer's thickness, heat capacity and
                            ' conductivity again.
                            l = 18
                        ElseIf PSDH(l, i) = "" Then
                            ' An empty old name with a non-empty current name means the layer is
                            ' new, so its four values come from PSD and end with "を追加".
                            PrintLine(1, TAB(8), "層④名称：" & PSD(l, i) & " " & "厚さ：" & PSD(16, i) & " " & "熱容量：" & PSD(17, i) & " " & "熱伝導率：" & PSD(18, i) & "を追加")
                            l = 18
                        Else
                            ' When both names are present, only the name line is printed here. The
                            ' other three fields of the layer are left to their own cases.
                            PrintLine(1, TAB(8), "層④名称：" & PSDH(l, i) & "→" & PSD(l, i))
                        End If
                    Case Is = 16
                        PrintLine(1, TAB(8), "層④厚さ：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 17
                        PrintLine(1, TAB(8), "層④熱容量：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 18
                        PrintLine(1, TAB(8), "層④熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 19
                        ' Layer ⑤ follows the same pattern four indexes further on, with its name
                        ' at 19 and its thickness, heat capacity and conductivity at 20 to 22.
                        If PSD(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑤名称：" & PSDH(l, i) & " " & "厚さ：" & PSDH(20, i) & " " & "熱容量：" & PSDH(21, i) & " " & "熱伝導率：" & PSDH(22, i) & "を削除")
                            l = 22
                        ElseIf PSDH(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑤名称：" & PSD(l, i) & " " & "厚さ：" & PSD(20, i) & " " & "熱容量：" & PSD(21, i) & " " & "熱伝導率：" & PSD(22, i) & "を追加")
                            l = 22
                        Else
                            PrintLine(1, TAB(8), "層⑤名称：" & PSDH(l, i) & "→" & PSD(l, i))
                        End If
                    Case Is = 20
                        PrintLine(1, TAB(8), "層⑤厚さ：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 21
                        PrintLine(1, TAB(8), "層⑤熱容量：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 22
                        PrintLine(1, TAB(8), "層⑤熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 23
                        ' For layer ⑥ the name is at 23 and the other values are at 24 to 26. In
                        ' general, layer n starts at index 15 + 4 × (n − 4).
                        If PSD(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑥名称：" & PSDH(l, i) & " " & "厚さ：" & PSDH(24, i) & " " & "熱容量：" & PSDH(25, i) & " " & "熱伝導率：" & PSDH(26, i) & "を削除")
                            l = 26
                        ElseIf PSDH(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑥名称：" & PSD(l, i) & " " & "厚さ：" & PSD(24, i) & " " & "熱容量：" & PSD(25, i) & " " & "熱伝導率：" & PSD(26, i) & "を追加")
                            l = 26
                        Else
                            PrintLine(1, TAB(8), "層⑥名称：" & PSDH(l, i) & "→" & PSD(l, i))
                        End If
                    Case Is = 24
                        PrintLine(1, TAB(8), "層⑥厚さ：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 25
                        PrintLine(1, TAB(8), "層⑥熱容量：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 26
                        PrintLine(1, TAB(8), "層⑥熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 27
                        ' Layer ⑦ takes indexes 27 to 30, and the jump to 30 skips its three
                        ' detail cases after an add or delete line.
                        If PSD(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑦名称：" & PSDH(l, i) & " " & "厚さ：" & PSDH(28, i) & " " & "熱容量：" & PSDH(29, i) & " " & "熱伝導率：" & PSDH(30, i) & "を削除")
                            l = 30
                        ElseIf PSDH(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑦名称：" & PSD(l, i) & " " & "厚さ：" & PSD(28, i) & " " & "熱容量：" & PSD(29, i) & " " & "熱伝導率：" & PSD(30, i) & "を追加")
                            l = 30
                        Else
                            PrintLine(1, TAB(8), "層⑦名称：" & PSDH(l, i) & "→" & PSD(l, i))
                        End If
                    Case Is = 28
                        PrintLine(1, TAB(8), "層⑦厚さ：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 29
                        PrintLine(1, TAB(8), "層⑦熱容量：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 30
                        PrintLine(1, TAB(8), "層⑦熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 31
                        ' Layer ⑧ takes indexes 31 to 34, the last group handled by the Select.
                        If PSD(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑧名称：" & PSDH(l, i) & " " & "厚さ：" & PSDH(32, i) & " " & "熱容量：" & PSDH(33, i) & " " & "熱伝導率：" & PSDH(34, i) & "を削除")
                            l = 34
                        ElseIf PSDH(l, i) = "" Then
                            PrintLine(1, TAB(8), "層⑧名称：" & PSD(l, i) & " " & "厚さ：" & PSD(32, i) & " " & "熱容量：" & PSD(33, i) & " " & "熱伝導率：" & PSD(34, i) & "を追加")
                            l = 34
                        Else
                            PrintLine(1, TAB(8), "層⑧名称：" & PSDH(l, i) & "→" & PSD(l, i))
                        End If
                    Case Is = 32
                        PrintLine(1, TAB(8), "層⑧厚さ：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 33
                        PrintLine(1, TAB(8), "層⑧熱容量：" & PSDH(l, i) & "→" & PSD(l, i))
                    Case Is = 34
                        PrintLine(1, TAB(8), "層⑧熱伝導率：" & PSDH(l, i) & "→" & PSD(l, i))
                End Select
                ' This is counted once per differing field. It also keeps later fields of the
                ' same entry from repeating the heading.
                j = j + 1
                End If
            Next l
        Next i
        ' Any mismatch between the two entry counts adds exactly one difference, however many
        ' entries differ.
        If MaxH <> Max Then
            Dim s As Short
            Hen = Hen + 1
            ' For example, Max 12 and MaxH 10 give one line reporting 2 added entries.
            s = Max - MaxH
            PrintLine(1, TAB(4), "影データを" & s & "追加しました。")
        End If
        ' "なし" is written only when no direction, field or entry count differed. An empty report
        ' therefore still holds one line.
        If Hen = 0 Then PrintLine(1, TAB(4), "なし")
        ' Closing releases file number 1 and completes the report on disk, so another routine can
        ' then use the same number.
        FileClose(1)
    End Sub
End Module
