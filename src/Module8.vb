' Holds program-wide shared state and no procedures: one large two-dimensional Object table, 144
' one-dimensional Object arrays of sixteen slots each (indices 0 to 15), and two Short values.
' Because these are Public members of a Module, any code in the project can read or write them by
' bare name, so their contents depend on the order in which they are assigned. Nothing in this
' module fills them, so every Object element starts as Nothing and each Short starts at 0. With
' Option Strict Off, values stored in these Object slots are late-bound and converted only where
' they are used.
Option Strict Off
Option Explicit On
Module Module8
	''' <summary>
	''' Bounds 0 to 4371 by 0 to 15 give 4372 rows of 16 columns, 4372 × 16 = 69952 Object slots.
	''' The column range matches the 0-to-15 bounds of every array below, so one table row lines up
	''' slot for slot with any of them.
	''' </summary>
	Public DataTableCHG(4371, 15) As Object ''データテーブル10
	Public BCHG As Short
	''' <summary>
	''' The CHG family has twelve numbered ON arrays and twelve numbered OFF arrays in each of three
	''' forms: plain, Sat and Sun. That makes 72 arrays, all of the same 16-slot shape.
	''' </summary>
	Public ON1CHG(15) As Object
	Public ON2CHG(15) As Object
	Public ON3CHG(15) As Object
	Public ON4CHG(15) As Object
	Public ON5CHG(15) As Object
	Public ON6CHG(15) As Object
	Public ON7CHG(15) As Object
	Public ON8CHG(15) As Object
	Public ON9CHG(15) As Object
	Public ON10CHG(15) As Object
	Public ON11CHG(15) As Object
	Public ON12CHG(15) As Object
	Public OFF1CHG(15) As Object
	Public OFF2CHG(15) As Object
	Public OFF3CHG(15) As Object
	Public OFF4CHG(15) As Object
	Public OFF5CHG(15) As Object
	Public OFF6CHG(15) As Object
	Public OFF7CHG(15) As Object
	Public OFF8CHG(15) As Object
	Public OFF9CHG(15) As Object
	Public OFF10CHG(15) As Object
	Public OFF11CHG(15) As Object
	Public OFF12CHG(15) As Object
	Public ON1SatCHG(15) As Object
	Public ON2SatCHG(15) As Object
	Public ON3SatCHG(15) As Object
	Public ON4SatCHG(15) As Object
	Public ON5SatCHG(15) As Object
	Public ON6SatCHG(15) As Object
	Public ON7SatCHG(15) As Object
	Public ON8SatCHG(15) As Object
	Public ON9SatCHG(15) As Object
	Public ON10SatCHG(15) As Object
	Public ON11SatCHG(15) As Object
	Public ON12SatCHG(15) As Object
	Public OFF1SatCHG(15) As Object
	Public OFF2SatCHG(15) As Object
	Public OFF3SatCHG(15) As Object
	Public OFF4SatCHG(15) As Object
	Public OFF5SatCHG(15) As Object
	Public OFF6SatCHG(15) As Object
	Public OFF7SatCHG(15) As Object
	Public OFF8SatCHG(15) As Object
	Public OFF9SatCHG(15) As Object
	Public OFF10SatCHG(15) As Object
	Public OFF11SatCHG(15) As Object
	Public OFF12SatCHG(15) As Object
	Public ON1SunCHG(15) As Object
	Public ON2SunCHG(15) As Object
	Public ON3SunCHG(15) As Object
	Public ON4SunCHG(15) As Object
	Public ON5SunCHG(15) As Object
	Public ON6SunCHG(15) As Object
	Public ON7SunCHG(15) As Object
	Public ON8SunCHG(15) As Object
	Public ON9SunCHG(15) As Object
	Public ON10SunCHG(15) As Object
	Public ON11SunCHG(15) As Object
	Public ON12SunCHG(15) As Object
	Public OFF1SunCHG(15) As Object
	Public OFF2SunCHG(15) As Object
	Public OFF3SunCHG(15) As Object
	Public OFF4SunCHG(15) As Object
	Public OFF5SunCHG(15) As Object
	Public OFF6SunCHG(15) As Object
	Public OFF7SunCHG(15) As Object
	Public OFF8SunCHG(15) As Object
	Public OFF9SunCHG(15) As Object
	Public OFF10SunCHG(15) As Object
	Public OFF11SunCHG(15) As Object
	Public OFF12SunCHG(15) As Object
	''' <summary>
	''' A second family with the same twelve ON and OFF numbers and the same plain, Sat and Sun
	''' forms, but without the CHG suffix. It is a separate set of 72 arrays, so the two families
	''' can hold different values for the same number and form.
	''' </summary>
	Public ON1(15) As Object
	Public ON2(15) As Object
	Public ON3(15) As Object
	Public ON4(15) As Object
	Public ON5(15) As Object
	Public ON6(15) As Object
	Public ON7(15) As Object
	Public ON8(15) As Object
	Public ON9(15) As Object
	Public ON10(15) As Object
	Public ON11(15) As Object
	Public ON12(15) As Object
	Public OFF1(15) As Object
	Public OFF2(15) As Object
	Public OFF3(15) As Object
	Public OFF4(15) As Object
	Public OFF5(15) As Object
	Public OFF6(15) As Object
	Public OFF7(15) As Object
	Public OFF8(15) As Object
	Public OFF9(15) As Object
	Public OFF10(15) As Object
	Public OFF11(15) As Object
	Public OFF12(15) As Object
	Public ON1Sat(15) As Object
	Public ON2Sat(15) As Object
	Public ON3Sat(15) As Object
	Public ON4Sat(15) As Object
	Public ON5Sat(15) As Object
	Public ON6Sat(15) As Object
	Public ON7Sat(15) As Object
	Public ON8Sat(15) As Object
	Public ON9Sat(15) As Object
	Public ON10Sat(15) As Object
	Public ON11Sat(15) As Object
	Public ON12Sat(15) As Object
	Public OFF1Sat(15) As Object
	Public OFF2Sat(15) As Object
	Public OFF3Sat(15) As Object
	Public OFF4Sat(15) As Object
	Public OFF5Sat(15) As Object
	Public OFF6Sat(15) As Object
	Public OFF7Sat(15) As Object
	Public OFF8Sat(15) As Object
	Public OFF9Sat(15) As Object
	Public OFF10Sat(15) As Object
	Public OFF11Sat(15) As Object
	Public OFF12Sat(15) As Object
	Public ON1Sun(15) As Object
	Public ON2Sun(15) As Object
	Public ON3Sun(15) As Object
	Public ON4Sun(15) As Object
	Public ON5Sun(15) As Object
	Public ON6Sun(15) As Object
	Public ON7Sun(15) As Object
	Public ON8Sun(15) As Object
	Public ON9Sun(15) As Object
	Public ON10Sun(15) As Object
	Public ON11Sun(15) As Object
	Public ON12Sun(15) As Object
	Public OFF1Sun(15) As Object
	Public OFF2Sun(15) As Object
	Public OFF3Sun(15) As Object
	Public OFF4Sun(15) As Object
	Public OFF5Sun(15) As Object
	Public OFF6Sun(15) As Object
	Public OFF7Sun(15) As Object
	Public OFF8Sun(15) As Object
	Public OFF9Sun(15) As Object
	Public OFF10Sun(15) As Object
	Public OFF11Sun(15) As Object
	Public OFF12Sun(15) As Object
	''' <summary>
	''' Starts at 0. As a Short it tops out at 32767, well above the 4371 upper row bound of
	''' DataTableCHG.
	''' </summary>
	Public Rec As Short
End Module
