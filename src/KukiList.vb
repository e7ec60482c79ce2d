' Shares two lists, indices 0 to 100, and an index into them.
Option Strict Off
Option Explicit On
Module KukiList
	Public KukiYoso1(100) As String
	Public KukiYoso2(100) As Object
	Public KukiIndex As Short
End Module
