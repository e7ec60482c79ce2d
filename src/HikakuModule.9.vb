' Compares DataTableH with DataTable, record by record up to MaxRec1H, and for each entry that
' differs runs the SELECT routines and counts the difference. Within a record, entries are visited
' in a fixed, non-sequential order by reassigning the loop index, and the walk ends at entry 1065.
' Results go to SpaceFile, which is held open on file number 1 for the whole run. The file notes
' when MaxRec1 and MaxRec1H differ, and writes "なし" when no difference was found.
Partial Module HikakuModule


    Public Sub SpaceHikaku()
        Dim save_file As String
        ' The file sits beside the executable, and OpenMode.Output recreates it on each run, so
        ' earlier contents are lost.
        save_file = My.Application.Info.DirectoryPath & "\SpaceFile"
        ' Counts differences over all records; as a Short, more than 32767 differences would
        ' overflow.
        Dim spacecnt As Short = 0

        FileOpen(1, save_file, OpenMode.Output)
        For SpaceM = 1 To MaxRec1H
            ' Per-record values start at zero so nothing carries over from the previous record.
            SpaceNumber = 0
            SpaceYane = 0
            SpaceGaiheki = 0
            SpaceUGaiheki = 0
            SpaceGlass = 0
            SpaceTenjyo = 0
            SpaceYuka = 0
            SpaceDomayuka = 0
            SpaceMajikiri = 0
            SpaceUMajikiri = 0
            SpaceSukima1 = 0
            SpaceSukima2 = 0
            SpaceShomei = 0
            SpaceJintai = 0
            SpaceKigu = 0
            For SpaceK = 1 To 1301
                ' On a mismatch, SpaceK and SpaceM hold the current entry and record while the
                ' SELECT routines run; SpaceNumber counts mismatches in this record only, spacecnt
                ' across all records.
                If DataTableH(SpaceK, SpaceM) <> DataTable(SpaceK, SpaceM) Then
                    SELECT1() ' 屋根
                    SELECT1A() '材料
                    SELECT1B() '施工
                    SELECT2() ' 外壁
                    SELECT21() ' 上部外壁
                    SELECT2A() '　材料
                    SELECT2B() '　施工

                    SELECT3() ' 内装材　天井
                    SELECT31() '　　壁
                    SELECT32() '　　腰壁
                    SELECT3A() '　　材料
                    SELECT3B() '　　施工
                    SpaceNumber = SpaceNumber + 1
                    spacecnt = spacecnt + 1
                End If
                ' Next adds 1 after each jump, which redirects the walk: once entry 225 is
                ' compared, SpaceK becomes 1143, so 1144–1159 follow, then 226–315, 1160–1177 and
                ' 316–403. Some ranges, such as 404–443, are never compared.
                If SpaceK = 225 Then
                    SpaceK = 1143
                ElseIf SpaceK = 1159 Then
                    SpaceK = 225
                ElseIf SpaceK = 315 Then
                    SpaceK = 1159
                ElseIf SpaceK = 1177 Then
                    SpaceK = 315
                ElseIf SpaceK = 403 Then
                    SpaceK = 1177
                ElseIf SpaceK = 1221 Then
                    SpaceK = 443
                ElseIf SpaceK = 483 Then
                    SpaceK = 1221
                ElseIf SpaceK = 1241 Then
                    SpaceK = 523
                ElseIf SpaceK = 563 Then
                    SpaceK = 1241
                ElseIf SpaceK = 1261 Then
                    SpaceK = 563
                ElseIf SpaceK = 579 Then
                    SpaceK = 599
                ElseIf SpaceK = 619 Then
                    SpaceK = 1103
                ElseIf SpaceK = 1143 Then
                    SpaceK = 619
                ElseIf SpaceK = 639 Then
                    SpaceK = 1261
                ElseIf SpaceK = 1301 Then
                    SpaceK = 639
                ElseIf SpaceK = 801 Then
                    SpaceK = 878
                ElseIf SpaceK = 880 Then
                    SpaceK = 801
                ElseIf SpaceK = 808 Then
                    SpaceK = 880
                ElseIf SpaceK = 882 Then
                    SpaceK = 808
                ElseIf SpaceK = 815 Then
                    SpaceK = 882
                ElseIf SpaceK = 884 Then
                    SpaceK = 815
                ElseIf SpaceK = 822 Then
                    SpaceK = 884
                ElseIf SpaceK = 886 Then
                    SpaceK = 822
                ElseIf SpaceK = 829 Then
                    SpaceK = 886
                ElseIf SpaceK = 888 Then
                    SpaceK = 829
                ElseIf SpaceK = 836 Then
                    SpaceK = 888
                ElseIf SpaceK = 890 Then
                    SpaceK = 836
                ElseIf SpaceK = 843 Then
                    SpaceK = 890
                ElseIf SpaceK = 892 Then
                    SpaceK = 843
                ElseIf SpaceK = 850 Then
                    SpaceK = 892
                ElseIf SpaceK = 894 Then
                    SpaceK = 850
                ElseIf SpaceK = 857 Then
                    SpaceK = 894
                ElseIf SpaceK = 896 Then
                    SpaceK = 857
                ElseIf SpaceK = 864 Then
                    SpaceK = 896
                ElseIf SpaceK = 898 Then
                    SpaceK = 864
                ElseIf SpaceK = 871 Then
                    SpaceK = 898
                ElseIf SpaceK = 900 Then
                    SpaceK = 871
                ElseIf SpaceK = 878 Then
                    SpaceK = 900
                ElseIf SpaceK = 902 Then
                    SpaceK = 962
                ElseIf SpaceK = 1065 Then
                    Exit For
                End If
            Next SpaceK
        Next SpaceM

        ' Both lines can appear when records were added but no entry differed: the notice first,
        ' then "なし".
        If MaxRec1 <> MaxRec1H Then PrintLine(1, "スペースデータを追加しました。")
        If spacecnt = 0 Then PrintLine(1, "なし")
        FileClose(1)

    End Sub

End Module
