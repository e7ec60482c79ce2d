' Stand-in for the Excel sheet that frmEdawakare.cmdExel makes with CreateObject("Excel.sheet").
' There is no COM here: the VB runtime's CreateObject makes the class of the program whose ProgId
' attribute (or full name) is the given name. It has only the members that code calls: the sheet's
' Application (Visible, Range, Quit), Worksheets.Application, Range(...).MergeCells, a value put
' into a range, and SaveAs, which writes the sheet's cells to the path given as comma-separated
' text (UTF-8, one line a row from row 1, one field a column from column A; a merged area keeps its
' value in its top-left cell and leaves the others empty).

<System.Runtime.InteropServices.ProgId("Excel.Sheet")>
Public Class ExcelSheet
    Friend ReadOnly Cells As New Dictionary(Of Point, Object)
    Friend ReadOnly Merged As New List(Of Rectangle)
    Private ReadOnly App As ExcelApplication

    Public Sub New()
        App = New ExcelApplication(Me)
    End Sub

    Public ReadOnly Property Application As ExcelApplication
        Get
            Return App
        End Get
    End Property

    Public ReadOnly Property Worksheets As ExcelWorksheets
        Get
            Return New ExcelWorksheets(App)
        End Get
    End Property

    Public Sub SaveAs(ByVal Filename As String)
        Dim rows As Integer = 0, cols As Integer = 0
        For Each p As Point In Cells.Keys
            rows = Math.Max(rows, p.Y) : cols = Math.Max(cols, p.X)
        Next
        For Each r As Rectangle In Merged
            rows = Math.Max(rows, r.Bottom - 1) : cols = Math.Max(cols, r.Right - 1)
        Next
        Dim text As New System.Text.StringBuilder()
        For y As Integer = 1 To rows
            Dim fields As New List(Of String)
            For x As Integer = 1 To cols
                Dim v As Object = Nothing
                Cells.TryGetValue(New Point(x, y), v)
                Dim s As String = If(v Is Nothing, "", CStr(v))
                If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then s = """" & s.Replace("""", """""") & """"
                fields.Add(s)
            Next
            text.Append(String.Join(",", fields)).Append(ControlChars.CrLf)
        Next
        System.IO.File.WriteAllText(Filename, text.ToString(), System.Text.Encoding.UTF8)
    End Sub

    ''' <summary>Cells of an address such as "D1" or "D1:I1": X is the column (A = 1), Y the row.</summary>
    Friend Shared Function Area(ByVal Address As String) As Rectangle
        Dim ends() As String = Address.ToUpperInvariant().Replace("$", "").Split(":"c)
        Dim a As Point = Cell(ends(0)), b As Point = Cell(ends(ends.Length - 1))
        Return Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X) + 1, Math.Max(a.Y, b.Y) + 1)
    End Function

    Private Shared Function Cell(ByVal Ref As String) As Point
        Dim x As Integer = 0, i As Integer = 0
        Do While i < Ref.Length AndAlso Char.IsLetter(Ref(i))
            x = x * 26 + (AscW(Ref(i)) - AscW("A"c) + 1)
            i += 1
        Loop
        Return New Point(x, CInt(Ref.Substring(i)))
    End Function
End Class

Public Class ExcelWorksheets
    Private ReadOnly App As ExcelApplication

    Friend Sub New(ByVal App As ExcelApplication)
        Me.App = App
    End Sub

    Public ReadOnly Property Application As ExcelApplication
        Get
            Return App
        End Get
    End Property
End Class

Public Class ExcelApplication
    Private ReadOnly Sheet As ExcelSheet
    Public Property Visible As Boolean

    Friend Sub New(ByVal Sheet As ExcelSheet)
        Me.Sheet = Sheet
    End Sub

    ''' <summary>
    ''' A range of the sheet. Setting it puts the value in each of its cells, except the cells of a
    ''' merged area other than the area's top-left one.
    ''' </summary>
    Public Property Range(ByVal Address As String) As Object
        Get
            Return New ExcelRange(Sheet, ExcelSheet.Area(Address))
        End Get
        Set(ByVal value As Object)
            Dim r As Rectangle = ExcelSheet.Area(Address)
            For y As Integer = r.Top To r.Bottom - 1
                For x As Integer = r.Left To r.Right - 1
                    Dim p As New Point(x, y)
                    If Sheet.Merged.Any(Function(m) m.Contains(p) AndAlso m.Location <> p) Then Continue For
                    Sheet.Cells(p) = value
                Next
            Next
        End Set
    End Property

    ''' <summary>Closes nothing: the sheet lives only in memory and SaveAs has written the file.</summary>
    Public Sub Quit()
        Visible = False
    End Sub
End Class

Public Class ExcelRange
    Private ReadOnly Sheet As ExcelSheet
    Private ReadOnly Area As Rectangle

    Friend Sub New(ByVal Sheet As ExcelSheet, ByVal Area As Rectangle)
        Me.Sheet = Sheet
        Me.Area = Area
    End Sub

    ''' <summary>Merging keeps the top-left cell's value and empties the other cells of the area.</summary>
    Public Property MergeCells As Boolean
        Get
            Return Sheet.Merged.Contains(Area)
        End Get
        Set(ByVal value As Boolean)
            Sheet.Merged.Remove(Area)
            If Not value Then Return
            For Each p As Point In Sheet.Cells.Keys.Where(Function(c) Area.Contains(c) AndAlso c <> Area.Location).ToList()
                Sheet.Cells.Remove(p)
            Next
            Sheet.Merged.Add(Area)
        End Set
    End Property
End Class
