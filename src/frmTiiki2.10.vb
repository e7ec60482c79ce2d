' Records repeated entries for the slot chosen by SpaceDataKazu into the shared DataTable array,
' keeping a running count per slot in UMajiKazu. Each call to UMaji bumps that slot's count and
' uses the new count to pick one of twelve fixed groups of five DataTable entries. It fills the
' group from the current Bui text and BuiNumber. Bui, BuiNumber, SpaceDataKazu, UMajiKazu and
' DataTable are all set up outside this method, so Bui and BuiNumber need to hold the record for
' this call before it is made.
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The count is taken after the increment, so the first call for a slot fills group 1 and the
    ''' twelfth fills group 12. Counts above 12 still update entries 1097 and 1077 but write no
    ''' group, so further records for that slot are dropped. Nothing here resets the count.
    ''' </summary>
    Sub UMaji()
        ' The increment comes before every other step because both the stored count and the branch
        ' below depend on the new value.
        UMajiKazu(SpaceDataKazu) = UMajiKazu(SpaceDataKazu) + 1
        ' Keeps a copy of the running count in the slot's own DataTable column, so code reading
        ' DataTable can see how many groups are in use.
        DataTable(1097, SpaceDataKazu) = UMajiKazu(SpaceDataKazu)
        ' Set to "1" on every call, whether or not a group is written below.
        DataTable(1077, SpaceDataKazu) = "1"
        ' Groups 1 to 4 use entries 620 to 639, five per group, so group n starts at 620 + 5 × (n
        ' − 1).
        If UMajiKazu(SpaceDataKazu) = 1 Then
            ' Mid counts from 1, so this takes characters 1 to 10 of Bui. A shorter Bui gives
            ' fewer characters rather than an error.
            DataTable(620, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(621, SpaceDataKazu) = BuiNumber
            ' Character 17 of Bui is treated as one hexadecimal digit and stored as decimal text.
            ' "C" becomes "12", while "7" is stored as "7". Any other character, or an empty
            ' result when Bui is shorter than 17, is copied unchanged.
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(622, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(622, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(622, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(622, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(622, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(622, SpaceDataKazu) = "15"
                Case Else
                    DataTable(622, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            ' Characters 18 to 26 of Bui. If Bui ends before character 18, Mid returns an empty
            ' string.
            DataTable(623, SpaceDataKazu) = Mid(Bui, 18, 9)
            ' Characters 72 to 80 of Bui. The span in between is not stored by this method.
            DataTable(624, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 2 Then
            DataTable(625, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(626, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(627, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(627, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(627, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(627, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(627, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(627, SpaceDataKazu) = "15"
                Case Else
                    DataTable(627, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(628, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(629, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 3 Then
            DataTable(630, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(631, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(632, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(632, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(632, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(632, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(632, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(632, SpaceDataKazu) = "15"
                Case Else
                    DataTable(632, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(633, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(634, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 4 Then
            DataTable(635, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(636, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(637, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(637, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(637, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(637, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(637, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(637, SpaceDataKazu) = "15"
                Case Else
                    DataTable(637, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(638, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(639, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 5 Then
            DataTable(1262, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1263, SpaceDataKazu) = BuiNumber
            ' Same digit conversion as the other groups, written to the third entry of group 5.
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1264, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1264, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1264, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1264, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1264, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1264, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1264, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1265, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1266, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 6 Then
            DataTable(1267, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1268, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1269, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1269, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1269, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1269, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1269, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1269, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1269, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1270, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1271, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 7 Then
            DataTable(1272, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1273, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1274, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1274, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1274, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1274, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1274, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1274, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1274, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1275, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1276, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 8 Then
            DataTable(1277, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1278, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1279, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1279, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1279, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1279, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1279, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1279, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1279, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1280, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1281, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 9 Then
            DataTable(1282, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1283, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1284, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1284, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1284, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1284, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1284, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1284, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1284, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1285, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1286, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 10 Then
            DataTable(1287, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1288, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1289, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1289, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1289, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1289, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1289, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1289, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1289, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1290, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1291, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 11 Then
            DataTable(1292, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1293, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1294, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1294, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1294, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1294, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1294, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1294, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1294, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1295, SpaceDataKazu) = Mid(Bui, 18, 9)
            DataTable(1296, SpaceDataKazu) = Mid(Bui, 72, 9)

        ElseIf UMajiKazu(SpaceDataKazu) = 12 Then
            DataTable(1297, SpaceDataKazu) = Mid(Bui, 1, 10)
            DataTable(1298, SpaceDataKazu) = BuiNumber
            Select Case Mid(Bui, 17, 1)
                Case "A"
                    DataTable(1299, SpaceDataKazu) = "10"
                Case "B"
                    DataTable(1299, SpaceDataKazu) = "11"
                Case "C"
                    DataTable(1299, SpaceDataKazu) = "12"
                Case "D"
                    DataTable(1299, SpaceDataKazu) = "13"
                Case "E"
                    DataTable(1299, SpaceDataKazu) = "14"
                Case "F"
                    DataTable(1299, SpaceDataKazu) = "15"
                Case Else
                    DataTable(1299, SpaceDataKazu) = Mid(Bui, 17, 1)
            End Select
            DataTable(1300, SpaceDataKazu) = Mid(Bui, 18, 9)
            ' The ninth field of the last group, characters 72 to 80 of Bui, finishes the twelfth
            ' and final group.
            DataTable(1301, SpaceDataKazu) = Mid(Bui, 72, 9)

        End If

    End Sub

End Class
