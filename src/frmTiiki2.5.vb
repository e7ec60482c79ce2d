' Kagu fills one column of DataTable, chosen by oldfilechange.SpaceDataKazu: row 1080 gets "1" and
' rows 728 to 730 get parts of oldfilechange.Bui and BuiNumber.
Partial Friend Class frmTiiki2
    Inherits System.Windows.Forms.Form

    Public Sub Kagu()

        DataTable(1080, oldfilechange.SpaceDataKazu) = "1"
        DataTable(728, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
        DataTable(729, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
        ' Mid counts from 1, so this takes characters 18 to 26 of Bui; if Bui is shorter, the
        ' result is shorter or empty.
        DataTable(730, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)

    End Sub


End Class
