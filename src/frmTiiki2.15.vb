' Parses one fixed-column text record in Bui into the next free group of 11 DataTable rows for the
' column chosen by SpaceDataKazu, and also copies some of its values into arrays numbered 1 to 12.
' GlassKazu counts records per column, and the count after incrementing picks the target group.
' Counts 1 to 8 use rows 316 to 403 and counts 9 to 12 use rows 1178 to 1221. Before each call the
' caller must set Bui, BuiNumber and SpaceDataKazu. Nothing here resets the counter, so repeated
' calls for one column fill successive groups in order.
Partial Friend Class frmTiiki2
    Inherits Form

    ''' <summary>
    ''' Returns nothing and works only through shared state. It reads Bui, BuiNumber and
    ''' SpaceDataKazu, and writes GlassKazu, DataTable and the GlassN, GlasskageN, DOTIndexN,
    ''' DCTIndexN, EOTIndexN and ECTIndexN arrays for the N equal to the new count. Earlier groups
    ''' are never cleared or rewritten.
    ''' </summary>
    Public Sub GLASS()
        ' The count rises on every call, even past 12. A column starting at 0 gets group 1 on its
        ' first call. From the thirteenth call on, no branch matches, so only this counter and
        ' rows 1089 and 1069 change.
        GlassKazu(SpaceDataKazu) = GlassKazu(SpaceDataKazu) + 1
        ' Row 1089 mirrors the updated count, so after three calls for a column it holds 3.
        DataTable(1089, SpaceDataKazu) = GlassKazu(SpaceDataKazu)
        ' Row 1069 is set to "1" on every call, whichever branch runs and even when none does.
        DataTable(1069, SpaceDataKazu) = "1"
        If GlassKazu(SpaceDataKazu) = 1 Then
            ' Group 1 occupies rows 316 to 326. Record columns 1-10, 13-14, 15-16 and then seven
            ' 9-character fields from 18 to 80 are read, so columns 11, 12 and 17 are never looked
            ' at. Every other group uses the same column layout.
            DataTable(316, SpaceDataKazu) = Mid(Bui, 1, 10)
            ' This row takes BuiNumber from shared state rather than from the record text, so it
            ' must be set to match Bui before the call.
            DataTable(317, SpaceDataKazu) = BuiNumber
            ' Val reads leading digits and stops at the first character it can't use, so "03"
            ' gives 3. Blank or non-numeric text gives 0. Glass1 keeps this unadjusted value.
            Glass1(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' The table copy is one less than the array value: "03" is stored as 2, and a blank
            ' field is stored as -1.
            DataTable(318, SpaceDataKazu) = Glass1(SpaceDataKazu) - 1
            ' Columns 15-16 go through Val like columns 13-14, but the result is stored unchanged
            ' both in Glasskage1 and in row 319.
            Glasskage1(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(319, SpaceDataKazu) = Glasskage1(SpaceDataKazu)
            ' Fields at 18-26, 27-35 and 36-44 are kept as raw 9-character text, spaces included,
            ' and are not converted here.
            DataTable(320, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(321, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(322, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Columns 45-53 are stored as raw text in row 323 and also parsed into DOTIndex1 just
            ' below.
            DataTable(323, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' A field of spaces only counts as absent and gives -1, also when the record ends
            ' before column 53 and Mid returns a shorter or empty string. The same applies to the
            ' fields at columns 54, 63 and 72.
            If Trim(DataTable(323, SpaceDataKazu)) = "" Then
                DOTIndex1(SpaceDataKazu) = -1
            Else
                ' Adds one to the parsed field: "       12" becomes 13 and "0" becomes 1.
                ' Non-blank text that isn't numeric, such as "X", also gives Val 0 and so 1, so it
                ' can't be told apart from "0".
                DOTIndex1(SpaceDataKazu) = Val(DataTable(323, SpaceDataKazu)) + 1
            End If
            ' Columns 54-62 go to row 324 as text and feed DCTIndex1 with the same blank to -1,
            ' else Val plus 1 rule.
            DataTable(324, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(324, SpaceDataKazu)) = "" Then
                DCTIndex1(SpaceDataKazu) = -1
            Else
                DCTIndex1(SpaceDataKazu) = Val(DataTable(324, SpaceDataKazu)) + 1
            End If
            ' Columns 63-71 go to row 325 and feed EOTIndex1.
            DataTable(325, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(325, SpaceDataKazu)) = "" Then
                EOTIndex1(SpaceDataKazu) = -1
            Else
                EOTIndex1(SpaceDataKazu) = Val(DataTable(325, SpaceDataKazu)) + 1
            End If
            ' Columns 72-80 are the last field read, so a record of 80 characters supplies every
            ' field. A longer record has its extra characters ignored.
            DataTable(326, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(326, SpaceDataKazu)) = "" Then
                ECTIndex1(SpaceDataKazu) = -1
            Else
                ECTIndex1(SpaceDataKazu) = Val(DataTable(326, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 2 Then
            ' Group 2 starts 11 rows after group 1. For a count k from 1 to 8, the first row is
            ' 316 + 11 × (k − 1), so k = 2 gives 327 and the group runs to 337.
            DataTable(327, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(328, SpaceDataKazu) = BuiNumber
            ' Glass2 holds the raw value from columns 13-14, and row 329 holds that value minus 1,
            ' exactly as in group 1.
            Glass2(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(329, SpaceDataKazu) = Glass2(SpaceDataKazu) - 1
            Glasskage2(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(330, SpaceDataKazu) = Glasskage2(SpaceDataKazu)
            DataTable(331, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(332, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(333, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(334, SpaceDataKazu) = Mid(Bui, 45, 9)
            ' Group 2 applies the same blank check to row 334 as group 1 does to row 323, so
            ' DOTIndex2 is -1 for spaces and Val plus 1 otherwise.
            If Trim(DataTable(334, SpaceDataKazu)) = "" Then
                DOTIndex2(SpaceDataKazu) = -1
            Else
                DOTIndex2(SpaceDataKazu) = Val(DataTable(334, SpaceDataKazu)) + 1
            End If
            DataTable(335, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(335, SpaceDataKazu)) = "" Then
                DCTIndex2(SpaceDataKazu) = -1
            Else
                DCTIndex2(SpaceDataKazu) = Val(DataTable(335, SpaceDataKazu)) + 1
            End If
            DataTable(336, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(336, SpaceDataKazu)) = "" Then
                EOTIndex2(SpaceDataKazu) = -1
            Else
                EOTIndex2(SpaceDataKazu) = Val(DataTable(336, SpaceDataKazu)) + 1
            End If
            DataTable(337, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(337, SpaceDataKazu)) = "" Then
                ECTIndex2(SpaceDataKazu) = -1
            Else
                ECTIndex2(SpaceDataKazu) = Val(DataTable(337, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 3 Then
            ' Group 3 covers rows 338 to 348, because 316 + 11 × 2 = 338. Its values go to the
            ' arrays suffixed 3.
            DataTable(338, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(339, SpaceDataKazu) = BuiNumber
            Glass3(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' Row 340 holds Glass3 minus 1, so "10" in columns 13-14 gives Glass3 = 10 and row 340
            ' = 9.
            DataTable(340, SpaceDataKazu) = Glass3(SpaceDataKazu) - 1
            Glasskage3(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(341, SpaceDataKazu) = Glasskage3(SpaceDataKazu)
            DataTable(342, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(343, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(344, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 345 keeps the text at columns 45-53, and DOTIndex3 below is derived from it.
            DataTable(345, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(345, SpaceDataKazu)) = "" Then
                DOTIndex3(SpaceDataKazu) = -1
            Else
                DOTIndex3(SpaceDataKazu) = Val(DataTable(345, SpaceDataKazu)) + 1
            End If
            DataTable(346, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(346, SpaceDataKazu)) = "" Then
                DCTIndex3(SpaceDataKazu) = -1
            Else
                DCTIndex3(SpaceDataKazu) = Val(DataTable(346, SpaceDataKazu)) + 1
            End If
            DataTable(347, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(347, SpaceDataKazu)) = "" Then
                EOTIndex3(SpaceDataKazu) = -1
            Else
                EOTIndex3(SpaceDataKazu) = Val(DataTable(347, SpaceDataKazu)) + 1
            End If
            DataTable(348, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(348, SpaceDataKazu)) = "" Then
                ECTIndex3(SpaceDataKazu) = -1
            Else
                ECTIndex3(SpaceDataKazu) = Val(DataTable(348, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 4 Then
            ' Group 4 covers rows 349 to 359 (316 + 33), written on the fourth call for this
            ' column.
            DataTable(349, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(350, SpaceDataKazu) = BuiNumber
            Glass4(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' Glass4 stays unadjusted while row 351 stores it minus 1.
            DataTable(351, SpaceDataKazu) = Glass4(SpaceDataKazu) - 1
            Glasskage4(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(352, SpaceDataKazu) = Glasskage4(SpaceDataKazu)
            DataTable(353, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(354, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(355, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(356, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(356, SpaceDataKazu)) = "" Then
                DOTIndex4(SpaceDataKazu) = -1
            Else
                DOTIndex4(SpaceDataKazu) = Val(DataTable(356, SpaceDataKazu)) + 1
            End If
            DataTable(357, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(357, SpaceDataKazu)) = "" Then
                DCTIndex4(SpaceDataKazu) = -1
            Else
                DCTIndex4(SpaceDataKazu) = Val(DataTable(357, SpaceDataKazu)) + 1
            End If
            DataTable(358, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(358, SpaceDataKazu)) = "" Then
                EOTIndex4(SpaceDataKazu) = -1
            Else
                EOTIndex4(SpaceDataKazu) = Val(DataTable(358, SpaceDataKazu)) + 1
            End If
            ' Columns 72-80 of a fourth record go to row 359, the last row of this group, and
            ' produce ECTIndex4.
            DataTable(359, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(359, SpaceDataKazu)) = "" Then
                ECTIndex4(SpaceDataKazu) = -1
            Else
                ECTIndex4(SpaceDataKazu) = Val(DataTable(359, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 5 Then
            ' Group 5 covers rows 360 to 370 (316 + 44).
            DataTable(360, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(361, SpaceDataKazu) = BuiNumber
            Glass5(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' The offset by one applies here too: row 362 gets Glass5 minus 1.
            DataTable(362, SpaceDataKazu) = Glass5(SpaceDataKazu) - 1
            Glasskage5(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(363, SpaceDataKazu) = Glasskage5(SpaceDataKazu)
            DataTable(364, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(365, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(366, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(367, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(367, SpaceDataKazu)) = "" Then
                DOTIndex5(SpaceDataKazu) = -1
            Else
                DOTIndex5(SpaceDataKazu) = Val(DataTable(367, SpaceDataKazu)) + 1
            End If
            DataTable(368, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(368, SpaceDataKazu)) = "" Then
                DCTIndex5(SpaceDataKazu) = -1
            Else
                DCTIndex5(SpaceDataKazu) = Val(DataTable(368, SpaceDataKazu)) + 1
            End If
            DataTable(369, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(369, SpaceDataKazu)) = "" Then
                EOTIndex5(SpaceDataKazu) = -1
            Else
                EOTIndex5(SpaceDataKazu) = Val(DataTable(369, SpaceDataKazu)) + 1
            End If
            DataTable(370, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(370, SpaceDataKazu)) = "" Then
                ECTIndex5(SpaceDataKazu) = -1
            Else
                ECTIndex5(SpaceDataKazu) = Val(DataTable(370, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 6 Then
            ' Group 6 covers rows 371 to 381 (316 + 55).
            DataTable(371, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(372, SpaceDataKazu) = BuiNumber
            Glass6(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(373, SpaceDataKazu) = Glass6(SpaceDataKazu) - 1
            Glasskage6(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(374, SpaceDataKazu) = Glasskage6(SpaceDataKazu)
            ' The three text-only fields of the sixth record go to rows 375, 376 and 377.
            DataTable(375, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(376, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(377, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(378, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(378, SpaceDataKazu)) = "" Then
                DOTIndex6(SpaceDataKazu) = -1
            Else
                DOTIndex6(SpaceDataKazu) = Val(DataTable(378, SpaceDataKazu)) + 1
            End If
            DataTable(379, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(379, SpaceDataKazu)) = "" Then
                DCTIndex6(SpaceDataKazu) = -1
            Else
                DCTIndex6(SpaceDataKazu) = Val(DataTable(379, SpaceDataKazu)) + 1
            End If
            DataTable(380, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(380, SpaceDataKazu)) = "" Then
                EOTIndex6(SpaceDataKazu) = -1
            Else
                EOTIndex6(SpaceDataKazu) = Val(DataTable(380, SpaceDataKazu)) + 1
            End If
            DataTable(381, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(381, SpaceDataKazu)) = "" Then
                ECTIndex6(SpaceDataKazu) = -1
            Else
                ECTIndex6(SpaceDataKazu) = Val(DataTable(381, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 7 Then
            ' Group 7 covers rows 382 to 392 (316 + 66).
            DataTable(382, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(383, SpaceDataKazu) = BuiNumber
            Glass7(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(384, SpaceDataKazu) = Glass7(SpaceDataKazu) - 1
            Glasskage7(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(385, SpaceDataKazu) = Glasskage7(SpaceDataKazu)
            DataTable(386, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(387, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(388, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 389 holds the field at 45-53 as text. A blank field there sets DOTIndex7 to -1.
            DataTable(389, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(389, SpaceDataKazu)) = "" Then
                DOTIndex7(SpaceDataKazu) = -1
            Else
                DOTIndex7(SpaceDataKazu) = Val(DataTable(389, SpaceDataKazu)) + 1
            End If
            DataTable(390, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(390, SpaceDataKazu)) = "" Then
                DCTIndex7(SpaceDataKazu) = -1
            Else
                DCTIndex7(SpaceDataKazu) = Val(DataTable(390, SpaceDataKazu)) + 1
            End If
            DataTable(391, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(391, SpaceDataKazu)) = "" Then
                EOTIndex7(SpaceDataKazu) = -1
            Else
                EOTIndex7(SpaceDataKazu) = Val(DataTable(391, SpaceDataKazu)) + 1
            End If
            DataTable(392, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(392, SpaceDataKazu)) = "" Then
                ECTIndex7(SpaceDataKazu) = -1
            Else
                ECTIndex7(SpaceDataKazu) = Val(DataTable(392, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 8 Then
            ' Group 8 covers rows 393 to 403 (316 + 77), the last group in the first run of rows.
            DataTable(393, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(394, SpaceDataKazu) = BuiNumber
            Glass8(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(395, SpaceDataKazu) = Glass8(SpaceDataKazu) - 1
            Glasskage8(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(396, SpaceDataKazu) = Glasskage8(SpaceDataKazu)
            DataTable(397, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(398, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(399, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 400 takes columns 45-53 of the eighth record, which feed DOTIndex8.
            DataTable(400, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(400, SpaceDataKazu)) = "" Then
                DOTIndex8(SpaceDataKazu) = -1
            Else
                DOTIndex8(SpaceDataKazu) = Val(DataTable(400, SpaceDataKazu)) + 1
            End If
            DataTable(401, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(401, SpaceDataKazu)) = "" Then
                DCTIndex8(SpaceDataKazu) = -1
            Else
                DCTIndex8(SpaceDataKazu) = Val(DataTable(401, SpaceDataKazu)) + 1
            End If
            DataTable(402, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(402, SpaceDataKazu)) = "" Then
                EOTIndex8(SpaceDataKazu) = -1
            Else
                EOTIndex8(SpaceDataKazu) = Val(DataTable(402, SpaceDataKazu)) + 1
            End If
            DataTable(403, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(403, SpaceDataKazu)) = "" Then
                ECTIndex8(SpaceDataKazu) = -1
            Else
                ECTIndex8(SpaceDataKazu) = Val(DataTable(403, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 9 Then
            ' From the ninth record on, the rows jump to a second run starting at 1178. For k from
            ' 9 to 12, the first row is 1178 + 11 × (k − 9), so this group covers 1178 to 1188.
            ' Row 1089 lies outside both runs and is not touched by any group.
            DataTable(1178, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1179, SpaceDataKazu) = BuiNumber
            Glass9(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            ' Row 1180 holds Glass9 minus 1, following the same rule as rows 318 onward.
            DataTable(1180, SpaceDataKazu) = Glass9(SpaceDataKazu) - 1
            Glasskage9(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1181, SpaceDataKazu) = Glasskage9(SpaceDataKazu)
            DataTable(1182, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1183, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1184, SpaceDataKazu) = Mid(Bui, 36, 9)
            DataTable(1185, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1185, SpaceDataKazu)) = "" Then
                DOTIndex9(SpaceDataKazu) = -1
            Else
                DOTIndex9(SpaceDataKazu) = Val(DataTable(1185, SpaceDataKazu)) + 1
            End If
            DataTable(1186, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1186, SpaceDataKazu)) = "" Then
                DCTIndex9(SpaceDataKazu) = -1
            Else
                DCTIndex9(SpaceDataKazu) = Val(DataTable(1186, SpaceDataKazu)) + 1
            End If
            DataTable(1187, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1187, SpaceDataKazu)) = "" Then
                EOTIndex9(SpaceDataKazu) = -1
            Else
                EOTIndex9(SpaceDataKazu) = Val(DataTable(1187, SpaceDataKazu)) + 1
            End If
            DataTable(1188, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1188, SpaceDataKazu)) = "" Then
                ECTIndex9(SpaceDataKazu) = -1
            Else
                ECTIndex9(SpaceDataKazu) = Val(DataTable(1188, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 10 Then
            ' Group 10 covers rows 1189 to 1199 (1178 + 11).
            DataTable(1189, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1190, SpaceDataKazu) = BuiNumber
            Glass10(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(1191, SpaceDataKazu) = Glass10(SpaceDataKazu) - 1
            Glasskage10(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1192, SpaceDataKazu) = Glasskage10(SpaceDataKazu)
            DataTable(1193, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1194, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1195, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 1196 stores columns 45-53, and DOTIndex10 is -1 if they are all spaces.
            DataTable(1196, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1196, SpaceDataKazu)) = "" Then
                DOTIndex10(SpaceDataKazu) = -1
            Else
                DOTIndex10(SpaceDataKazu) = Val(DataTable(1196, SpaceDataKazu)) + 1
            End If
            DataTable(1197, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1197, SpaceDataKazu)) = "" Then
                DCTIndex10(SpaceDataKazu) = -1
            Else
                DCTIndex10(SpaceDataKazu) = Val(DataTable(1197, SpaceDataKazu)) + 1
            End If
            DataTable(1198, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1198, SpaceDataKazu)) = "" Then
                EOTIndex10(SpaceDataKazu) = -1
            Else
                EOTIndex10(SpaceDataKazu) = Val(DataTable(1198, SpaceDataKazu)) + 1
            End If
            DataTable(1199, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1199, SpaceDataKazu)) = "" Then
                ECTIndex10(SpaceDataKazu) = -1
            Else
                ECTIndex10(SpaceDataKazu) = Val(DataTable(1199, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 11 Then
            ' Group 11 covers rows 1200 to 1210 (1178 + 22).
            DataTable(1200, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1201, SpaceDataKazu) = BuiNumber
            Glass11(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(1202, SpaceDataKazu) = Glass11(SpaceDataKazu) - 1
            Glasskage11(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1203, SpaceDataKazu) = Glasskage11(SpaceDataKazu)
            DataTable(1204, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1205, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1206, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 1207 keeps columns 45-53 of the eleventh record as text for DOTIndex11.
            DataTable(1207, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1207, SpaceDataKazu)) = "" Then
                DOTIndex11(SpaceDataKazu) = -1
            Else
                DOTIndex11(SpaceDataKazu) = Val(DataTable(1207, SpaceDataKazu)) + 1
            End If
            DataTable(1208, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1208, SpaceDataKazu)) = "" Then
                DCTIndex11(SpaceDataKazu) = -1
            Else
                DCTIndex11(SpaceDataKazu) = Val(DataTable(1208, SpaceDataKazu)) + 1
            End If
            DataTable(1209, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1209, SpaceDataKazu)) = "" Then
                EOTIndex11(SpaceDataKazu) = -1
            Else
                EOTIndex11(SpaceDataKazu) = Val(DataTable(1209, SpaceDataKazu)) + 1
            End If
            DataTable(1210, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1210, SpaceDataKazu)) = "" Then
                ECTIndex11(SpaceDataKazu) = -1
            Else
                ECTIndex11(SpaceDataKazu) = Val(DataTable(1210, SpaceDataKazu)) + 1
            End If
        ElseIf GlassKazu(SpaceDataKazu) = 12 Then
            ' Group 12 covers rows 1211 to 1221 (1178 + 33) and is the last group. A thirteenth or
            ' later record for the same column leaves every group and array unchanged.
            DataTable(1211, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1212, SpaceDataKazu) = BuiNumber
            Glass12(SpaceDataKazu) = Val(Mid(Bui, 13, 2))
            DataTable(1213, SpaceDataKazu) = Glass12(SpaceDataKazu) - 1
            Glasskage12(SpaceDataKazu) = Val(Mid(Bui, 15, 2))
            DataTable(1214, SpaceDataKazu) = Glasskage12(SpaceDataKazu)
            DataTable(1215, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1216, SpaceDataKazu) = Mid(Bui, 27, 9)
            DataTable(1217, SpaceDataKazu) = Mid(Bui, 36, 9)
            ' Row 1218 keeps the text at columns 45-53, which DOTIndex12 is computed from below.
            DataTable(1218, SpaceDataKazu) = Mid(Bui, 45, 9)
            If Trim(DataTable(1218, SpaceDataKazu)) = "" Then
                DOTIndex12(SpaceDataKazu) = -1
            Else
                DOTIndex12(SpaceDataKazu) = Val(DataTable(1218, SpaceDataKazu)) + 1
            End If
            DataTable(1219, SpaceDataKazu) = Mid(Bui, 54, 9)
            If Trim(DataTable(1219, SpaceDataKazu)) = "" Then
                DCTIndex12(SpaceDataKazu) = -1
            Else
                DCTIndex12(SpaceDataKazu) = Val(DataTable(1219, SpaceDataKazu)) + 1
            End If
            DataTable(1220, SpaceDataKazu) = Mid(Bui, 63, 9)
            If Trim(DataTable(1220, SpaceDataKazu)) = "" Then
                EOTIndex12(SpaceDataKazu) = -1
            Else
                EOTIndex12(SpaceDataKazu) = Val(DataTable(1220, SpaceDataKazu)) + 1
            End If
            ' Columns 72-80 of the twelfth record fill row 1221, the highest DataTable row this
            ' method writes.
            DataTable(1221, SpaceDataKazu) = Mid(Bui, 72, 9)
            If Trim(DataTable(1221, SpaceDataKazu)) = "" Then
                ECTIndex12(SpaceDataKazu) = -1
            Else
                ECTIndex12(SpaceDataKazu) = Val(DataTable(1221, SpaceDataKazu)) + 1
            End If
        End If
    End Sub

End Class
