' Holds module-wide shared state: four Boolean flags, a Short index and fourteen arrays, one of
' String and thirteen of Object.
Option Strict Off
Option Explicit On

Module BlindList
	
	Public BOP1 As Boolean
	Public BOP2 As Boolean
	Public BOP3 As Boolean
	Public BOP4 As Boolean
	
	Public BlindIndex As Short
	''' <summary>
	''' Each array is declared with upper bound 100, so it has 101 slots, indices 0 to 100.
	''' </summary>
	Public BlindYoso1A(100) As String
	
	Public BlindYoso2A(100) As Object
	Public BlindYoso3A(100) As Object
	Public BlindYoso4A(100) As Object
	Public BlindYoso5A(100) As Object
	Public BlindYoso6A(100) As Object
	Public BlindYoso7A(100) As Object
	Public BlindYoso8A(100) As Object
	Public BlindYoso9A(100) As Object
	Public BlindYoso10A(100) As Object
	Public BlindYoso11A(100) As Object
	Public BlindYoso12A(100) As Object
	Public BlindYoso13A(100) As Object
	Public BlindYoso14A(100) As Object
End Module
