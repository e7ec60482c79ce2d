' Shares record indices and the KPSD table with its KPSDCHG counterpart.
Option Strict Off
Option Explicit On
Module Kaikobu
	
	Public KTargetRec As Short
	Public Kmaxrec As Object
	Public KRecord As Short
	Public KPSD(141, 50) As Object
	Public KPSDCHG(141, 50) As Object
End Module
