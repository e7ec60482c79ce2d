Option Strict Off
Option Explicit On

Partial Friend Class frmTiiki2
	Inherits System.Windows.Forms.Form
#Region "外壁データ"
	''' <summary>
	''' Reads Bui into column SpaceDataKazu, so both must be set first.
	''' </summary>
	Public Sub Gaiki()
		DataTable(1085, SpaceDataKazu) = "1" '外壁帖数
		DataTable(1059, SpaceDataKazu) = Mid(Bui, 1, 10) '番号
		DataTable(1060, SpaceDataKazu) = BuiNumber '部位
		DataTable(1061, SpaceDataKazu) = Mid(Bui, 18, 9) '正面長さ
		DataTable(1062, SpaceDataKazu) = Mid(Bui, 45, 9) '左端長さ
		' A field of spaces only, or one cut short or missing because the line ends early,
		' counts as blank.
		If Trim(DataTable(1062, SpaceDataKazu)) = "" Then
			GDSTIndex(SpaceDataKazu) = -1
		Else
			' Val skips spaces, so "        2" gives index 3.
			GDSTIndex(SpaceDataKazu) = Val(DataTable(1062, SpaceDataKazu)) + 1
		End If
		DataTable(1063, SpaceDataKazu) = Mid(Bui, 54, 9) '右端長さ
		If Trim(DataTable(1063, SpaceDataKazu)) = "" Then
			GDETIndex(SpaceDataKazu) = -1
		Else
			GDETIndex(SpaceDataKazu) = Val(DataTable(1063, SpaceDataKazu)) + 1
		End If
		DataTable(1064, SpaceDataKazu) = Mid(Bui, 63, 9) '背面長さ
		If Trim(DataTable(1064, SpaceDataKazu)) = "" Then
			GESTIndex(SpaceDataKazu) = -1
		Else
			GESTIndex(SpaceDataKazu) = Val(DataTable(1064, SpaceDataKazu)) + 1
		End If
		DataTable(1065, SpaceDataKazu) = Mid(Bui, 72, 9) '左端長さ
		If Trim(DataTable(1065, SpaceDataKazu)) = "" Then
			GEETIndex(SpaceDataKazu) = -1
		Else
			GEETIndex(SpaceDataKazu) = Val(DataTable(1065, SpaceDataKazu)) + 1
		End If
		
	End Sub
#End Region
End Class
