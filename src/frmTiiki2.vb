' Doma adds one entry to the record at index oldfilechange.SpaceDataKazu and stores the fields cut
' from the fixed-position string oldfilechange.Bui into that record's DataTable column. The
' running count lives in oldfilechange.DomaKazu and is mirrored into DataTable row 1094, so calls
' for the same record fill slots 1 to 4 in order.
Option Strict Off
Option Explicit On
Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
	Public Sub Doma()
        ' The count rises before the branch, so the first call fills slot 1. Counts above 4 still
        ' update rows 1094 and 1074 but store no slot fields.
        oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) = oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) + 1
		DataTable(1094, oldfilechange.SpaceDataKazu) = oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu)
		DataTable(1074, oldfilechange.SpaceDataKazu) = "1"
        ' Slot n uses the four rows starting at 564 + 4*(n-1). Those rows hold Bui characters
        ' 1–10, BuiNumber, the two digits at position 13 minus one, and nine characters from
        ' position 18.
        If oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) = 1 Then
			DataTable(564, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
			DataTable(565, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
			' Val yields 0 for blank or non-numeric text. So "05" at position 13 stores 5 here and
			' 4 in row 566, while blanks store -1.
			DomaHeki1(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
			DataTable(566, oldfilechange.SpaceDataKazu) = DomaHeki1(oldfilechange.SpaceDataKazu) - 1
			DataTable(567, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) = 2 Then 
			DataTable(568, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
			DataTable(569, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
			DomaHeki2(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
			DataTable(570, oldfilechange.SpaceDataKazu) = DomaHeki2(oldfilechange.SpaceDataKazu) - 1
			DataTable(571, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) = 3 Then 
			DataTable(572, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
			DataTable(573, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
			DomaHeki3(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
			DataTable(574, oldfilechange.SpaceDataKazu) = DomaHeki3(oldfilechange.SpaceDataKazu) - 1
			DataTable(575, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
        ElseIf oldfilechange.DomaKazu(oldfilechange.SpaceDataKazu) = 4 Then 
			DataTable(576, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 1, 10)
			DataTable(577, oldfilechange.SpaceDataKazu) = oldfilechange.BuiNumber
			DomaHeki4(oldfilechange.SpaceDataKazu) = Val(Mid(oldfilechange.Bui, 13, 2))
			DataTable(578, oldfilechange.SpaceDataKazu) = DomaHeki4(oldfilechange.SpaceDataKazu) - 1
			DataTable(579, oldfilechange.SpaceDataKazu) = Mid(oldfilechange.Bui, 18, 9)
		End If
	End Sub
End Class
