' Compares each pair of module-level settings, the variable ending in H against its counterpart
' without H, and writes readable "before→after" lines into two text files in the application
' folder. HikakuGaiyo covers site, author, date, calculation periods, day counts, weather data
' type and load display mode, and Syuturyoku covers the output checkboxes. Both files use file
' number 1, so the first must be closed before the second is opened. Each file gets "なし" when
' nothing in it changed. After both are written, BuzaiHikaku, KageHikaku and SpaceHikaku run in
' that order.
Option Strict Off
Option Explicit On
Partial Module HikakuModule


    '======================================================================
    Public Sub Hikaku()
        '======================================================================

        Dim m As String
        Dim iii As Short

        ' Makes the application folder the current drive and directory, so any relative path used
        ' afterwards resolves there.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        '=================== 内容を変えた場所のファイル id=2 ===================
        m = My.Application.Info.DirectoryPath & "\" & "HikakuGaiyo"
        ' OpenMode.Output creates or truncates the file, so each run replaces the previous report
        ' rather than appending to it.
        FileOpen(1, m, OpenMode.Output)

        ' iii counts changed items, but only whether it is still zero matters, at the end of this
        ' section.
        iii = 0
        '地名'建物名'記入者名'記入日'
        If TimeiH <> Timei Then
            iii = iii + 1
            ' Latitude and longitude are printed only when the place name differs, even if they
            ' are unchanged, and a latitude or longitude change under the same name is not
            ' reported.
            PrintLine(1, TAB(4), ("地名：" & TimeiH & "→" & Timei))
            PrintLine(1, TAB(4), ("緯度：" & IdoH & "→" & Ido))
            PrintLine(1, TAB(4), ("経度：" & KeidoH & "→" & Keido))
        End If
        If TatemonoH <> Tatemono Then
            iii = iii + 1
            PrintLine(1, TAB(4), ("建物名称：" & TatemonoH & "→" & Tatemono))
        End If
        ' If any one of year, month or day differs, the whole date is printed; for example, with
        ' only Tuki going from 4 to 5, the line reads "…年4月…日→…年5月…日".
        If NenH <> Nen Or TukiH <> Tuki Or NitiH <> Niti Then
            iii = iii + 1
            PrintLine(1, TAB(4), ("記入年月日：" & NenH & "年" & TukiH & "月" & NitiH & "日" & "→" & Nen & "年" & Tuki & "月" & Niti & "日"))
        End If
        If NamaeH <> Namae Then
            iii = iii + 1
            PrintLine(1, TAB(4), ("記入者名：" & NamaeH & "→" & Namae))
        End If

        '期間'室負荷
        If Tuki2H <> Tuki2 Or Niti2H <> Niti2 Or Tuki3H <> Tuki3 Or Niti3H <> Niti3 Then
            iii = iii + 1
            ' The summer period runs from Tuki2/Niti2 to Tuki3/Niti3; any of its four parts
            ' changing prints both full ranges.
            PrintLine(1, TAB(4), ("夏の計算器間：" & Tuki2H & "月" & Niti2H & "日から" & Tuki3H & "月" & Niti3H & "日" & "→" & Tuki2 & "月" & Niti2 & "日から" & Tuki3 & "月" & Niti3 & "日"))
        End If
        If Tuki4H <> Tuki4 Or Niti4H <> Niti4 Or Tuki5H <> Tuki5 Or Niti5H <> Niti5 Then
            iii = iii + 1
            ' The winter period is built the same way from Tuki4/Niti4 to Tuki5/Niti5.
            PrintLine(1, TAB(4), ("冬の計算器間：" & Tuki4H & "月" & Niti4H & "日から" & Tuki5H & "月" & Niti5H & "日" & "→" & Tuki4 & "月" & Niti4 & "日から" & Tuki5 & "月" & Niti5 & "日"))
        End If

        If NisuH <> Nisu Then
            iii = iii + 1
            PrintLine(1, TAB(4), ("計算日数：" & NisuH & "→" & Nisu))
        End If
        If YobiNisuH <> YobiNisu Then
            iii = iii + 1
            PrintLine(1, TAB(4), ("予備計算日数：" & YobiNisuH & "→" & YobiNisu))
        End If
        If SyuruiH <> Syurui Then
            iii = iii + 1
            ' Codes 0, 1 and 2 map to 特殊, 標準年 and 客年; for example, SyuruiH = 1 with Syurui = 2
            ' prints 標準年→客年. A difference involving any other code is counted in iii but prints no
            ' line.
            If SyuruiH = 0 And Syurui = 1 Then
                PrintLine(1, TAB(4), ("気象データ種類：特殊→標準年"))
            End If
            If SyuruiH = 0 And Syurui = 2 Then
                PrintLine(1, TAB(4), ("気象データ種類：特殊→客年"))
            End If
            If SyuruiH = 1 And Syurui = 0 Then
                PrintLine(1, TAB(4), ("気象データ種類：標準年→特殊"))
            End If
            If SyuruiH = 1 And Syurui = 2 Then
                PrintLine(1, TAB(4), ("気象データ種類：標準年→客年"))
            End If
            If SyuruiH = 2 And Syurui = 0 Then
                PrintLine(1, TAB(4), ("気象データ種類：客年→特殊"))
            End If
            If SyuruiH = 2 And Syurui = 1 Then
                PrintLine(1, TAB(4), ("気象データ種類：客年→標準年"))
            End If
        End If
        If HyojiH <> Hyoji Then
            iii = iii + 1
            ' Codes 0, 1 and 2 map to 標準, 特殊１ and 特殊２; other differing codes are counted but print
            ' nothing.
            If HyojiH = 0 And Hyoji = 1 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：標準→特殊１"))
            End If
            If HyojiH = 0 And Hyoji = 2 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：標準→特殊２"))
            End If
            If HyojiH = 1 And Hyoji = 0 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：特殊１→標準"))
            End If
            If HyojiH = 1 And Hyoji = 2 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：特殊１→特殊２"))
            End If
            If HyojiH = 2 And Hyoji = 0 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：特殊２→標準"))
            End If
            If HyojiH = 2 And Hyoji = 1 Then
                PrintLine(1, TAB(4), ("負荷の表示方法：特殊２→特殊１"))
            End If
        End If
        If iii = 0 Then
            ' No TAB here, so "なし" starts at the first column, unlike the indented change lines.
            PrintLine(1, "なし")
        End If
        FileClose(1)

        '===================== アウトプット指示用 ファイル id=1 =================
        Dim iyy As Short
        Dim mm As String

        mm = My.Application.Info.DirectoryPath & "\" & "Syuturyoku"
        iyy = 0
        ' Reuses file number 1, which is free again after the FileClose that ended the first
        ' report.
        FileOpen(1, mm, OpenMode.Output)

        ' The empty Then branch means the Else runs when any of the eleven checkbox pairs differ;
        ' iyy is raised at most once, so it acts as a flag.
        If Chk2AH = Chk2A And Chk3AH = Chk3A And Chk4AH = Chk4A And Chk5AH = Chk5A And Chk6AH = Chk6A And Chk7AH = Chk7A And Chk8AH = Chk8A And Chk9AH = Chk9A And Chk10AH = Chk10A And Chk12AH = Chk12A And Chk13AH = Chk13A Then
        Else
            iyy = iyy + 1
            If Chk2AH <> Chk2A Then
                ' Only a change from 1 to 0 is reported as withdrawn (取り止め); any other difference,
                ' such as 0 to 1, is reported as requested (指示). The checkboxes below follow the
                ' same rule.
                If Chk2AH = 1 And Chk2A = 0 Then
                    PrintLine(1, TAB(4), ("部材データとRFのアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("部材データとRFのアウトプット指示"))
                End If
            End If
            If Chk3AH <> Chk3A Then
                If Chk3AH = 1 And Chk3A = 0 Then
                    PrintLine(1, TAB(4), ("スペースデータのアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("スペースデータのアウトプット指示"))
                End If
            End If
            If Chk4AH <> Chk4A Then
                If Chk4AH = 1 And Chk4A = 0 Then
                    PrintLine(1, TAB(4), ("エレメント計算結果のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("エレメント計算結果のアウトプット指示"))
                End If
            End If
            If Chk5AH <> Chk5A Then
                If Chk5AH = 1 And Chk5A = 0 Then
                    PrintLine(1, TAB(4), ("スペース一日計算結果のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("スペース一日計算結果のアウトプット指示"))
                End If
            End If
            If Chk6AH <> Chk6A Then
                If Chk6AH = 1 And Chk6A = 0 Then
                    PrintLine(1, TAB(4), ("一戸一日計算結果のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("一戸一日計算結果のアウトプット指示"))
                End If
            End If
            If Chk7AH <> Chk7A Then
                If Chk7AH = 1 And Chk7A = 0 Then
                    PrintLine(1, TAB(4), ("スペース一年計算結果のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("スペース一年計算結果のアウトプット指示"))
                End If
            End If
            If Chk8AH <> Chk8A Then
                If Chk8AH = 1 And Chk8A = 0 Then
                    PrintLine(1, TAB(4), ("一戸一年計算結果のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("一戸一年計算結果のアウトプット指示"))
                End If
            End If
            If Chk9AH <> Chk9A Then
                If Chk9AH = 1 And Chk9A = 0 Then
                    PrintLine(1, TAB(4), ("上位５０位のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("上位５０位のアウトプット指示"))
                End If
            End If
            If Chk10AH <> Chk10A Then
                If Chk10AH = 1 And Chk10A = 0 Then
                    PrintLine(1, TAB(4), ("多数室詳細のアウトプット取り止め"))
                Else
                    PrintLine(1, TAB(4), ("多数室詳細のアウトプット指示"))
                End If
            End If
            If Chk12AH <> Chk12A Then
                If Chk12AH = 1 And Chk12A = 0 Then
                    PrintLine(1, TAB(4), ("最大負荷日のアウトプット：エレメント期間トータル取り止め"))
                Else
                    PrintLine(1, TAB(4), ("最大負荷日のアウトプット：エレメント期間トータル指示"))
                End If
            End If
            If Chk13AH <> Chk13A Then
                If Chk13AH = 1 And Chk13A = 0 Then
                    PrintLine(1, TAB(4), ("単位面積当たりの負荷分布取り止め"))
                Else
                    PrintLine(1, TAB(4), ("単位面積当たりの負荷分布指示"))
                End If
            End If
        End If
        ' Writes "なし" when every compared checkbox pair was equal.
        If iyy = 0 Then
            PrintLine(1, "なし")
        End If
        FileClose(1)

        ' Runs only after both report files are closed, so file number 1 is free for any use
        ' inside these routines.
        BuzaiHikaku()
        KageHikaku()
        SpaceHikaku()

    End Sub

End Module
