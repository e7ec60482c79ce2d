' Parses one fixed-width roof entry held in Bui into the data table column of the current space,
' SpaceDataKazu, together with its number BuiNumber. Yane first raises that space's roof count in
' YaneKazu, then uses the new count to choose which eight-row block of DataTable receives the
' parsed fields, so successive calls for one space fill successive blocks. The YaneHeki1..12 and
' YaneKage1..12 arrays keep numeric copies of two fields per roof slot. Bui, BuiNumber and
' SpaceDataKazu must be set before each call, and each call consumes one slot whether or not a
' block exists for it.
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Roof number n (1 to 12) writes rows 50+8*(n-1) through 57+8*(n-1), so the third roof uses
    ''' rows 66 to 73 and the twelfth uses 138 to 145.
    ''' </summary>
    Public Sub Yane()

        'ＶＥＲ17.02.07　複数の直間を区別する定義追加

        'ＶＥＲ16.08.11　新しい入力方式＋複数の登録対応
        'ＶＥＲ16.06.21
        '屋根
        YaneKazu(SpaceDataKazu) = YaneKazu(SpaceDataKazu) + 1

        ' The count is stored after the increment, so the first roof of a space records 1 in row
        ' 1086; a thirteenth call still raises it to 13 here even though no branch below matches.
        DataTable(1086, SpaceDataKazu) = YaneKazu(SpaceDataKazu)
        ' The flag is rewritten on every call, whatever the roof count is.
        DataTable(1066, SpaceDataKazu) = "1"    '1:直間用の入力

        ' Only counts 1 to 12 have a branch; any other count leaves every per-roof row untouched.
        If YaneKazu(SpaceDataKazu) = 1 Then
            ' Columns 1 to 10 are kept as raw text; Mid returns a shorter or empty string when Bui
            ' ends early, so no error is raised for short lines.
            DataTable(50, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(51, SpaceDataKazu) = BuiNumber
            ' Columns 13 and 14 are read with Val, which yields 0 for blank or non-numeric text.
            ' The array keeps the value as read, but the table gets it one lower, so "05" stores 5
            ' in YaneHeki1 and 4 in row 52, and a blank field gives -1.
            YaneHeki1(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(52, SpaceDataKazu) = YaneHeki1(SpaceDataKazu) - 1
            ' Columns 15 and 16 go through Val and are stored unchanged; column 17 is not read.
            YaneKage1(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(53, SpaceDataKazu) = YaneKage1(SpaceDataKazu)
            ' Three 9-character fields at columns 18-26, 27-35 and 36-44 are stored as untrimmed
            ' strings, not converted to numbers.
            DataTable(54, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(55, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(56, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' The 0.8 default applies when characters 45 to 53 are spaces only, also when the line
            ' ends before column 53 and gives a shorter or empty string.
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(57, SpaceDataKazu) = 0.8
            Else
                ' When the field has any non-space character it is stored as the raw 9-character
                ' string with its padding, whereas the default branch stores the number 0.8, so
                ' the row can hold either type.
                DataTable(57, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 2 Then
            ' The second roof repeats the first roof's column layout eight rows later, using
            ' YaneHeki2 and YaneKage2 for its numeric copies.
            DataTable(58, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(59, SpaceDataKazu) = BuiNumber
            YaneHeki2(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(60, SpaceDataKazu) = YaneHeki2(SpaceDataKazu) - 1
            YaneKage2(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(61, SpaceDataKazu) = YaneKage2(SpaceDataKazu)
            DataTable(62, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(63, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(64, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' The same blank test and 0.8 default apply in every slot, each writing the last row
            ' of its own block.
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(65, SpaceDataKazu) = 0.8
            Else
                DataTable(65, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 3 Then
            ' Third slot, rows 66 to 73; the offset step of 8 rows is the same in every branch,
            ' and each block's fourth row again gets the Val result minus one.
            DataTable(66, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(67, SpaceDataKazu) = BuiNumber
            YaneHeki3(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(68, SpaceDataKazu) = YaneHeki3(SpaceDataKazu) - 1
            YaneKage3(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(69, SpaceDataKazu) = YaneKage3(SpaceDataKazu)
            DataTable(70, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(71, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(72, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(73, SpaceDataKazu) = 0.8
            Else
                DataTable(73, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 4 Then
            DataTable(74, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(75, SpaceDataKazu) = BuiNumber
            YaneHeki4(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(76, SpaceDataKazu) = YaneHeki4(SpaceDataKazu) - 1
            YaneKage4(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(77, SpaceDataKazu) = YaneKage4(SpaceDataKazu)
            DataTable(78, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(79, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(80, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(81, SpaceDataKazu) = 0.8
            Else
                DataTable(81, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 5 Then
            ' Fifth slot, rows 82 to 89, with YaneHeki5 and YaneKage5.
            DataTable(82, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(83, SpaceDataKazu) = BuiNumber
            YaneHeki5(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(84, SpaceDataKazu) = YaneHeki5(SpaceDataKazu) - 1
            YaneKage5(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(85, SpaceDataKazu) = YaneKage5(SpaceDataKazu)
            DataTable(86, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(87, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(88, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(89, SpaceDataKazu) = 0.8
            Else
                DataTable(89, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 6 Then
            DataTable(90, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(91, SpaceDataKazu) = BuiNumber
            YaneHeki6(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(92, SpaceDataKazu) = YaneHeki6(SpaceDataKazu) - 1
            YaneKage6(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(93, SpaceDataKazu) = YaneKage6(SpaceDataKazu)
            DataTable(94, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(95, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(96, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(97, SpaceDataKazu) = 0.8
            Else
                DataTable(97, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 7 Then
            ' Seventh slot, rows 98 to 105.
            DataTable(98, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(99, SpaceDataKazu) = BuiNumber
            YaneHeki7(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(100, SpaceDataKazu) = YaneHeki7(SpaceDataKazu) - 1
            YaneKage7(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(101, SpaceDataKazu) = YaneKage7(SpaceDataKazu)
            DataTable(102, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(103, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(104, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(105, SpaceDataKazu) = 0.8
            Else
                DataTable(105, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 8 Then
            DataTable(106, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(107, SpaceDataKazu) = BuiNumber
            YaneHeki8(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(108, SpaceDataKazu) = YaneHeki8(SpaceDataKazu) - 1
            YaneKage8(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(109, SpaceDataKazu) = YaneKage8(SpaceDataKazu)
            DataTable(110, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(111, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(112, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(113, SpaceDataKazu) = 0.8
            Else
                DataTable(113, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 9 Then
            ' Ninth slot, rows 114 to 121.
            DataTable(114, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(115, SpaceDataKazu) = BuiNumber
            YaneHeki9(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(116, SpaceDataKazu) = YaneHeki9(SpaceDataKazu) - 1
            YaneKage9(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(117, SpaceDataKazu) = YaneKage9(SpaceDataKazu)
            DataTable(118, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(119, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(120, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(121, SpaceDataKazu) = 0.8
            Else
                DataTable(121, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 10 Then
            ' Tenth slot, rows 122 to 129; row 124 gets YaneHeki10 minus one, as in the other
            ' slots.
            DataTable(122, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(123, SpaceDataKazu) = BuiNumber
            YaneHeki10(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(124, SpaceDataKazu) = YaneHeki10(SpaceDataKazu) - 1
            YaneKage10(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(125, SpaceDataKazu) = YaneKage10(SpaceDataKazu)
            DataTable(126, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(127, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(128, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(129, SpaceDataKazu) = 0.8
            Else
                DataTable(129, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 11 Then
            DataTable(130, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(131, SpaceDataKazu) = BuiNumber
            YaneHeki11(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(132, SpaceDataKazu) = YaneHeki11(SpaceDataKazu) - 1
            YaneKage11(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(133, SpaceDataKazu) = YaneKage11(SpaceDataKazu)
            DataTable(134, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(135, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(136, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(137, SpaceDataKazu) = 0.8
            Else
                DataTable(137, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf YaneKazu(SpaceDataKazu) = 12 Then
            ' Twelfth and last slot, rows 138 to 145; row 145 is the highest per-roof row written
            ' here, so a higher count in YaneKazu adds no further block.
            DataTable(138, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(139, SpaceDataKazu) = BuiNumber
            YaneHeki12(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(140, SpaceDataKazu) = YaneHeki12(SpaceDataKazu) - 1
            YaneKage12(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(141, SpaceDataKazu) = YaneKage12(SpaceDataKazu)
            DataTable(142, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(143, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(144, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then '不利入力の時
                DataTable(145, SpaceDataKazu) = 0.8
            Else
                ' For example, a field reading "     1.20" is stored with its leading spaces as
                ' text, while a field of nine spaces becomes the number 0.8.
                DataTable(145, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        End If

    End Sub
End Class
