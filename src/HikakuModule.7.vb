Partial Module HikakuModule
    ''' <summary>
    ''' Writes the comparison lines for one floor field of entry SpaceM to file number 1, which must
    ''' already be open for output. DataTable holds the new values and DataTableH the old ones. Each
    ''' floor prints as removed (old values), added (new values) or old → new, with headings
    ''' indented 4, 8 and 12 columns.
    ''' </summary>
    Public Sub SELECT2A()

        ' Floors 1–8 start at 524 and step by 5 (floor 3 starts at 524 + 2×5 = 534). Floors 9–12
        ' start at 1242, also stepping by 5. Within a floor, offset +0 is the name, +3 the serial
        ' number and +4 the area. Offsets +0, +2, +3 and +4 select the floor; +1 never does.
        Select Case SpaceK
            ' Floor 1 covers 524, 526, 527 and 528. Field 526 can trigger this case but its value
            ' is not printed. The RFNO value comes from Yuka2Heki1 and Yuka2Heki1H instead.
            Case 524, 526, 527, 528

                ' When SpaceNumber is 0, the entry heading "SpaceM番目" goes out before the section
                ' heading. This routine never changes SpaceNumber, so the heading repeats on every
                ' call until SpaceNumber is set elsewhere.
                If SpaceNumber = 0 Then

                    ' When SpaceNumber is 0, output happens only while SpaceYuka is 0. A later
                    ' floor reached in that state prints nothing, though SpaceYuka is still
                    ' incremented below.
                    If SpaceYuka = 0 Then

                        ' Only the field at SpaceK is tested, not the whole floor. If the new
                        ' serial number (527) alone is blank, the whole floor is reported as
                        ' removed even when its name is still present. Nothing compares equal to
                        ' "" in Visual Basic, so an unset cell counts as blank. If old and new are
                        ' both blank, this removal line is still written.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' PrintLine writes its arguments to file number 1 and then ends the
                            ' line, and TAB(4) first moves output to column 4. SpaceM is joined to
                            ' its suffix with &, so an entry value of 3 prints as 3番目.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            ' The section heading goes at column 8, one step under the entry
                            ' heading. Every branch that prints it writes it just before the floor
                            ' line at column 12.
                            PrintLine(1, TAB(8), "床データ")
                            ' A removal prints only the old values: the H columns and Yuka2Heki1H.
                            PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & "を削除 ")

                        Else

                            ' Reached only when the new field is non-blank. A blank old field
                            ' means the floor is new.
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' Each of the three outcomes writes its own complete block,
                                ' headings included, because which block applies is known only
                                ' after both blank tests have run.
                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' An addition prints only the new values: DataTable and
                                ' Yuka2Heki1.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM) & "を追加 ")

                            Else

                                ' This branch is reached when the tested field is non-blank in
                                ' both tables. The other three fields of the floor play no part in
                                ' choosing it.
                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' Both sides are non-blank, so the line shows old → new in full.
                                ' It is written even if every field is identical, because no
                                ' values are compared beyond the blank test.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & " → " & " 床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM))

                            End If

                        End If

                    End If

                Else

                    ' SpaceNumber is non-zero, so the entry heading was already written. The
                    ' section heading is printed only for the first floor, when SpaceYuka is 0.
                    If SpaceYuka = 0 Then

                        ' Removal, addition or change is chosen by the same single-field test as
                        ' in the SpaceNumber = 0 branch. Only the headings written before the
                        ' floor line differ.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' Section heading is printed once per entry, before the first floor
                            ' line.
                            PrintLine(1, TAB(8), "床データ")
                            ' Example: SpaceK is 524, DataTable(524, SpaceM) is blank and
                            ' DataTableH(524, SpaceM) holds a name. The line then shows the old
                            ' name, Yuka2Heki1H(SpaceM), old field 527 and old field 528, followed
                            ' by the removal suffix.
                            PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & "を削除 ")

                        Else

                            ' Only non-blank new values arrive here, so this one test separates an
                            ' added floor (old blank) from a changed one (old non-blank).
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' The RFNO comes from the one-dimensional Yuka2Heki1, indexed by
                                ' entry alone. Name, serial and area come from DataTable, indexed
                                ' by field number first and entry second.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                ' The old half is printed first, then the arrow. The arrow piece
                                ' ends in a space and the next piece begins with one, so two
                                ' spaces separate the arrow from the new name.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & " → " & " 床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM))

                            End If

                        End If

                    Else

                        ' Later floors of the same entry print just the floor line, with no
                        ' headings.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' The floor line stays at column 12, so it continues the block whose
                            ' headings an earlier floor of the same entry already wrote.
                            PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' An addition line holds only new values. Nothing from DataTableH
                                ' or Yuka2Heki1H appears, even if some old cells are filled.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM) & "を追加 ")

                            Else

                                ' Example: old area 10 and new area 12, with the rest unchanged,
                                ' still give a line listing all four old values and all four new
                                ' ones, and the reader must find the difference.
                                PrintLine(1, TAB(12), "①  床名称：" & DataTableH(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(527, SpaceM) & " 面積：" & DataTableH(528, SpaceM) & " → " & " 床名称：" & DataTable(524, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki1(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(527, SpaceM) & " 面積：" & DataTable(528, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Moves SpaceK to this floor's last field, 528. A caller stepping SpaceK upward
                ' then resumes at the next floor, so 526, 527 and 528 cannot report floor 1 a
                ' second time.
                SpaceK = 528

                ' Counts every floor handled, whether or not a line was printed. The section
                ' heading depends on this count being 0 only for the first floor.
                SpaceYuka = SpaceYuka + 1

            ' Floor 2 covers 529, 531, 532 and 533. Name is 529, serial 532, area 533, and RFNO
            ' comes from Yuka2Heki2 and Yuka2Heki2H. The branches follow the same rules as floor
            ' 1.
            Case 529, 531, 532, 533

                ' Floor 2 repeats the floor 1 decision tree with each field number raised by 5,
                ' the Yuka2Heki2 arrays for RFNO, and the label ②. Each SpaceK value appears in
                ' exactly one Case list, so the order of the cases does not change the result.
                If SpaceNumber = 0 Then

                    ' With SpaceNumber at 0, this floor prints only if no earlier floor was
                    ' counted. For example, if floor 1 ran first, SpaceYuka is 1 here and nothing
                    ' is written.
                    If SpaceYuka = 0 Then

                        ' Tests only the field at SpaceK, so a blank new value in any one of 529,
                        ' 531, 532 or 533 reports the whole floor as removed.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' While SpaceNumber is 0, the entry heading belongs to whichever floor
                            ' is counted first. Floor 2 therefore opens the entry block only when
                            ' no earlier floor was handled.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & "を削除 ")

                        Else

                            ' Example: SpaceK is 532, DataTable(532, SpaceM) is non-blank and
                            ' DataTableH(532, SpaceM) is blank, so floor 2 is reported as added.
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' The serial comes from 532 and the area from 533. Field 531 is
                                ' never printed, just as 526 is not on floor 1.
                                PrintLine(1, TAB(12), "②  床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' The Yuka2Heki arrays are only printed, never tested. An RFNO
                                ' present on one side alone does not change which of the three
                                ' lines is written.
                                PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & " → " & " 床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM))

                            End If

                        End If

                    End If

                Else

                    ' Under a non-zero SpaceNumber the entry heading is left out. The section
                    ' heading is still written when floor 2 is the first floor counted for the
                    ' entry.
                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            ' Example: SpaceK is 533 and the new area cell is blank. The removal
                            ' line is printed from the old values even if the new name at 529 is
                            ' filled.
                            PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' Every value on the addition line comes from the new side:
                                ' DataTable fields 529, 532 and 533 plus Yuka2Heki2(SpaceM).
                                PrintLine(1, TAB(12), "②  床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & " → " & " 床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM))

                            End If

                        End If

                    Else

                        ' Example: floor 1 was handled earlier, so SpaceYuka is 1, and SpaceNumber
                        ' is non-zero. Control reaches here and the ② line is written at column 12
                        ' with no headings.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "②  床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM) & "を追加 ")

                            Else

                                ' The floor 2 change line takes its old values from DataTableH and
                                ' Yuka2Heki2H and its new values from DataTable and Yuka2Heki2, in
                                ' that order.
                                PrintLine(1, TAB(12), "②  床名称：" & DataTableH(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(532, SpaceM) & " 面積：" & DataTableH(533, SpaceM) & " → " & " 床名称：" & DataTable(529, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki2(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(532, SpaceM) & " 面積：" & DataTable(533, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 533, the last field of floor 2, so the floor is not handled twice.
                SpaceK = 533

                ' The count is raised after all printing, so each SpaceYuka test in this case sees
                ' only the count from earlier floors, never this floor's own increment.
                SpaceYuka = SpaceYuka + 1

            ' Floor 3 covers 534, 536, 537 and 538. Name is 534, serial 537, area 538, and RFNO
            ' comes from Yuka2Heki3 and Yuka2Heki3H.
            Case 534, 536, 537, 538

                ' Floor 3 starts at 534, which is 524 plus two steps of 5. The branch layout is
                ' the same as on floors 1 and 2, with the label ③.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' TAB positions are absolute columns, so the indent depths 4, 8 and 12
                            ' stay the same whichever floor opens the entry.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & "を削除 ")

                        Else

                            ' Both blank tests read field SpaceK for entry SpaceM, once in each
                            ' table, so they compare the same cell old against new.
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' Values are joined with & and written as they are, with no
                                ' padding. A long name pushes the RFNO, serial and area further
                                ' right on the line.
                                PrintLine(1, TAB(12), "③  床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & " → " & " 床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM))

                            End If

                        End If

                    End If

                Else

                    ' With a non-zero SpaceNumber, floor 3 takes this branch only when it is the
                    ' first floor counted for the entry.
                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            ' A removal of floor 3 prints old fields 534, 537 and 538 with
                            ' Yuka2Heki3H(SpaceM). Field 536 is not printed.
                            PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "③  床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & " → " & " 床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM))

                            End If

                        End If

                    Else

                        ' This deepest branch needs both a non-zero SpaceNumber and SpaceYuka
                        ' above 0, which means another floor of the entry was counted before floor
                        ' 3.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' An added floor 3 shows DataTable 534, Yuka2Heki3(SpaceM),
                                ' DataTable 537 and DataTable 538, and nothing from the old side.
                                PrintLine(1, TAB(12), "③  床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "③  床名称：" & DataTableH(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(537, SpaceM) & " 面積：" & DataTableH(538, SpaceM) & " → " & " 床名称：" & DataTable(534, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki3(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(537, SpaceM) & " 面積：" & DataTable(538, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 538, the last field of floor 3.
                SpaceK = 538

                ' Example: with floors 1 and 2 counted before it, SpaceYuka goes from 2 to 3 here.
                SpaceYuka = SpaceYuka + 1

            ' Floor 4 covers 539, 541, 542 and 543. Name is 539, serial 542, area 543, and RFNO
            ' comes from Yuka2Heki4 and Yuka2Heki4H.
            Case 539, 541, 542, 543

                ' Floor 4 starts at 539, which is 524 plus 3 × 5. Its serial is 539 + 3 = 542 and
                ' its area 539 + 4 = 543.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' Both headings print here because floor 4 is the first floor counted
                            ' while SpaceNumber is 0.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & "を削除 ")

                        Else

                            ' Only a non-blank new value at SpaceK reaches this test. A blank old
                            ' value at that field marks floor 4 as added.
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "④  床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & " → " & " 床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        ' Example: SpaceK is 543 and DataTable(543, SpaceM) is blank, so floor 4
                        ' is reported as removed even if DataTable(539, SpaceM) still holds a
                        ' name.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "④  床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                ' The section heading goes out with this change line because floor
                                ' 4 is the first floor counted under a non-zero SpaceNumber.
                                PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & " → " & " 床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' Only the floor line is written, at column 12, for an added floor
                                ' 4 whose entry headings an earlier floor already wrote.
                                PrintLine(1, TAB(12), "④  床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "④  床名称：" & DataTableH(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(542, SpaceM) & " 面積：" & DataTableH(543, SpaceM) & " → " & " 床名称：" & DataTable(539, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki4(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(542, SpaceM) & " 面積：" & DataTable(543, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 543, the last field of floor 4.
                SpaceK = 543

                ' SpaceK is left at 543, one below 544, the first field of floor 5.
                SpaceYuka = SpaceYuka + 1

            ' Floor 5 covers 544, 546, 547 and 548. Name is 544, serial 547, area 548, and RFNO
            ' comes from Yuka2Heki5 and Yuka2Heki5H.
            Case 544, 546, 547, 548

                ' Floor 5 starts at 544, which is 524 plus 4 × 5. The label is ⑤ and the RFNO
                ' comes from Yuka2Heki5 and Yuka2Heki5H.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        ' Example: SpaceK is 546, the second field of floor 5. A blank new value
                        ' there counts the same as a blank name and reports the whole floor as
                        ' removed.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' The new serial is read from 547 and the new area from 548, both
                                ' for the same entry SpaceM.
                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & " → " & " 床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        ' This path needs a non-zero SpaceNumber and SpaceYuka at 0, so floor 5
                        ' gets the section heading but no entry heading.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                ' The change line is printed just after the section heading, with
                                ' old values first and new values after the arrow.
                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & " → " & " 床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' The addition line carries no headings here, because SpaceYuka
                                ' above 0 shows that an earlier floor already opened the section.
                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "⑤  床名称：" & DataTableH(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(547, SpaceM) & " 面積：" & DataTableH(548, SpaceM) & " → " & " 床名称：" & DataTable(544, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki5(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(547, SpaceM) & " 面積：" & DataTable(548, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 548, the last field of floor 5.
                SpaceK = 548

                ' Example: with four floors counted before it, SpaceYuka moves from 4 to 5.
                SpaceYuka = SpaceYuka + 1

            ' Floor 6 covers 549, 551, 552 and 553. Name is 549, serial 552, area 553, and RFNO
            ' comes from Yuka2Heki6 and Yuka2Heki6H.
            Case 549, 551, 552, 553

                ' Floor 6 starts at 549, which is 524 plus 5 × 5, so its serial is 552 and its
                ' area 553. The label is ⑥.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' The entry heading uses the same SpaceM that indexes every array on
                            ' the floor line, so the heading and its lines always refer to one
                            ' entry.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & "を削除 ")

                        Else

                            ' An old-side blank at field SpaceK, with the new side filled at that
                            ' field, marks floor 6 as added.
                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & " → " & " 床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' The addition line follows the section heading directly and
                                ' prints only DataTable 549, 552, 553 and Yuka2Heki6(SpaceM).
                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & " → " & " 床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM))

                            End If

                        End If

                    Else

                        ' Example: floors 1 to 5 were counted before, so SpaceYuka is 5. A
                        ' non-zero SpaceNumber leads here, and only the ⑥ line is written.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM) & "を追加 ")

                            Else

                                ' The change line writes all eight values even if only one of them
                                ' differs, since the branch depends only on the blank test at
                                ' SpaceK.
                                PrintLine(1, TAB(12), "⑥  床名称：" & DataTableH(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(552, SpaceM) & " 面積：" & DataTableH(553, SpaceM) & " → " & " 床名称：" & DataTable(549, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki6(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(552, SpaceM) & " 面積：" & DataTable(553, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 553, the last field of floor 6.
                SpaceK = 553

                ' SpaceK ends at 553, one below 554, the first field of floor 7.
                SpaceYuka = SpaceYuka + 1

            ' Floor 7 covers 554, 556, 557 and 558. Name is 554, serial 557, area 558, and RFNO
            ' comes from Yuka2Heki7 and Yuka2Heki7H.
            Case 554, 556, 557, 558

                ' Floor 7 starts at 554, which is 524 plus 6 × 5. Its serial is 557, its area 558
                ' and its label ⑦.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        ' Example: SpaceK is 557 and DataTable(557, SpaceM) is blank. The removal
                        ' line lists DataTableH 554, 557 and 558 with Yuka2Heki7H(SpaceM).
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM) & "を追加 ")

                            Else

                                ' The three heading-and-line blocks in this branch differ only in
                                ' their last line, so any change to the headings must be made in
                                ' all three.
                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & " → " & " 床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' When floor 7 is the first floor counted under a non-zero
                                ' SpaceNumber, an addition prints the section heading and then the
                                ' new-value line.
                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & " → " & " 床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' A removal here writes only the old-value line, indented to match
                            ' lines from floors counted earlier in the entry.
                            PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "⑦  床名称：" & DataTableH(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(557, SpaceM) & " 面積：" & DataTableH(558, SpaceM) & " → " & " 床名称：" & DataTable(554, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki7(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(557, SpaceM) & " 面積：" & DataTable(558, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 558, the last field of floor 7.
                SpaceK = 558

                ' Example: if floors 1 to 6 were each counted once before this floor, SpaceYuka
                ' moves from 6 to 7.
                SpaceYuka = SpaceYuka + 1

            ' Floor 8 covers 559, 561, 562 and 563. Name is 559, serial 562, area 563, and RFNO
            ' comes from Yuka2Heki8 and Yuka2Heki8H. This is the last floor in the 524 block.
            Case 559, 561, 562, 563

                ' Floor 8 starts at 559, which is 524 plus 7 × 5. Its serial is 562, its area 563
                ' and its label ⑧.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' Floor 8 opens the entry block here only when SpaceNumber is 0 and no
                            ' earlier floor was counted.
                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM) & "を追加 ")

                            Else

                                ' The change branch is reached when DataTable and DataTableH are
                                ' both non-blank at field SpaceK for this entry.
                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & " → " & " 床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM) & "を追加 ")

                            Else

                                ' This change line follows the section heading because floor 8 is
                                ' the first floor counted under a non-zero SpaceNumber.
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & " → " & " 床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' The addition line reads new fields 559, 562 and 563 and
                                ' Yuka2Heki8(SpaceM). Field 561 is never printed.
                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "⑧  床名称：" & DataTableH(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(562, SpaceM) & " 面積：" & DataTableH(563, SpaceM) & " → " & " 床名称：" & DataTable(559, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki8(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(562, SpaceM) & " 面積：" & DataTable(563, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 563, the last field of floor 8. Floors 9–12 live in a separate block
                ' starting at 1242, not at 564.
                SpaceK = 563

                ' Values 564 through 1241 match no case, so this routine does nothing for them and
                ' leaves SpaceK and SpaceYuka unchanged.
                SpaceYuka = SpaceYuka + 1

            ' Floor 9 is the first of the second block: 1242, 1244, 1245 and 1246. Name is 1242,
            ' serial 1245, area 1246, and RFNO comes from Yuka2Heki9 and Yuka2Heki9H.
            Case 1242, 1244, 1245, 1246

                ' Floor 9 uses the same offsets as the first block, counted from 1242: serial 1242
                ' + 3 = 1245 and area 1242 + 4 = 1246. The label is ⑨.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        ' Same single-field blank test as the other floors. A blank new value at
                        ' whichever of 1242, 1244, 1245 or 1246 triggered the case reports floor 9
                        ' as removed.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM) & "を追加 ")

                            Else

                                ' When both sides are non-blank at SpaceK, the entry heading, the
                                ' section heading and the full old → new line go out together.
                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & " → " & " 床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        ' The section heading is written without the entry heading when
                        ' SpaceNumber is non-zero and floor 9 is the first floor counted.
                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & " → " & " 床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' A removal of floor 9 prints old fields 1242, 1245 and 1246 with
                            ' Yuka2Heki9H(SpaceM). Field 1244 is not printed.
                            PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "⑨  床名称：" & DataTableH(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1245, SpaceM) & " 面積：" & DataTableH(1246, SpaceM) & " → " & " 床名称：" & DataTable(1242, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki9(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1245, SpaceM) & " 面積：" & DataTable(1246, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 1246, the last field of floor 9.
                SpaceK = 1246

                ' Floor 9 is counted like the others, so if it runs before floor 10 in the same
                ' entry, floor 10 sees SpaceYuka of at least 1 and prints no headings.
                SpaceYuka = SpaceYuka + 1

            ' Floor 10 covers 1247, 1249, 1250 and 1251. Name is 1247, serial 1250, area 1251, and
            ' RFNO comes from Yuka2Heki10 and Yuka2Heki10H.
            Case 1247, 1249, 1250, 1251

                ' Floor 10 starts at 1247, which is 1242 plus 5. Its serial is 1250, its area 1251
                ' and its label ⑩.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            ' Example: SpaceK is 1250 and DataTable(1250, SpaceM) is blank. The
                            ' line shows old 1247, Yuka2Heki10H(SpaceM), old 1250 and old 1251.
                            PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' An added floor 10 shows only the new side: DataTable 1247, 1250
                                ' and 1251 and Yuka2Heki10(SpaceM).
                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & " → " & " 床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                ' The old half of this line uses DataTableH and Yuka2Heki10H, and
                                ' the half after the arrow uses DataTable and Yuka2Heki10.
                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & " → " & " 床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                ' No headings are printed here, because an earlier floor of the
                                ' entry has already been counted in SpaceYuka.
                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(12), "⑩  床名称：" & DataTableH(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1250, SpaceM) & " 面積：" & DataTableH(1251, SpaceM) & " → " & " 床名称：" & DataTable(1247, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki10(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1250, SpaceM) & " 面積：" & DataTable(1251, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 1251, the last field of floor 10.
                SpaceK = 1251

                ' SpaceK is left at 1251, one below 1252, the first field of floor 11.
                SpaceYuka = SpaceYuka + 1

            ' Floor 11 covers 1252, 1254, 1255 and 1256. Name is 1252, serial 1255, area 1256, and
            ' RFNO comes from Yuka2Heki11 and Yuka2Heki11H.
            Case 1252, 1254, 1255, 1256

                ' Floor 11 starts at 1252, which is 1242 plus 2 × 5. Its serial is 1255, its area
                ' 1256 and its label ⑪.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            ' Example: SpaceK is 1256 and the new area cell is blank. Floor 11 is
                            ' reported as removed, with all three headings, even if the new name
                            ' at 1252 is filled.
                            PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' The change line is written whenever both tables are non-blank at
                                ' field SpaceK, even if the two cells hold the same text.
                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & " → " & " 床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' The section heading is written for this addition because floor
                                ' 11 is the first floor counted under a non-zero SpaceNumber.
                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & " → " & " 床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM) & "を追加 ")

                            Else

                                ' The headings are omitted and only the change line is written,
                                ' because another floor of this entry was counted first.
                                PrintLine(1, TAB(12), "⑪  床名称：" & DataTableH(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1255, SpaceM) & " 面積：" & DataTableH(1256, SpaceM) & " → " & " 床名称：" & DataTable(1252, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki11(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1255, SpaceM) & " 面積：" & DataTable(1256, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 1256, the last field of floor 11.
                SpaceK = 1256

                ' Example: if floor 11 is the only floor counted before floor 12 in an entry,
                ' SpaceYuka is 1 when floor 12 runs, and it prints no headings.
                SpaceYuka = SpaceYuka + 1

            ' Floor 12, the last floor, covers 1257, 1259, 1260 and 1261. Name is 1257, serial
            ' 1260, area 1261, and RFNO comes from Yuka2Heki12 and Yuka2Heki12H.
            Case 1257, 1259, 1260, 1261

                ' Floor 12 starts at 1257, which is 1242 plus 3 × 5. Its serial is 1260, its area
                ' 1261 and its label ⑫.
                If SpaceNumber = 0 Then

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(4), SpaceM & "番目")
                            PrintLine(1, TAB(8), "床データ")
                            ' A removal of floor 12 prints old fields 1257, 1260 and 1261 with
                            ' Yuka2Heki12H(SpaceM). Field 1259 is not printed.
                            PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(4), SpaceM & "番目")
                                PrintLine(1, TAB(8), "床データ")
                                ' Floor 12 prints all three headings only when it is the first
                                ' floor counted and SpaceNumber is 0.
                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & " → " & " 床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM))

                            End If

                        End If

                    End If

                Else

                    If SpaceYuka = 0 Then

                        If DataTable(SpaceK, SpaceM) = "" Then

                            PrintLine(1, TAB(8), "床データ")
                            PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(8), "床データ")
                                ' The added floor 12 line takes its values from DataTable 1257,
                                ' 1260 and 1261 and from Yuka2Heki12(SpaceM).
                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM) & "を追加 ")

                            Else

                                PrintLine(1, TAB(8), "床データ")
                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & " → " & " 床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM))

                            End If

                        End If

                    Else

                        If DataTable(SpaceK, SpaceM) = "" Then

                            ' The removal line is indented to column 12 so that it falls under the
                            ' headings written by the first floor counted for the entry.
                            PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & "を削除 ")

                        Else

                            If DataTableH(SpaceK, SpaceM) = "" Then

                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM) & "を追加 ")

                            Else

                                ' The old half and the new half are both written even if only the
                                ' RFNO differs, because the RFNO arrays are never tested.
                                PrintLine(1, TAB(12), "⑫  床名称：" & DataTableH(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12H(SpaceM) & "  Ｓ/ＮＯ．：" & DataTableH(1260, SpaceM) & " 面積：" & DataTableH(1261, SpaceM) & " → " & " 床名称：" & DataTable(1257, SpaceM) & " ＲＦＮＯ．" & Yuka2Heki12(SpaceM) & "  Ｓ/ＮＯ．：" & DataTable(1260, SpaceM) & " 面積：" & DataTable(1261, SpaceM))

                            End If

                        End If

                    End If

                End If

                ' Jumps to 1261, the last field of floor 12.
                SpaceK = 1261

                ' SpaceK stays at 1261, the highest floor field. Any value above 1261 matches no
                ' case and has no effect.
                SpaceYuka = SpaceYuka + 1

            ' Offset +1 of every floor is listed here so it produces no output and leaves SpaceK
            ' and SpaceYuka unchanged. Any SpaceK outside the listed values also falls through
            ' with no effect.
            Case 525, 530, 535, 540, 545, 550, 555, 560, 1243, 1248, 1253, 1258

                '何もしない
        End Select

    End Sub

End Module
