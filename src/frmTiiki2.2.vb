' Parses one fixed-width record held in Bui into the shared DataTable grid, filling the next free
' wall slot in the column chosen by SpaceDataKazu. GAIHEKI first raises that column's counter in
' GKazu and copies the count and a "1" flag into fixed entries. It then uses the new count to pick
' one of twelve blocks of eight first-index entries. Each block reads the same layout of Bui: a
' 10-character text field, BuiNumber, two 2-digit numbers that are also kept in the GHekiN and
' GkageN arrays, and four 9-character fields. Callers must set Bui, BuiNumber and SpaceDataKazu
' before each call, and each call uses up one slot.
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A thirteenth or later call for the same SpaceDataKazu still raises the counter, entry 1087
    ''' and the flag. No branch matches, though, so nothing from Bui is written.
    ''' </summary>
    Public Sub GAIHEKI()

        ' The counter rises before a branch is chosen, so the first call for a column fills slot
        ' 1. Nothing here resets it, so reusing a column index without clearing GKazu carries on
        ' from the last slot filled.
        GKazu(SpaceDataKazu) = GKazu(SpaceDataKazu) + 1

        ' Entry 1087 mirrors the slot count after this call, for example 3 after the third record.
        DataTable(1087, SpaceDataKazu) = GKazu(SpaceDataKazu)

        ' Set to "1" on every call, whether a slot is filled or not.
        DataTable(1067, SpaceDataKazu) = "1"

        ' Slot n uses entries 146 + 8 × (n − 1) through 153 + 8 × (n − 1) for n from 1 to 10, so
        ' slot 1 takes 146 to 153 and slot 10 takes 218 to 225.
        If GKazu(SpaceDataKazu) = 1 Then 'ÇO       
            ' Mid positions are 1-based. No branch ever reads characters 11–12 or 17 of Bui.
            DataTable(146, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(147, SpaceDataKazu) = BuiNumber
            ' Val reads the leading digits of the 2-character field at position 13 and gives 0 for
            ' blanks, so "05" yields 5 and "  " yields 0. The array keeps the value as read.
            GHeki1(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' The table gets the value one lower, so "05" is stored as 4 and a blank field as -1.
            ' Code reading both GHeki1 and entry 148 sees values that differ by one.
            DataTable(148, SpaceDataKazu) = GHeki1(SpaceDataKazu) - 1
            ' Unlike the field before it, this number goes unchanged into both Gkage1 and entry
            ' 149.
            Gkage1(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(149, SpaceDataKazu) = Gkage1(SpaceDataKazu)
            ' The 9-character fields at positions 18, 27 and 36 are copied as raw text, with no
            ' trimming or conversion.
            DataTable(150, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(151, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(152, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' A field of spaces only counts as blank and gets 0.8, also when Bui ends before
            ' position 53 and Mid returns a shorter or empty string.
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(153, SpaceDataKazu) = 0.8
            Else
                ' A non-blank fourth field is stored as its raw 9-character text, padding
                ' included, while the blank case stores the number 0.8.
                DataTable(153, SpaceDataKazu) = Mid(Bui, 45, 9)
            End If
        ElseIf GKazu(SpaceDataKazu) = 2 Then 'ÇQ
            ' Slot 2 repeats slot 1's parsing eight entries further on, at 154 to 161, with its
            ' own GHeki2 and Gkage2 arrays.
            DataTable(154, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(155, SpaceDataKazu) = BuiNumber
            GHeki2(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(156, SpaceDataKazu) = GHeki2(SpaceDataKazu) - 1
            Gkage2(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(157, SpaceDataKazu) = Gkage2(SpaceDataKazu)
            DataTable(158, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(159, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(160, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(161, SpaceDataKazu) = 0.8
            Else
                DataTable(161, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 3 Then 'ÇR
            DataTable(162, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(163, SpaceDataKazu) = BuiNumber
            GHeki3(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(164, SpaceDataKazu) = GHeki3(SpaceDataKazu) - 1
            Gkage3(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(165, SpaceDataKazu) = Gkage3(SpaceDataKazu)
            DataTable(166, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(167, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(168, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(169, SpaceDataKazu) = 0.8
            Else
                DataTable(169, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 4 Then 'ÇS
            DataTable(170, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(171, SpaceDataKazu) = BuiNumber
            GHeki4(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(172, SpaceDataKazu) = GHeki4(SpaceDataKazu) - 1
            Gkage4(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(173, SpaceDataKazu) = Gkage4(SpaceDataKazu)
            DataTable(174, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(175, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(176, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(177, SpaceDataKazu) = 0.8
            Else
                DataTable(177, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 5 Then 'ÇT
            ' Slot 5 uses entries 178 to 185. Every branch reads the same Bui layout, so a change
            ' to the record format must be made in all twelve.
            DataTable(178, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(179, SpaceDataKazu) = BuiNumber
            GHeki5(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(180, SpaceDataKazu) = GHeki5(SpaceDataKazu) - 1
            Gkage5(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(181, SpaceDataKazu) = Gkage5(SpaceDataKazu)
            DataTable(182, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(183, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(184, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(185, SpaceDataKazu) = 0.8
            Else
                DataTable(185, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 6 Then 'ÇU
            DataTable(186, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(187, SpaceDataKazu) = BuiNumber
            GHeki6(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(188, SpaceDataKazu) = GHeki6(SpaceDataKazu) - 1
            Gkage6(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(189, SpaceDataKazu) = Gkage6(SpaceDataKazu)
            DataTable(190, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(191, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(192, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(193, SpaceDataKazu) = 0.8
            Else
                DataTable(193, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 7 Then 'ÇV
            DataTable(194, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(195, SpaceDataKazu) = BuiNumber
            GHeki7(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(196, SpaceDataKazu) = GHeki7(SpaceDataKazu) - 1
            Gkage7(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(197, SpaceDataKazu) = Gkage7(SpaceDataKazu)
            DataTable(198, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(199, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(200, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(201, SpaceDataKazu) = 0.8
            Else
                DataTable(201, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 8 Then 'ÇW
            DataTable(202, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(203, SpaceDataKazu) = BuiNumber
            GHeki8(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(204, SpaceDataKazu) = GHeki8(SpaceDataKazu) - 1
            Gkage8(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(205, SpaceDataKazu) = Gkage8(SpaceDataKazu)
            DataTable(206, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(207, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(208, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(209, SpaceDataKazu) = 0.8
            Else
                DataTable(209, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 9 Then 'ÇX
            DataTable(210, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(211, SpaceDataKazu) = BuiNumber
            GHeki9(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(212, SpaceDataKazu) = GHeki9(SpaceDataKazu) - 1
            Gkage9(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(213, SpaceDataKazu) = Gkage9(SpaceDataKazu)
            DataTable(214, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(215, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(216, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(217, SpaceDataKazu) = 0.8
            Else
                DataTable(217, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 10 Then 'ÇPÅO
            ' Slot 10, at 218 to 225, is the last block in the run that starts at 146. The next
            ' slot does not continue at 226.
            DataTable(218, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(219, SpaceDataKazu) = BuiNumber
            GHeki10(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(220, SpaceDataKazu) = GHeki10(SpaceDataKazu) - 1
            Gkage10(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(221, SpaceDataKazu) = Gkage10(SpaceDataKazu)
            DataTable(222, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(223, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(224, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(225, SpaceDataKazu) = 0.8
            Else
                DataTable(225, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 11 Then 'ÇPÇP
            ' Slots 11 and 12 use a separate run starting at entry 1144 with the same eight-entry
            ' pattern: slot 11 takes 1144 to 1151 and slot 12 takes 1152 to 1159.
            DataTable(1144, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1145, SpaceDataKazu) = BuiNumber
            GHeki11(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(1146, SpaceDataKazu) = GHeki11(SpaceDataKazu) - 1
            Gkage11(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1147, SpaceDataKazu) = Gkage11(SpaceDataKazu)
            DataTable(1148, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1149, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1150, SpaceDataKazu) = Mid(Bui, 36, 9)
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(1151, SpaceDataKazu) = 0.8
            Else
                DataTable(1151, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        ElseIf GKazu(SpaceDataKazu) = 12 Then 'ÇPÇQ
            DataTable(1152, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1153, SpaceDataKazu) = BuiNumber
            GHeki12(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' As in every slot, the table holds the GHeki12 value minus one.
            DataTable(1154, SpaceDataKazu) = GHeki12(SpaceDataKazu) - 1
            Gkage12(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1155, SpaceDataKazu) = Gkage12(SpaceDataKazu)
            DataTable(1156, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1157, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1158, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' This is the same blank test as in the other slots. Entry 1159 is the highest index
            ' any branch writes.
            If Trim(Mid(Bui, 45, 9)) = "" Then 'ÉeÉXÉg
                DataTable(1159, SpaceDataKazu) = 0.8
            Else
                DataTable(1159, SpaceDataKazu) = Mid(Bui, 45, 9)

            End If
        End If

    End Sub

End Class
