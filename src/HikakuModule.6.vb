Partial Module HikakuModule
    ''' <summary>
    ''' Writes the ceiling part of the change report for one column SpaceK of room SpaceM. New
    ''' values come from DataTable and Ten2HekiN, and old values from DataTableH and Ten2HekiNH.
    ''' Output goes to file number 1, which must already be open for output, because PrintLine fails
    ''' on a file number that is not open. A value of SpaceK that no Case lists writes nothing and
    ''' changes nothing, since there is no Case Else.
    ''' </summary>
    Public Sub SELECT21()

        '管理データ_天井データ削除追加出力(汎用処理)
        '天井データの部分を出力する。データはDataTableとDataTableHの1次元目で渡される
        Select Case SpaceK
            ' There are twelve ceiling blocks of five columns each: eight at 444 to 483 and four
            ' at 1222 to 1241. In a block starting at base, base is the name, base+3 the S/NO and
            ' base+4 the area. Column base+2 also starts output but is never printed, because the
            ' RFNO comes from Ten2HekiN and Ten2HekiNH, which are indexed by SpaceM only. Column
            ' base+1 falls to the empty Case at the end. Example: SpaceK = 457 lies in 456 To 458,
            ' so block ③ is written from columns 454, 457 and 458 plus Ten2Heki3(SpaceM).
            Case 444, 446 To 448
                ' When SpaceNumber is 0, a room line "SpaceM番目" at TAB(4) comes before the 天井データ
                ' heading. When SpaceNumber is not 0, that room line is left out and only the
                ' heading and entry lines are written.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' The test reads the column that started the Case, which is not always the
                        ' name column, so the block is judged by whichever field is being visited.
                        ' The new side is checked first: when DataTable and DataTableH are both
                        ' empty at that column, the block is reported as deleted, using the old
                        ' values. For strings, VB's = treats Nothing as equal to "", so an unset
                        ' cell also counts as empty.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' TAB(4), TAB(8) and TAB(12) give the three indent levels used
                            ' throughout: room number, then the 天井データ heading, then the entry
                            ' itself.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            ' The heading follows the room line and comes before the entry. Within
                            ' one call the file therefore gets the room number, 天井データ and the ①
                            ' entry as three lines in that order, each ended by PrintLine's line
                            ' break.
                            PrintLine(1, TAB(8), "天井データ")
                            ' A deleted entry prints only the old side, DataTableH and Ten2Heki1H,
                            ' because the new side is empty at the tested column. The space after
                            ' を削除 is part of the written line.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            ' This branch is reached only when DataTable is non-empty at the
                            ' tested column and DataTableH is empty there. Example: SpaceK = 447
                            ' with DataTable(447, SpaceM) = "2" and DataTableH(447, SpaceM) = ""
                            ' gives the 追加 line for ①.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            ' The room line and this heading are the same in all three outcomes.
                            ' Only the entry line that follows depends on which side was empty.
                            PrintLine(1, TAB(8), "天井データ")
                            ' An added entry prints only the new side, DataTable and Ten2Heki1,
                            ' because the old side is empty at the tested column.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM) & "を追加 ")
                        Else
                            ' Both sides hold something at the tested column. Only that one column
                            ' picks the branch, so a difference in the other columns of block ①
                            ' can never turn the outcome into 削除 or 追加.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            ' Suppose Ten2Heki1 or Ten2Heki1H has no element at SpaceM. The index
                            ' then fails while the entry string below is being built, after the
                            ' room line and this heading are already in file 1, so only the entry
                            ' is missing.
                            PrintLine(1, TAB(8), "天井データ")
                            ' A changed entry prints the old values, then " → ", then the new
                            ' values on one line. No field values are compared here, so this line
                            ' is written for every call where both sides are non-empty at the
                            ' tested column.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & " → " & " 天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' These are the same three outcomes as above, without the room line. The
                        ' 天井データ heading is still written, because SpaceTenjyo = 0 means no earlier
                        ' block has been handled.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' With SpaceNumber not 0 this method never writes the room number
                            ' line. The heading at TAB(8) is therefore the first line this call
                            ' adds to file 1.
                            PrintLine(1, TAB(8), "天井データ")
                            ' The entry reads the fixed columns 444, 447 and 448 of DataTableH,
                            ' whatever column entered the Case. When SpaceK was 446, the cell that
                            ' decided this branch does not appear in the written line at all.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            ' The added case with SpaceNumber not 0 still writes the heading here,
                            ' because SpaceTenjyo = 0 shows that no block has run yet. The entry
                            ' is then built only from DataTable and Ten2Heki1.
                            PrintLine(1, TAB(8), "天井データ")
                            ' The & operator turns a DataTable cell that is Nothing into an empty
                            ' string. A missing S/NO therefore leaves "Ｓ/ＮＯ．：" followed directly
                            ' by " 面積：" instead of raising an error.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM) & "を追加 ")
                        Else
                            ' The heading text and indent match the deleted and added branches
                            ' above. Only the entry line below differs between the three outcomes.
                            PrintLine(1, TAB(8), "天井データ")
                            ' Worked output: an old name "A" with area "10" and a new name "B"
                            ' with area "12" give "…天井名称：A … 面積：10 →  天井名称：B … 面積：12". The " → "
                            ' and the " 天井名称：" after it leave two spaces after the arrow.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & " → " & " 天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM))
                        End If
                    Else
                        ' The heading was already written for an earlier block, so only the entry
                        ' line at TAB(12) is written.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' SpaceTenjyo is already non-zero here, so neither a room line nor a
                            ' heading is written. The ① entry lands under whichever heading an
                            ' earlier call wrote into the file.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            ' At this depth the entry keeps its ① prefix. That circled number, not
                            ' the indent, is what tells a reader of the file which of the twelve
                            ' ceilings the line is about.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM) & "を追加 ")
                        Else
                            ' At this nesting level each call into block ① writes exactly one
                            ' line, the entry at TAB(12). The three outcomes differ only in its
                            ' text.
                            PrintLine(1, TAB(12), "①  天井名称：" & DataTableH(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(447, SpaceM) & " 面積：" & DataTableH(448, SpaceM) & " → " & " 天井名称：" & DataTable(444, SpaceM) & " ＲＦＮＯ．" & Ten2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(447, SpaceM) & " 面積：" & DataTable(448, SpaceM))
                        End If
                    End If
                End If
                ' This jumps SpaceK to the block's area column (base+4) only after the test has
                ' read the original column; moving it above the If would make every test read the
                ' area column. If SpaceK is then stepped by one, it reaches 449, the first column
                ' of block ②, so each block yields at most one entry per pass. SpaceTenjyo counts
                ' the blocks handled on every pass through a block Case, and its non-zero value is
                ' what stops the heading being repeated.
                SpaceK = 448
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ② uses name 449, S/NO 452 and area 453, with the RFNO from Ten2Heki2 and
            ' Ten2Heki2H.
            Case 449, 451 To 453
                ' With SpaceNumber = 0, block ② writes only while SpaceTenjyo is still 0. Example:
                ' if block ① already ran, SpaceTenjyo is 1 on arrival, so this branch writes
                ' nothing. SpaceK still becomes 453 and SpaceTenjyo still becomes 2 below.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 451 tests column 451, which is never printed. If
                        ' DataTable(451, SpaceM) is empty while DataTable(449, SpaceM) holds a
                        ' name, ② is still reported as 削除 with its old values.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' CStr(SpaceM) turns the room index into text. SpaceM = 3 writes "3番目"
                            ' starting at print column 4.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' A deletion reads only the old side: DataTableH columns 449, 452 and
                            ' 453 together with Ten2Heki2H(SpaceM). No DataTable cell of block ②
                            ' is read on this path.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' An addition reads only DataTable and Ten2Heki2. Any value held in
                            ' Ten2Heki2H(SpaceM) is not shown for an added ceiling.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The old half ends with area column 453, and the new half repeats the
                            ' same four labels in the same order. Each field of ② therefore
                            ' appears twice on one line, once before the arrow and once after it.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & " → " & " 天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Here SpaceNumber is not 0 and no block has raised SpaceTenjyo yet, so
                        ' the heading comes from block ② rather than block ①. That happens when ①
                        ' was not entered first for this room.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' The added ② entry goes directly under the heading this call has just
                            ' written. No room line comes before it in this branch.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' When the ② columns are identical on both sides, this line still
                            ' shows the same values on both sides of the arrow, because the branch
                            ' depends only on emptiness at SpaceK.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & " → " & " 天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM))
                        End If
                    Else
                        ' An earlier block already wrote the heading, so ② adds one entry line at
                        ' TAB(12) under it.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' DataTable(SpaceK, SpaceM) is read before DataTableH, so an empty new
                            ' side wins over an empty old side, and this line shows old values.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM) & "を追加 ")
                        Else
                            ' Of the three branches here, this one alone reads all eight source
                            ' values: four from the old side and four from the new.
                            PrintLine(1, TAB(12), "②  天井名称：" & DataTableH(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(452, SpaceM) & " 面積：" & DataTableH(453, SpaceM) & " → " & " 天井名称：" & DataTable(449, SpaceM) & " ＲＦＮＯ．" & Ten2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(452, SpaceM) & " 面積：" & DataTable(453, SpaceM))
                        End If
                    End If
                End If
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
                ' Here the counter is raised before SpaceK is set. The two steps touch different
                ' variables, so their order does not matter.
                SpaceK = 453
            ' Block ③ uses name 454, S/NO 457 and area 458, with the RFNO from Ten2Heki3 and
            ' Ten2Heki3H.
            Case 454, 456 To 458
                ' Example: SpaceNumber = 0, SpaceTenjyo = 0 and SpaceK = 454 on entry. Block ③
                ' writes the room line, the heading and its entry, and SpaceTenjyo becomes 1, so
                ' later blocks in this branch write nothing.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Entering at 456 tests the unprinted base+2 column, and entering at 457
                        ' tests the S/NO column. The name column 454 decides the outcome only when
                        ' SpaceK is 454.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' The room line is written again for every call that reaches here.
                            ' Within this method only SpaceTenjyo = 0 limits it.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The deleted ③ entry takes its name from 454, S/NO from 457 and area
                            ' from 458 of DataTableH, with the RFNO from Ten2Heki3H(SpaceM).
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' Example: DataTable(454, SpaceM) = "X", DataTable(457, SpaceM) = "5"
                            ' and DataTable(458, SpaceM) = "20" give "③  天井名称：X ＲＦＮＯ．… Ｓ/ＮＯ．：5
                            ' 面積：20を追加 ".
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The old values come first and the new ones after the arrow. For ③
                            ' these are DataTableH then DataTable, each at columns 454, 457 and
                            ' 458.
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & " → " & " 天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and SpaceTenjyo is 0, so block ③ is the first block
                        ' handled. It writes the heading without a room line.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' This branch writes exactly two lines, the heading and the 削除 entry,
                            ' both built from the old side.
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' The RFNO here comes from Ten2Heki3(SpaceM), a one-dimensional array
                            ' indexed by room. It does not depend on SpaceK.
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The heading is written before the combined line is built. If an
                            ' index fails while that line is built, the file keeps a heading with
                            ' no entry under it.
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & " → " & " 天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM))
                        End If
                    Else
                        ' A heading already exists, so the ③ entry follows the previous entry line
                        ' directly at the same TAB(12) indent.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM) & "を追加 ")
                        Else
                            ' The string is built in full before PrintLine runs, so any failed
                            ' index leaves no partial entry line in file 1.
                            PrintLine(1, TAB(12), "③  天井名称：" & DataTableH(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(457, SpaceM) & " 面積：" & DataTableH(458, SpaceM) & " → " & " 天井名称：" & DataTable(454, SpaceM) & " ＲＦＮＯ．" & Ten2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(457, SpaceM) & " 面積：" & DataTable(458, SpaceM))
                        End If
                    End If
                End If
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
                ' After this assignment SpaceK is 458. If SpaceK is then stepped by one, it
                ' reaches 459, the name column of block ④, so ③ and ④ follow each other with no
                ' gap column.
                SpaceK = 458
            ' Block ④ uses name 459, S/NO 462 and area 463, with the RFNO from Ten2Heki4 and
            ' Ten2Heki4H.
            Case 459, 461 To 463
                ' Blocks ④ to ⑫ use the same three-level nesting as ① to ③. Only the column
                ' numbers, the Ten2Heki array pair and the circled number change.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 463 (the area column) with DataTable(463, SpaceM) = ""
                        ' reports ④ as 削除, even if DataTable(459, SpaceM) still holds a name,
                        ' because only the area cell was tested.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            ' This line is written only when SpaceNumber = 0 and SpaceTenjyo = 0,
                            ' so block ④ writes the room line only when it is the first block
                            ' handled.
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The deleted ④ entry is built from DataTableH at 459, 462 and 463
                            ' with Ten2Heki4H(SpaceM).
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' This branch is taken when the old side is empty at the tested
                            ' column. Example: SpaceK = 462 with DataTableH(462, SpaceM) = "" and
                            ' DataTable(462, SpaceM) = "7".
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The arrow line puts all eight ④ values on one line, which can run
                            ' far past TAB(12). PrintLine writes it whole.
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & " → " & " 天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' The heading is written here because ④ is the first block handled while
                        ' SpaceNumber is not 0.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' This is the ④ added entry under a fresh heading. The old-side arrays
                            ' DataTableH and Ten2Heki4H are not read.
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The 変更 case has no marker word. The " → " between the halves is what
                            ' sets it apart from the 削除 and 追加 lines, which end in "を削除 " or "を追加
                            ' ".
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & " → " & " 天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM))
                        End If
                    Else
                        ' The heading was already written, so block ④ adds a single line.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM) & "を追加 ")
                        Else
                            ' The changed ④ entry is written without a heading, under the heading
                            ' of an earlier block.
                            PrintLine(1, TAB(12), "④  天井名称：" & DataTableH(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(462, SpaceM) & " 面積：" & DataTableH(463, SpaceM) & " → " & " 天井名称：" & DataTable(459, SpaceM) & " ＲＦＮＯ．" & Ten2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(462, SpaceM) & " 面積：" & DataTable(463, SpaceM))
                        End If
                    End If
                End If
                ' Setting SpaceK to 463 changes nothing when the Case was entered at 463. Entered
                ' at 459, 461 or 462, it skips the remaining ④ columns. Either way SpaceTenjyo
                ' rises by exactly one.
                SpaceK = 463
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑤ uses name 464, S/NO 467 and area 468, with the RFNO from Ten2Heki5 and
            ' Ten2Heki5H.
            Case 464, 466 To 468
                ' With SpaceNumber = 0 and SpaceTenjyo at 1 or more, block ⑤ writes nothing.
                ' SpaceK still jumps to 468 and the counter still rises.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 466 tests a column whose value never appears in any ⑤
                        ' line. Its emptiness alone decides between 削除, 追加 and the arrow line.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑤ deleted line reads DataTableH at 464, 467 and 468 with
                            ' Ten2Heki5H(SpaceM).
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑤ added line reads DataTable at 464, 467 and 468 with
                            ' Ten2Heki5(SpaceM).
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' Old half from DataTableH and Ten2Heki5H, new half from DataTable and
                            ' Ten2Heki5, both for room SpaceM.
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & " → " & " 天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑤ is the first block handled, so only the
                        ' heading comes before the entry.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' An empty name cell DataTable(464, SpaceM) leaves "天井名称：" followed
                            ' directly by " ＲＦＮＯ．" in the written line.
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The heading was written just above, so the ⑤ arrow line is the
                            ' second line of this call.
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & " → " & " 天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM))
                        End If
                    Else
                        ' The heading came from an earlier block, so only the ⑤ entry is added.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM) & "を追加 ")
                        Else
                            ' Each call on this path adds exactly one line to file 1, whichever of
                            ' the three outcomes applies.
                            PrintLine(1, TAB(12), "⑤  天井名称：" & DataTableH(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(467, SpaceM) & " 面積：" & DataTableH(468, SpaceM) & " → " & " 天井名称：" & DataTable(464, SpaceM) & " ＲＦＮＯ．" & Ten2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(467, SpaceM) & " 面積：" & DataTable(468, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 468. Stepping by one reaches 469, the first column of block ⑥.
                SpaceK = 468
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑥ uses name 469, S/NO 472 and area 473, with the RFNO from Ten2Heki6 and
            ' Ten2Heki6H.
            Case 469, 471 To 473
                ' Example: SpaceNumber = 0 with blocks ① to ⑤ already handled leaves SpaceTenjyo
                ' at 5. Block ⑥ then writes nothing but raises it to 6.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' The test reads DataTable at SpaceK, one of 469, 471, 472 or 473. Column
                        ' 470 never reaches this point, because it is caught by the empty Case at
                        ' the end.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑥ deleted line reads DataTableH at 469, 472 and 473 with
                            ' Ten2Heki6H(SpaceM).
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑥ added line reads DataTable at 469, 472 and 473 with
                            ' Ten2Heki6(SpaceM).
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The arrow line for ⑥ comes after the room line and heading that this
                            ' call has just written.
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & " → " & " 天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑥ is the first block handled, so the heading is
                        ' written here.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only the new side is read. The text ends with "を追加 ", including its
                            ' trailing space.
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The combined ⑥ line, written under the heading from the line above.
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & " → " & " 天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM))
                        End If
                    Else
                        ' A heading already exists, so only the ⑥ entry is written.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM) & "を追加 ")
                        Else
                            ' This is the ⑥ arrow line with no heading or room line before it.
                            PrintLine(1, TAB(12), "⑥  天井名称：" & DataTableH(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(472, SpaceM) & " 面積：" & DataTableH(473, SpaceM) & " → " & " 天井名称：" & DataTable(469, SpaceM) & " ＲＦＮＯ．" & Ten2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(472, SpaceM) & " 面積：" & DataTable(473, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 473. Stepping by one reaches 474, the name column of block ⑦.
                SpaceK = 473
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑦ uses name 474, S/NO 477 and area 478, with the RFNO from Ten2Heki7 and
            ' Ten2Heki7H.
            Case 474, 476 To 478
                ' As in the other blocks, with SpaceNumber = 0 nothing is written for ⑦ once
                ' SpaceTenjyo is non-zero, but the state below still advances.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: DataTable(474, SpaceM) = "" and DataTableH(474, SpaceM) = ""
                        ' with SpaceK = 474 both count as empty. The new side is checked first, so
                        ' ⑦ is written as 削除 with blank old values.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑦ deleted line reads DataTableH at 474, 477 and 478 with
                            ' Ten2Heki7H(SpaceM).
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑦ added line reads DataTable at 474, 477 and 478 with
                            ' Ten2Heki7(SpaceM).
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑦ old and new values sit on one line, separated by the arrow.
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & " → " & " 天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑦ is the first block handled, so the heading
                        ' comes before the entry.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only DataTable and Ten2Heki7 are read for this line.
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' This is the ⑦ arrow line under a newly written heading.
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & " → " & " 天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM))
                        End If
                    Else
                        ' The heading came from an earlier block, so ⑦ contributes only its entry
                        ' line.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM) & "を追加 ")
                        Else
                            ' The ⑦ arrow line with no heading before it in this call.
                            PrintLine(1, TAB(12), "⑦  天井名称：" & DataTableH(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(477, SpaceM) & " 面積：" & DataTableH(478, SpaceM) & " → " & " 天井名称：" & DataTable(474, SpaceM) & " ＲＦＮＯ．" & Ten2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(477, SpaceM) & " 面積：" & DataTable(478, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 478. Stepping by one reaches 479, the first column of block ⑧.
                SpaceK = 478
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑧ uses name 479, S/NO 482 and area 483, with the RFNO from Ten2Heki8 and
            ' Ten2Heki8H. Setting SpaceK to 483 leaves 484 as the next column, and no Case here
            ' matches it.
            Case 479, 481 To 483
                ' Block ⑧ is the last block of the 444 to 483 range, and its Case handling is the
                ' same as ⑦'s.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: entering at 481, the unprinted base+2 column of ⑧, and finding
                        ' DataTable(481, SpaceM) = "" gives a 削除 line, whatever 479, 482 and 483
                        ' hold.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑧ deleted line reads DataTableH at 479, 482 and 483 with
                            ' Ten2Heki8H(SpaceM).
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑧ added line reads DataTable at 479, 482 and 483 with
                            ' Ten2Heki8(SpaceM).
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑧ arrow line after a new room line and heading.
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & " → " & " 天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑧ is the first block handled, so the heading is
                        ' written here.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' This is the ⑧ added entry under the heading just written.
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑧ arrow line under the heading just written.
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & " → " & " 天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM))
                        End If
                    Else
                        ' A heading already exists, so only the ⑧ entry line is written.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM) & "を追加 ")
                        Else
                            ' The ⑧ arrow line with no heading in this call.
                            PrintLine(1, TAB(12), "⑧  天井名称：" & DataTableH(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(482, SpaceM) & " 面積：" & DataTableH(483, SpaceM) & " → " & " 天井名称：" & DataTable(479, SpaceM) & " ＲＦＮＯ．" & Ten2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(482, SpaceM) & " 面積：" & DataTable(483, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 483, the last column of the first ceiling range. No Case in this
                ' method handles 484 to 1221.
                SpaceK = 483
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Blocks ⑨ to ⑫ keep the same five-column layout starting at 1222, so the first
            ' dimension of DataTable and DataTableH must reach at least 1241. Block ⑨ uses name
            ' 1222, S/NO 1225 and area 1226, with the RFNO from Ten2Heki9 and Ten2Heki9H.
            Case 1222, 1224 To 1226
                ' No statement in this method moves SpaceK from 483 up to 1222. Block ⑨ is reached
                ' only when SpaceK already holds 1222, 1224, 1225 or 1226 on entry.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 1224, the unprinted base+2 column of ⑨, decides the
                        ' branch by DataTable(1224, SpaceM) alone.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑨ deleted line reads DataTableH at 1222, 1225 and 1226 with
                            ' Ten2Heki9H(SpaceM).
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑨ added line reads DataTable at 1222, 1225 and 1226 with
                            ' Ten2Heki9(SpaceM).
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑨ arrow line comes after the room line and heading written
                            ' above.
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & " → " & " 天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑨ is the first block handled. That happens when
                        ' no block from 444 to 483 raised SpaceTenjyo.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only the new side of ⑨ is read for the added line.
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑨ arrow line under a new heading.
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & " → " & " 天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM))
                        End If
                    Else
                        ' The heading was written by an earlier block, which may be one of ① to ⑧,
                        ' so ⑨'s entry continues under it.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM) & "を追加 ")
                        Else
                            ' The ⑨ arrow line with no heading in this call.
                            PrintLine(1, TAB(12), "⑨  天井名称：" & DataTableH(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1225, SpaceM) & " 面積：" & DataTableH(1226, SpaceM) & " → " & " 天井名称：" & DataTable(1222, SpaceM) & " ＲＦＮＯ．" & Ten2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1225, SpaceM) & " 面積：" & DataTable(1226, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 1226. Stepping by one reaches 1227, the name column of block ⑩.
                SpaceK = 1226
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑩ uses name 1227, S/NO 1230 and area 1231, with the RFNO from Ten2Heki10 and
            ' Ten2Heki10H.
            Case 1227, 1229 To 1231
                ' Example with SpaceNumber = 0: if ⑨ just ran, SpaceTenjyo is at least 1, so ⑩
                ' writes nothing and only updates SpaceK and SpaceTenjyo.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Entering at 1229 tests the unprinted base+2 column of ⑩, and entering at
                        ' 1230 tests its S/NO.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑩ deleted line reads DataTableH at 1227, 1230 and 1231 with
                            ' Ten2Heki10H(SpaceM).
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑩ added line reads DataTable at 1227, 1230 and 1231 with
                            ' Ten2Heki10(SpaceM).
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑩ arrow line after a new room line and heading.
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & " → " & " 天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑩ is the first block handled, so the heading is
                        ' written first.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only DataTable and Ten2Heki10 are read for this line.
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑩ arrow line under the heading just written.
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & " → " & " 天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM))
                        End If
                    Else
                        ' A heading already exists, so ⑩ writes only its entry.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM) & "を追加 ")
                        Else
                            ' The ⑩ arrow line with no heading in this call.
                            PrintLine(1, TAB(12), "⑩  天井名称：" & DataTableH(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1230, SpaceM) & " 面積：" & DataTableH(1231, SpaceM) & " → " & " 天井名称：" & DataTable(1227, SpaceM) & " ＲＦＮＯ．" & Ten2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1230, SpaceM) & " 面積：" & DataTable(1231, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 1231. Stepping by one reaches 1232, the first column of block ⑪.
                SpaceK = 1231
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑪ uses name 1232, S/NO 1235 and area 1236, with the RFNO from Ten2Heki11 and
            ' Ten2Heki11H.
            Case 1232, 1234 To 1236
                ' With SpaceNumber = 0, block ⑪ writes only when SpaceTenjyo is still 0 on
                ' arrival.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 1236 tests the area column. An empty new area gives 削除
                        ' even when the new name at 1232 is filled.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑪ deleted line reads DataTableH at 1232, 1235 and 1236 with
                            ' Ten2Heki11H(SpaceM).
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑪ added line reads DataTable at 1232, 1235 and 1236 with
                            ' Ten2Heki11(SpaceM).
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑪ arrow line after the room line and heading.
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & " → " & " 天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑪ is the first block handled, so the heading is
                        ' written here.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only the new side of ⑪ is read.
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑪ arrow line under the heading just written.
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & " → " & " 天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM))
                        End If
                    Else
                        ' The heading came from an earlier block, so one entry line is added.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM) & "を追加 ")
                        Else
                            ' The ⑪ arrow line with no heading in this call.
                            PrintLine(1, TAB(12), "⑪  天井名称：" & DataTableH(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1235, SpaceM) & " 面積：" & DataTableH(1236, SpaceM) & " → " & " 天井名称：" & DataTable(1232, SpaceM) & " ＲＦＮＯ．" & Ten2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1235, SpaceM) & " 面積：" & DataTable(1236, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 1236. Stepping by one reaches 1237, the name column of block ⑫.
                SpaceK = 1236
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' Block ⑫ uses name 1237, S/NO 1240 and area 1241, with the RFNO from Ten2Heki12 and
            ' Ten2Heki12H.
            Case 1237, 1239 To 1241
                ' Block ⑫ is the last of the twelve ceiling blocks. Its branches mirror ⑪'s with
                ' the columns moved up by five.
                If SpaceNumber = 0 Then
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' Example: SpaceK = 1239, the unprinted base+2 column of ⑫, decides the
                        ' outcome by DataTable(1239, SpaceM) alone.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑫ deleted line reads DataTableH at 1237, 1240 and 1241 with
                            ' Ten2Heki12H(SpaceM).
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑫ added line reads DataTable at 1237, 1240 and 1241 with
                            ' Ten2Heki12(SpaceM).
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(4), CStr(SpaceM) & "番目")
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑫ arrow line after the room line and heading.
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & " → " & " 天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM))
                        End If
                    End If
                Else
                    '既存名を含んでいて、旧室の場合
                    If SpaceTenjyo = 0 Then
                        ' SpaceNumber is not 0 and ⑫ is the first block handled, so the heading is
                        ' written here.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(8), "天井データ")
                            ' Only DataTable and Ten2Heki12 are read for this line.
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM) & "を追加 ")
                        Else
                            PrintLine(1, TAB(8), "天井データ")
                            ' The ⑫ arrow line under the heading just written.
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & " → " & " 天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM))
                        End If
                    Else
                        ' A heading already exists, so only the ⑫ entry is written.
                        If DataTable(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & "を削除 ")
                        ElseIf DataTableH(SpaceK, SpaceM) = "" Then
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM) & "を追加 ")
                        Else
                            ' The ⑫ arrow line with no heading in this call.
                            PrintLine(1, TAB(12), "⑫  天井名称：" & DataTableH(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1240, SpaceM) & " 面積：" & DataTableH(1241, SpaceM) & " → " & " 天井名称：" & DataTable(1237, SpaceM) & " ＲＦＮＯ．" & Ten2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1240, SpaceM) & " 面積：" & DataTable(1241, SpaceM))
                        End If
                    End If
                End If
                ' SpaceK becomes 1241, the highest column any Case here lists. Stepping by one
                ' gives 1242, which matches no Case, so later calls write nothing until SpaceK is
                ' set to a listed column again.
                SpaceK = 1241
                '天井データ追加最終行
                SpaceTenjyo = SpaceTenjyo + 1
            ' These are the base+1 columns of all twelve blocks. Matching them writes nothing and
            ' leaves SpaceK and SpaceTenjyo unchanged, which is the same effect as matching no
            ' Case at all.
            Case 445,
                450,
                455,
                460,
                465,
                470,
                475,
                480,
                1223,
                1228,
                1233,
                1238
        End Select

    End Sub

End Module
