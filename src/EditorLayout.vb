Option Strict Off
Option Explicit On
''' <summary>
''' Helpers shared by the part editors that frmKakuData opens (frmSukima1, frmGlass, frmKigu ...) and
''' by the wet-surface forms: placing a designer control, and filling the editors' lists.
''' </summary>
Friend Module EditorLayout

	''' <summary>
	''' Gives c its designer name, place, width and caption on parent, and returns it.
	''' </summary>
	Friend Function Place(ByVal parent As Control, ByVal c As Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, Optional ByVal text As String = "") As Control
		c.Name = name
		c.Location = New Point(x, y)
		c.Size = New Size(w, If(TypeOf c Is Button, 28, 20))
		c.Text = text
		parent.Controls.Add(c)
		Return c
	End Function

	' Each box is a ComboBox or a ComboBoxArray, whose every member gets the items. An array may skip
	' indexes (frmKigu has no weekend hours in slots 3, 6 and 8): indexes are tried until Count members are found.
	Private Sub AddItems(ByVal boxes() As Object, ByVal items As List(Of String))
		Dim i, n As Short
		For Each b As Object In boxes
			If TypeOf b Is ComboBox Then
				CType(b, ComboBox).Items.AddRange(items.ToArray())
			Else
				n = 0
				For i = 0 To Short.MaxValue - 1
					If n = b.Count Then Exit For
					Try
						b(i).Items.AddRange(items.ToArray())
						n = n + 1
					Catch ex As KeyNotFoundException
					End Try
				Next
			End If
		Next
	End Sub

	''' <summary>
	''' Hour lists: index 0 is（なし）and index h + 1 is hour h (0 to 24), the index the type-file
	''' reader stores (frmTiiki2: value + 1, -1 for a blank field).
	''' </summary>
	Friend Sub TimeItems(ByVal ParamArray boxes() As Object)
		Dim items As New List(Of String)
		items.Add("（なし）")
		For h As Integer = 0 To 24
			items.Add(CStr(h) & ":00")
		Next
		AddItems(boxes, items)
	End Sub

	''' <summary>
	''' The hour a TimeItems index stands for, as the type-file rows hold it (index - 1); "" for（なし）or none.
	''' </summary>
	Friend Function HourOf(ByVal index As Object) As String
		Return If(Val(index & "") >= 1, CStr(Val(index & "") - 1), "")
	End Function

	''' <summary>
	''' Wall lists as frmYane fills them: item k - 1 is wall k of PSD.
	''' </summary>
	Friend Sub WallItems(ByVal ParamArray boxes() As Object)
		Dim items As New List(Of String)
		For k As Integer = 1 To CInt(Val(CStr(maxrec)))
			items.Add(CStr(k) & ":  " & PSD(2, k))
		Next
		AddItems(boxes, items)
	End Sub

	''' <summary>
	''' Shade lists as frmYane fills them: index 0 is（なし）, index k is shade k of Kage.
	''' </summary>
	Friend Sub KageItems(ByVal ParamArray boxes() As Object)
		Dim items As New List(Of String)
		items.Add("（なし）")
		For k As Integer = 1 To CInt(Val(CStr(Max)))
			items.Add(CStr(Kage(1, k)))
		Next
		AddItems(boxes, items)
	End Sub

	''' <summary>
	''' Opening lists: item k - 1 is opening k of KPSD (frmKaikoubu).
	''' </summary>
	Friend Sub KaikoItems(ByVal ParamArray boxes() As Object)
		Dim items As New List(Of String)
		For k As Integer = 1 To CInt(Val(CStr(Kmaxrec)))
			items.Add(CStr(k) & ":  " & KPSD(1, k))
		Next
		AddItems(boxes, items)
	End Sub

	''' <summary>
	''' Type-number lists (glass and lighting types): item k - 1 is type k, as the type file
	''' stores the type one lower in DataTable.
	''' </summary>
	Friend Sub NumberItems(ByVal ParamArray boxes() As Object)
		Dim items As New List(Of String)
		For k As Integer = 1 To 20
			items.Add(CStr(k))
		Next
		AddItems(boxes, items)
	End Sub
End Module
