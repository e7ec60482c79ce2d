' Lays out one record's fields as fixed-width text and appends them to the file opened as number
' 1, as one, two or three lines depending on a type code stored in the record. Every field is read
' from DataTable at column BCHG, right-aligned with RSet, and stored in DataTableCHG at the same
' row and column. Pairs of two-character parts are then joined with a colon into one
' nine-character field. PrintLine places the results at fixed Tab columns. File number 1 has to be
' open for output, and BCHG must already hold the record's column, before Hozon19 runs.
Option Strict Off
Option Explicit On
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Formats one record's fields from DataTable into DataTableCHG at column BCHG, right-aligning
	''' each field to a fixed width. It also writes the rows to file number 1.
	''' DataTable is only read here, while the DataTableCHG slots used are overwritten on every
	''' call.
	''' </summary>
	Public Sub Hozon19()
		
		' PSEL_Renamed holds one joined pair at a time. Each pair overwrites it before it is read,
		' so nothing carries from one pair to the next or from one call to another.
		Dim PSEL_Renamed As Object
		
		
		'メモリファイルにセット
		Dim PDN As Object
		' The type code is read at BCHG, like every field below. PDN is an Object, so the
		' comparisons below are late-bound under Option Strict Off.
		PDN = DataTable(4371, BCHG)
		
		' Only "1", "2" and "3" match. Any other code, including an empty one, sets nothing and
		' prints nothing, so DataTableCHG keeps what an earlier call left there.
		If PDN = "1" Then
			' Width rule used throughout: a digit string is stored first only so that Len can read
			' the field width from it. RSet then replaces it with the source value padded on the
			' left to that width. Here the width is 10, so a source "12" becomes eight spaces
			' followed by "12". Changing the length of the digit string changes the field width.
			DataTableCHG(1059, BCHG) = "0123456789"
			' RSet keeps only the leftmost characters when the source is longer than the width. An
			' 11-character value therefore loses its last character, and the tab layout stays
			' fixed.
			DataTableCHG(1059, BCHG) = RSet(DataTable(1059, BCHG), Len(DataTableCHG(1059, BCHG)))
			' The second field is two wide. The third field is nine wide, and the two slots after
			' it start at two wide each because they are the parts of a pair.
			DataTableCHG(1060, BCHG) = "01"
			DataTableCHG(1060, BCHG) = RSet(DataTable(1060, BCHG), Len(DataTableCHG(1060, BCHG)))
			DataTableCHG(1061, BCHG) = "012345678"
			DataTableCHG(1061, BCHG) = RSet(DataTable(1061, BCHG), Len(DataTableCHG(1061, BCHG)))
			DataTableCHG(1062, BCHG) = "01"
			DataTableCHG(1062, BCHG) = RSet(DataTable(1062, BCHG), Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1063, BCHG) = "01"
			DataTableCHG(1063, BCHG) = RSet(DataTable(1063, BCHG), Len(DataTableCHG(1063, BCHG)))
			' The two padded parts are joined with a colon before the first slot is widened, so
			' both already have two characters: "9" and "30" become " 9" and "30", giving " 9:30".
			' The order matters, because the first slot is overwritten next.
			PSEL_Renamed = DataTableCHG(1062, BCHG) & ":" & DataTableCHG(1063, BCHG)
			' Resetting the template is what lets the joined value fit. Without it, Len would
			' still report 2 and RSet would cut " 9:30" down to " 9". The second part's slot, here
			' 1063, keeps its own two-character value but is never printed.
			DataTableCHG(1062, BCHG) = "012345678"
			' Worked example: " 9:30" has five characters, so RSet adds four spaces to reach nine,
			' giving "     9:30". Empty parts give "  :  ", padded the same way, so the colon is
			' always written.
			DataTableCHG(1062, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1064, BCHG) = "01"
			DataTableCHG(1064, BCHG) = RSet(DataTable(1064, BCHG), Len(DataTableCHG(1064, BCHG)))
			DataTableCHG(1065, BCHG) = "01"
			DataTableCHG(1065, BCHG) = RSet(DataTable(1065, BCHG), Len(DataTableCHG(1065, BCHG)))
			' The same join-and-widen step repeats for each following pair. Each time it reads two
			' padded parts from a row and the row after it, and stores the nine-character result
			' in the lower row.
			PSEL_Renamed = DataTableCHG(1064, BCHG) & ":" & DataTableCHG(1065, BCHG)
			DataTableCHG(1064, BCHG) = "012345678"
			DataTableCHG(1064, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1064, BCHG)))
			' These four pairs, 4034 with 4035 up to 4040 with 4041, fill the last four nine-wide
			' columns of the line.
			DataTableCHG(4034, BCHG) = "01"
			DataTableCHG(4034, BCHG) = RSet(DataTable(4034, BCHG), Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4035, BCHG) = "01"
			DataTableCHG(4035, BCHG) = RSet(DataTable(4035, BCHG), Len(DataTableCHG(4035, BCHG)))
			PSEL_Renamed = DataTableCHG(4034, BCHG) & ":" & DataTableCHG(4035, BCHG)
			DataTableCHG(4034, BCHG) = "012345678"
			DataTableCHG(4034, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4036, BCHG) = "01"
			DataTableCHG(4036, BCHG) = RSet(DataTable(4036, BCHG), Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4037, BCHG) = "01"
			DataTableCHG(4037, BCHG) = RSet(DataTable(4037, BCHG), Len(DataTableCHG(4037, BCHG)))
			PSEL_Renamed = DataTableCHG(4036, BCHG) & ":" & DataTableCHG(4037, BCHG)
			DataTableCHG(4036, BCHG) = "012345678"
			DataTableCHG(4036, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4038, BCHG) = "01"
			DataTableCHG(4038, BCHG) = RSet(DataTable(4038, BCHG), Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4039, BCHG) = "01"
			DataTableCHG(4039, BCHG) = RSet(DataTable(4039, BCHG), Len(DataTableCHG(4039, BCHG)))
			PSEL_Renamed = DataTableCHG(4038, BCHG) & ":" & DataTableCHG(4039, BCHG)
			DataTableCHG(4038, BCHG) = "012345678"
			DataTableCHG(4038, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4040, BCHG) = "01"
			DataTableCHG(4040, BCHG) = RSet(DataTable(4040, BCHG), Len(DataTableCHG(4040, BCHG)))
			DataTableCHG(4041, BCHG) = "01"
			DataTableCHG(4041, BCHG) = RSet(DataTable(4041, BCHG), Len(DataTableCHG(4041, BCHG)))
			PSEL_Renamed = DataTableCHG(4040, BCHG) & ":" & DataTableCHG(4041, BCHG)
			DataTableCHG(4040, BCHG) = "012345678"
			DataTableCHG(4040, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4040, BCHG)))
			' One line is written for type "1". Tab(n) moves to column n, counting from 1. The
			' 10-wide field ends at column 10, so Tab(11) follows it directly; the 2-wide field is
			' followed by a gap up to 18, and the 9-wide field by a gap up to 82. From there each
			' 9-wide field starts exactly 9 columns after the previous one, leaving no space
			' between them. A wider field would pass its Tab column, which moves output to the
			' next line.
			PrintLine(1, DataTableCHG(1059, BCHG), Tab(11), DataTableCHG(1060, BCHG), Tab(18), DataTableCHG(1061, BCHG), Tab(82), DataTableCHG(1062, BCHG), Tab(91), DataTableCHG(1064, BCHG), Tab(100), DataTableCHG(4034, BCHG), Tab(109), DataTableCHG(4036, BCHG), Tab(118), DataTableCHG(4038, BCHG), Tab(127), DataTableCHG(4040, BCHG))
		ElseIf PDN = "2" Then 
			' Type "2" first builds exactly the same first line as type "1", from the same rows.
			' The branches therefore only keep matching first lines if they are edited together.
			DataTableCHG(1059, BCHG) = "0123456789"
			DataTableCHG(1059, BCHG) = RSet(DataTable(1059, BCHG), Len(DataTableCHG(1059, BCHG)))
			DataTableCHG(1060, BCHG) = "01"
			DataTableCHG(1060, BCHG) = RSet(DataTable(1060, BCHG), Len(DataTableCHG(1060, BCHG)))
			DataTableCHG(1061, BCHG) = "012345678"
			DataTableCHG(1061, BCHG) = RSet(DataTable(1061, BCHG), Len(DataTableCHG(1061, BCHG)))
			DataTableCHG(1062, BCHG) = "01"
			DataTableCHG(1062, BCHG) = RSet(DataTable(1062, BCHG), Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1063, BCHG) = "01"
			DataTableCHG(1063, BCHG) = RSet(DataTable(1063, BCHG), Len(DataTableCHG(1063, BCHG)))
			PSEL_Renamed = DataTableCHG(1062, BCHG) & ":" & DataTableCHG(1063, BCHG)
			DataTableCHG(1062, BCHG) = "012345678"
			DataTableCHG(1062, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1064, BCHG) = "01"
			DataTableCHG(1064, BCHG) = RSet(DataTable(1064, BCHG), Len(DataTableCHG(1064, BCHG)))
			DataTableCHG(1065, BCHG) = "01"
			DataTableCHG(1065, BCHG) = RSet(DataTable(1065, BCHG), Len(DataTableCHG(1065, BCHG)))
			PSEL_Renamed = DataTableCHG(1064, BCHG) & ":" & DataTableCHG(1065, BCHG)
			DataTableCHG(1064, BCHG) = "012345678"
			DataTableCHG(1064, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1064, BCHG)))
			DataTableCHG(4034, BCHG) = "01"
			DataTableCHG(4034, BCHG) = RSet(DataTable(4034, BCHG), Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4035, BCHG) = "01"
			DataTableCHG(4035, BCHG) = RSet(DataTable(4035, BCHG), Len(DataTableCHG(4035, BCHG)))
			PSEL_Renamed = DataTableCHG(4034, BCHG) & ":" & DataTableCHG(4035, BCHG)
			DataTableCHG(4034, BCHG) = "012345678"
			DataTableCHG(4034, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4036, BCHG) = "01"
			DataTableCHG(4036, BCHG) = RSet(DataTable(4036, BCHG), Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4037, BCHG) = "01"
			DataTableCHG(4037, BCHG) = RSet(DataTable(4037, BCHG), Len(DataTableCHG(4037, BCHG)))
			PSEL_Renamed = DataTableCHG(4036, BCHG) & ":" & DataTableCHG(4037, BCHG)
			DataTableCHG(4036, BCHG) = "012345678"
			DataTableCHG(4036, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4038, BCHG) = "01"
			DataTableCHG(4038, BCHG) = RSet(DataTable(4038, BCHG), Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4039, BCHG) = "01"
			DataTableCHG(4039, BCHG) = RSet(DataTable(4039, BCHG), Len(DataTableCHG(4039, BCHG)))
			PSEL_Renamed = DataTableCHG(4038, BCHG) & ":" & DataTableCHG(4039, BCHG)
			DataTableCHG(4038, BCHG) = "012345678"
			DataTableCHG(4038, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4040, BCHG) = "01"
			DataTableCHG(4040, BCHG) = RSet(DataTable(4040, BCHG), Len(DataTableCHG(4040, BCHG)))
			DataTableCHG(4041, BCHG) = "01"
			DataTableCHG(4041, BCHG) = RSet(DataTable(4041, BCHG), Len(DataTableCHG(4041, BCHG)))
			PSEL_Renamed = DataTableCHG(4040, BCHG) & ":" & DataTableCHG(4041, BCHG)
			DataTableCHG(4040, BCHG) = "012345678"
			DataTableCHG(4040, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4040, BCHG)))
			
			' A second record line comes from rows 4341 to 4355 and is laid out like the first: a
			' 10-wide field, a 2-wide field, a 9-wide field, then pairs joined into 9-wide fields.
			DataTableCHG(4341, BCHG) = "0123456789"
			DataTableCHG(4341, BCHG) = RSet(DataTable(4341, BCHG), Len(DataTableCHG(4341, BCHG)))
			DataTableCHG(4342, BCHG) = "01"
			DataTableCHG(4342, BCHG) = RSet(DataTable(4342, BCHG), Len(DataTableCHG(4342, BCHG)))
			DataTableCHG(4343, BCHG) = "012345678"
			DataTableCHG(4343, BCHG) = RSet(DataTable(4343, BCHG), Len(DataTableCHG(4343, BCHG)))
			DataTableCHG(4344, BCHG) = "01"
			DataTableCHG(4344, BCHG) = RSet(DataTable(4344, BCHG), Len(DataTableCHG(4344, BCHG)))
			DataTableCHG(4345, BCHG) = "01"
			DataTableCHG(4345, BCHG) = RSet(DataTable(4345, BCHG), Len(DataTableCHG(4345, BCHG)))
			' Pairs here start at 4344 and step by two up to 4354 with 4355. That gives six joined
			' fields, the same count as in the first line, so the columns line up.
			PSEL_Renamed = DataTableCHG(4344, BCHG) & ":" & DataTableCHG(4345, BCHG)
			DataTableCHG(4344, BCHG) = "012345678"
			DataTableCHG(4344, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4344, BCHG)))
			DataTableCHG(4346, BCHG) = "01"
			DataTableCHG(4346, BCHG) = RSet(DataTable(4346, BCHG), Len(DataTableCHG(4346, BCHG)))
			DataTableCHG(4347, BCHG) = "01"
			DataTableCHG(4347, BCHG) = RSet(DataTable(4347, BCHG), Len(DataTableCHG(4347, BCHG)))
			PSEL_Renamed = DataTableCHG(4346, BCHG) & ":" & DataTableCHG(4347, BCHG)
			DataTableCHG(4346, BCHG) = "012345678"
			DataTableCHG(4346, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4346, BCHG)))
			DataTableCHG(4348, BCHG) = "01"
			DataTableCHG(4348, BCHG) = RSet(DataTable(4348, BCHG), Len(DataTableCHG(4348, BCHG)))
			DataTableCHG(4349, BCHG) = "01"
			DataTableCHG(4349, BCHG) = RSet(DataTable(4349, BCHG), Len(DataTableCHG(4349, BCHG)))
			PSEL_Renamed = DataTableCHG(4348, BCHG) & ":" & DataTableCHG(4349, BCHG)
			DataTableCHG(4348, BCHG) = "012345678"
			DataTableCHG(4348, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4348, BCHG)))
			DataTableCHG(4350, BCHG) = "01"
			DataTableCHG(4350, BCHG) = RSet(DataTable(4350, BCHG), Len(DataTableCHG(4350, BCHG)))
			DataTableCHG(4351, BCHG) = "01"
			DataTableCHG(4351, BCHG) = RSet(DataTable(4351, BCHG), Len(DataTableCHG(4351, BCHG)))
			PSEL_Renamed = DataTableCHG(4350, BCHG) & ":" & DataTableCHG(4351, BCHG)
			DataTableCHG(4350, BCHG) = "012345678"
			DataTableCHG(4350, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4350, BCHG)))
			DataTableCHG(4352, BCHG) = "01"
			DataTableCHG(4352, BCHG) = RSet(DataTable(4352, BCHG), Len(DataTableCHG(4352, BCHG)))
			DataTableCHG(4353, BCHG) = "01"
			DataTableCHG(4353, BCHG) = RSet(DataTable(4353, BCHG), Len(DataTableCHG(4353, BCHG)))
			PSEL_Renamed = DataTableCHG(4352, BCHG) & ":" & DataTableCHG(4353, BCHG)
			DataTableCHG(4352, BCHG) = "012345678"
			DataTableCHG(4352, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4352, BCHG)))
			' The last pair of the second line, 4354 with 4355, fills the column at Tab(127).
			DataTableCHG(4354, BCHG) = "01"
			DataTableCHG(4354, BCHG) = RSet(DataTable(4354, BCHG), Len(DataTableCHG(4354, BCHG)))
			DataTableCHG(4355, BCHG) = "01"
			DataTableCHG(4355, BCHG) = RSet(DataTable(4355, BCHG), Len(DataTableCHG(4355, BCHG)))
			PSEL_Renamed = DataTableCHG(4354, BCHG) & ":" & DataTableCHG(4355, BCHG)
			DataTableCHG(4354, BCHG) = "012345678"
			DataTableCHG(4354, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4354, BCHG)))
			' Both lines are written only after every field is formatted, so the file receives the
			' first line and then the second, in that order.
			PrintLine(1, DataTableCHG(1059, BCHG), Tab(11), DataTableCHG(1060, BCHG), Tab(18), DataTableCHG(1061, BCHG), Tab(82), DataTableCHG(1062, BCHG), Tab(91), DataTableCHG(1064, BCHG), Tab(100), DataTableCHG(4034, BCHG), Tab(109), DataTableCHG(4036, BCHG), Tab(118), DataTableCHG(4038, BCHG), Tab(127), DataTableCHG(4040, BCHG))
			' The second line uses the same Tab columns as the first, so the fields of both lines
			' sit under each other.
			PrintLine(1, DataTableCHG(4341, BCHG), Tab(11), DataTableCHG(4342, BCHG), Tab(18), DataTableCHG(4343, BCHG), Tab(82), DataTableCHG(4344, BCHG), Tab(91), DataTableCHG(4346, BCHG), Tab(100), DataTableCHG(4348, BCHG), Tab(109), DataTableCHG(4350, BCHG), Tab(118), DataTableCHG(4352, BCHG), Tab(127), DataTableCHG(4354, BCHG))
		ElseIf PDN = "3" Then 
			' Type "3" repeats type "2" in full and adds a third line built from rows 4356 to
			' 4370.
			DataTableCHG(1059, BCHG) = "0123456789"
			DataTableCHG(1059, BCHG) = RSet(DataTable(1059, BCHG), Len(DataTableCHG(1059, BCHG)))
			DataTableCHG(1060, BCHG) = "01"
			DataTableCHG(1060, BCHG) = RSet(DataTable(1060, BCHG), Len(DataTableCHG(1060, BCHG)))
			DataTableCHG(1061, BCHG) = "012345678"
			DataTableCHG(1061, BCHG) = RSet(DataTable(1061, BCHG), Len(DataTableCHG(1061, BCHG)))
			DataTableCHG(1062, BCHG) = "01"
			DataTableCHG(1062, BCHG) = RSet(DataTable(1062, BCHG), Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1063, BCHG) = "01"
			DataTableCHG(1063, BCHG) = RSet(DataTable(1063, BCHG), Len(DataTableCHG(1063, BCHG)))
			PSEL_Renamed = DataTableCHG(1062, BCHG) & ":" & DataTableCHG(1063, BCHG)
			DataTableCHG(1062, BCHG) = "012345678"
			DataTableCHG(1062, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1062, BCHG)))
			DataTableCHG(1064, BCHG) = "01"
			DataTableCHG(1064, BCHG) = RSet(DataTable(1064, BCHG), Len(DataTableCHG(1064, BCHG)))
			DataTableCHG(1065, BCHG) = "01"
			DataTableCHG(1065, BCHG) = RSet(DataTable(1065, BCHG), Len(DataTableCHG(1065, BCHG)))
			PSEL_Renamed = DataTableCHG(1064, BCHG) & ":" & DataTableCHG(1065, BCHG)
			DataTableCHG(1064, BCHG) = "012345678"
			DataTableCHG(1064, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(1064, BCHG)))
			DataTableCHG(4034, BCHG) = "01"
			DataTableCHG(4034, BCHG) = RSet(DataTable(4034, BCHG), Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4035, BCHG) = "01"
			DataTableCHG(4035, BCHG) = RSet(DataTable(4035, BCHG), Len(DataTableCHG(4035, BCHG)))
			PSEL_Renamed = DataTableCHG(4034, BCHG) & ":" & DataTableCHG(4035, BCHG)
			DataTableCHG(4034, BCHG) = "012345678"
			DataTableCHG(4034, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4034, BCHG)))
			DataTableCHG(4036, BCHG) = "01"
			DataTableCHG(4036, BCHG) = RSet(DataTable(4036, BCHG), Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4037, BCHG) = "01"
			DataTableCHG(4037, BCHG) = RSet(DataTable(4037, BCHG), Len(DataTableCHG(4037, BCHG)))
			PSEL_Renamed = DataTableCHG(4036, BCHG) & ":" & DataTableCHG(4037, BCHG)
			DataTableCHG(4036, BCHG) = "012345678"
			DataTableCHG(4036, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4036, BCHG)))
			DataTableCHG(4038, BCHG) = "01"
			DataTableCHG(4038, BCHG) = RSet(DataTable(4038, BCHG), Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4039, BCHG) = "01"
			DataTableCHG(4039, BCHG) = RSet(DataTable(4039, BCHG), Len(DataTableCHG(4039, BCHG)))
			PSEL_Renamed = DataTableCHG(4038, BCHG) & ":" & DataTableCHG(4039, BCHG)
			DataTableCHG(4038, BCHG) = "012345678"
			DataTableCHG(4038, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4038, BCHG)))
			DataTableCHG(4040, BCHG) = "01"
			DataTableCHG(4040, BCHG) = RSet(DataTable(4040, BCHG), Len(DataTableCHG(4040, BCHG)))
			DataTableCHG(4041, BCHG) = "01"
			DataTableCHG(4041, BCHG) = RSet(DataTable(4041, BCHG), Len(DataTableCHG(4041, BCHG)))
			PSEL_Renamed = DataTableCHG(4040, BCHG) & ":" & DataTableCHG(4041, BCHG)
			DataTableCHG(4040, BCHG) = "012345678"
			DataTableCHG(4040, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4040, BCHG)))
			
			' Rows 4341 to 4355 are formatted exactly as in the type "2" branch.
			DataTableCHG(4341, BCHG) = "0123456789"
			DataTableCHG(4341, BCHG) = RSet(DataTable(4341, BCHG), Len(DataTableCHG(4341, BCHG)))
			DataTableCHG(4342, BCHG) = "01"
			DataTableCHG(4342, BCHG) = RSet(DataTable(4342, BCHG), Len(DataTableCHG(4342, BCHG)))
			DataTableCHG(4343, BCHG) = "012345678"
			DataTableCHG(4343, BCHG) = RSet(DataTable(4343, BCHG), Len(DataTableCHG(4343, BCHG)))
			DataTableCHG(4344, BCHG) = "01"
			DataTableCHG(4344, BCHG) = RSet(DataTable(4344, BCHG), Len(DataTableCHG(4344, BCHG)))
			DataTableCHG(4345, BCHG) = "01"
			DataTableCHG(4345, BCHG) = RSet(DataTable(4345, BCHG), Len(DataTableCHG(4345, BCHG)))
			PSEL_Renamed = DataTableCHG(4344, BCHG) & ":" & DataTableCHG(4345, BCHG)
			DataTableCHG(4344, BCHG) = "012345678"
			DataTableCHG(4344, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4344, BCHG)))
			DataTableCHG(4346, BCHG) = "01"
			DataTableCHG(4346, BCHG) = RSet(DataTable(4346, BCHG), Len(DataTableCHG(4346, BCHG)))
			DataTableCHG(4347, BCHG) = "01"
			DataTableCHG(4347, BCHG) = RSet(DataTable(4347, BCHG), Len(DataTableCHG(4347, BCHG)))
			PSEL_Renamed = DataTableCHG(4346, BCHG) & ":" & DataTableCHG(4347, BCHG)
			DataTableCHG(4346, BCHG) = "012345678"
			DataTableCHG(4346, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4346, BCHG)))
			DataTableCHG(4348, BCHG) = "01"
			DataTableCHG(4348, BCHG) = RSet(DataTable(4348, BCHG), Len(DataTableCHG(4348, BCHG)))
			DataTableCHG(4349, BCHG) = "01"
			DataTableCHG(4349, BCHG) = RSet(DataTable(4349, BCHG), Len(DataTableCHG(4349, BCHG)))
			PSEL_Renamed = DataTableCHG(4348, BCHG) & ":" & DataTableCHG(4349, BCHG)
			DataTableCHG(4348, BCHG) = "012345678"
			DataTableCHG(4348, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4348, BCHG)))
			DataTableCHG(4350, BCHG) = "01"
			DataTableCHG(4350, BCHG) = RSet(DataTable(4350, BCHG), Len(DataTableCHG(4350, BCHG)))
			DataTableCHG(4351, BCHG) = "01"
			DataTableCHG(4351, BCHG) = RSet(DataTable(4351, BCHG), Len(DataTableCHG(4351, BCHG)))
			PSEL_Renamed = DataTableCHG(4350, BCHG) & ":" & DataTableCHG(4351, BCHG)
			DataTableCHG(4350, BCHG) = "012345678"
			DataTableCHG(4350, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4350, BCHG)))
			DataTableCHG(4352, BCHG) = "01"
			DataTableCHG(4352, BCHG) = RSet(DataTable(4352, BCHG), Len(DataTableCHG(4352, BCHG)))
			DataTableCHG(4353, BCHG) = "01"
			DataTableCHG(4353, BCHG) = RSet(DataTable(4353, BCHG), Len(DataTableCHG(4353, BCHG)))
			PSEL_Renamed = DataTableCHG(4352, BCHG) & ":" & DataTableCHG(4353, BCHG)
			DataTableCHG(4352, BCHG) = "012345678"
			DataTableCHG(4352, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4352, BCHG)))
			DataTableCHG(4354, BCHG) = "01"
			DataTableCHG(4354, BCHG) = RSet(DataTable(4354, BCHG), Len(DataTableCHG(4354, BCHG)))
			DataTableCHG(4355, BCHG) = "01"
			DataTableCHG(4355, BCHG) = RSet(DataTable(4355, BCHG), Len(DataTableCHG(4355, BCHG)))
			PSEL_Renamed = DataTableCHG(4354, BCHG) & ":" & DataTableCHG(4355, BCHG)
			DataTableCHG(4354, BCHG) = "012345678"
			DataTableCHG(4354, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4354, BCHG)))
			' The third line's rows start one past the second line's last row, 4355. The type code
			' itself is read at 4371, right after them.
			DataTableCHG(4356, BCHG) = "0123456789"
			DataTableCHG(4356, BCHG) = RSet(DataTable(4356, BCHG), Len(DataTableCHG(4356, BCHG)))
			DataTableCHG(4357, BCHG) = "01"
			DataTableCHG(4357, BCHG) = RSet(DataTable(4357, BCHG), Len(DataTableCHG(4357, BCHG)))
			DataTableCHG(4358, BCHG) = "012345678"
			DataTableCHG(4358, BCHG) = RSet(DataTable(4358, BCHG), Len(DataTableCHG(4358, BCHG)))
			DataTableCHG(4359, BCHG) = "01"
			DataTableCHG(4359, BCHG) = RSet(DataTable(4359, BCHG), Len(DataTableCHG(4359, BCHG)))
			DataTableCHG(4360, BCHG) = "01"
			DataTableCHG(4360, BCHG) = RSet(DataTable(4360, BCHG), Len(DataTableCHG(4360, BCHG)))
			' The third line's pairs begin at odd rows, 4359 with 4360, unlike the even starts
			' above. The step is still two, and the joined value still lands in the lower row.
			PSEL_Renamed = DataTableCHG(4359, BCHG) & ":" & DataTableCHG(4360, BCHG)
			DataTableCHG(4359, BCHG) = "012345678"
			DataTableCHG(4359, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4359, BCHG)))
			DataTableCHG(4361, BCHG) = "01"
			DataTableCHG(4361, BCHG) = RSet(DataTable(4361, BCHG), Len(DataTableCHG(4361, BCHG)))
			DataTableCHG(4362, BCHG) = "01"
			DataTableCHG(4362, BCHG) = RSet(DataTable(4362, BCHG), Len(DataTableCHG(4362, BCHG)))
			PSEL_Renamed = DataTableCHG(4361, BCHG) & ":" & DataTableCHG(4362, BCHG)
			DataTableCHG(4361, BCHG) = "012345678"
			DataTableCHG(4361, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4361, BCHG)))
			DataTableCHG(4363, BCHG) = "01"
			DataTableCHG(4363, BCHG) = RSet(DataTable(4363, BCHG), Len(DataTableCHG(4363, BCHG)))
			DataTableCHG(4364, BCHG) = "01"
			DataTableCHG(4364, BCHG) = RSet(DataTable(4364, BCHG), Len(DataTableCHG(4364, BCHG)))
			PSEL_Renamed = DataTableCHG(4363, BCHG) & ":" & DataTableCHG(4364, BCHG)
			DataTableCHG(4363, BCHG) = "012345678"
			DataTableCHG(4363, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4363, BCHG)))
			DataTableCHG(4365, BCHG) = "01"
			DataTableCHG(4365, BCHG) = RSet(DataTable(4365, BCHG), Len(DataTableCHG(4365, BCHG)))
			DataTableCHG(4366, BCHG) = "01"
			DataTableCHG(4366, BCHG) = RSet(DataTable(4366, BCHG), Len(DataTableCHG(4366, BCHG)))
			PSEL_Renamed = DataTableCHG(4365, BCHG) & ":" & DataTableCHG(4366, BCHG)
			DataTableCHG(4365, BCHG) = "012345678"
			DataTableCHG(4365, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4365, BCHG)))
			DataTableCHG(4367, BCHG) = "01"
			DataTableCHG(4367, BCHG) = RSet(DataTable(4367, BCHG), Len(DataTableCHG(4367, BCHG)))
			DataTableCHG(4368, BCHG) = "01"
			DataTableCHG(4368, BCHG) = RSet(DataTable(4368, BCHG), Len(DataTableCHG(4368, BCHG)))
			PSEL_Renamed = DataTableCHG(4367, BCHG) & ":" & DataTableCHG(4368, BCHG)
			DataTableCHG(4367, BCHG) = "012345678"
			DataTableCHG(4367, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4367, BCHG)))
			' The last pair of the third line, 4369 with 4370, fills the column at Tab(127).
			DataTableCHG(4369, BCHG) = "01"
			DataTableCHG(4369, BCHG) = RSet(DataTable(4369, BCHG), Len(DataTableCHG(4369, BCHG)))
			DataTableCHG(4370, BCHG) = "01"
			DataTableCHG(4370, BCHG) = RSet(DataTable(4370, BCHG), Len(DataTableCHG(4370, BCHG)))
			PSEL_Renamed = DataTableCHG(4369, BCHG) & ":" & DataTableCHG(4370, BCHG)
			DataTableCHG(4369, BCHG) = "012345678"
			DataTableCHG(4369, BCHG) = RSet(PSEL_Renamed, Len(DataTableCHG(4369, BCHG)))
			' Three PrintLine calls write the three lines in order. Each PrintLine ends its own
			' line, so as long as no field passes its Tab column, one call adds one line to the
			' file.
			PrintLine(1, DataTableCHG(1059, BCHG), Tab(11), DataTableCHG(1060, BCHG), Tab(18), DataTableCHG(1061, BCHG), Tab(82), DataTableCHG(1062, BCHG), Tab(91), DataTableCHG(1064, BCHG), Tab(100), DataTableCHG(4034, BCHG), Tab(109), DataTableCHG(4036, BCHG), Tab(118), DataTableCHG(4038, BCHG), Tab(127), DataTableCHG(4040, BCHG))
			PrintLine(1, DataTableCHG(4341, BCHG), Tab(11), DataTableCHG(4342, BCHG), Tab(18), DataTableCHG(4343, BCHG), Tab(82), DataTableCHG(4344, BCHG), Tab(91), DataTableCHG(4346, BCHG), Tab(100), DataTableCHG(4348, BCHG), Tab(109), DataTableCHG(4350, BCHG), Tab(118), DataTableCHG(4352, BCHG), Tab(127), DataTableCHG(4354, BCHG))
			
			' The last line prints the lower row of each pair, 4359 through 4369, at the same
			' columns as the two lines before it.
			PrintLine(1, DataTableCHG(4356, BCHG), Tab(11), DataTableCHG(4357, BCHG), Tab(18), DataTableCHG(4358, BCHG), Tab(82), DataTableCHG(4359, BCHG), Tab(91), DataTableCHG(4361, BCHG), Tab(100), DataTableCHG(4363, BCHG), Tab(109), DataTableCHG(4365, BCHG), Tab(118), DataTableCHG(4367, BCHG), Tab(127), DataTableCHG(4369, BCHG))
		End If
		
	End Sub
End Class
