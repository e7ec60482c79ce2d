' Shares the Kage table and the K and HG arrays, read through Target and R.
Option Strict Off
Option Explicit On
Module Module9
	Public Target As Short
	Public Max As Object, R As Short
	Public Kage(13, 20) As Object
	Public K(20), HG(20) As Object
	Public KageCHG(13, 20) As Object
	Public HGCHG(20) As Object
End Module
