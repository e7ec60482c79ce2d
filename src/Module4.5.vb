' Reads paired Situgai and Situnai values from already-open file number 1 into both arrays,
' starting at index 1.
Option Strict Off
Option Explicit On

Partial Module Module4
	Sub HirakuIso17()
		
		Dim k As Integer
		' When maxrec is Nothing, only one pair is read into index 1.
		If IsNothing(maxrec) Then
			For k = 1 To 1
				
				Input(1, Situgai(k))
				
				Input(1, Situnai(k))
				
			Next 
		Else
			Dim Label10Max As Integer = maxrec
			For k = 1 To Label10Max
				
				Input(1, Situgai(k))
				
				Input(1, Situnai(k))
				
			Next 
		End If
		
	End Sub
End Module
