' Runs one form that exports a titled sheet through late-bound Excel automation, slides a banner
' label back and forth on a timer, and passes control to two other forms. It also parses a
' fixed-width building-data text file into the PSD table. frmStart_Load must run before the first
' Timer1_Tick, because it sets the step AX and the color counter n that the tick handler reads and
' changes. The parser reads a header, then a chain of records, and the first field of each record
' decides how many continuation lines follow it; it stops at the first empty line it tests.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmEdawakare
	Inherits System.Windows.Forms.Form
    '   frmStart は MDI 子です。
	Dim AX As Short
	''' <summary>
	''' Color counter kept in the range 1 to 6. Button1_Click declares its own local n, which
	''' shadows this field.
	''' </summary>
	Dim n As Short
	''' <summary>
	''' Creates a spreadsheet, merges one title range, writes the title, saves it under the typed
	''' name and closes Excel.
	''' </summary>
	Private Sub cmdExel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExel.Click

		Dim WB As Object
		Dim fName As String
		Dim Ir As Short
		Dim Js As Short
		Dim R2 As String
		Dim R1 As String

		' Cancel returns an empty string, and then nothing is exported.
		fName = InputBox("ファイル名", "filename")
		If fName = "" Then Exit Sub
		' Every call on WB is late bound and resolved at run time. Because CreateObject sits
		' before Try, a failure here leaves nothing for the Finally block to quit.
		WB = CreateObject("Excel.sheet")
		Try
		WB.Application.Visible = True


		Ir = 1
		Js = 1
		' With Ir = 1 and Js = 1 this builds "D1:I1", a six-column span in row 1 that is merged
		' and then holds the title.
		R1 = "D" & CStr(Ir) & ":" & "I" & CStr(Js)
		' A Range reached through Application resolves against the active sheet, which is the
		' sheet just created.
		WB.Worksheets.Application.range(R1).MergeCells = True


		R2 = Tatemono & " (SENSIBLE HEAT)" & " " & "HEATINGLOAD(Kcal)"
		WB.Worksheets.Application.range(R1) = R2
		WB.SaveAs(fName)
		Finally
		' Runs even when SaveAs throws, so the Excel process started above is shut down on every
		' path past CreateObject.
		WB.Application.Quit()
		End Try
		WB = Nothing

    End Sub


    ''' <summary>
    ''' Close runs first, but the handler still continues, so the next two forms are shown and
    ''' hidden after this form is closed.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Me.Close()
        frmstart2.Show()
        frmTani.Hide()

    End Sub

	''' <summary>
	''' Resets the two shared counters to zero and seeds the banner animation: a 30-twip step and
	''' the color counter at 1.
	''' </summary>
	Private Sub frmStart_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


		HikakuNumber = 0
		AX = 30
		n = 1
		Sirusi = 0
		Label1.Text = "            LESassist ver9.0(2023)"
	End Sub

	''' <summary>
	''' Moves the label by AX each tick, reverses it at either edge of the client area and advances
	''' its color at each reversal.
	''' </summary>
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick

		' The position is converted to twips, stepped and converted back. At 15 twips per pixel,
		' AX = 30 moves the label 2 pixels per tick.
		Label1.Left = VB6.TwipsToPixelsX(VB6.PixelsToTwipsX(Label1.Left) + AX)

		' The right limit is the client width minus the label width, so the label's right edge
		' stays inside the form. Reaching either limit triggers the reversal.
		If (VB6.PixelsToTwipsX(Label1.Left) >= VB6.PixelsToTwipsX((Me.ClientRectangle.Width)) - VB6.PixelsToTwipsX(Label1.Width)) Or VB6.PixelsToTwipsX(Label1.Left) <= 0 Then
			AX = -AX
			n = n + 1

			' Wraps 7 back to 1, so the six colors repeat. Because n starts at 1, the first bounce
			' applies color 2, and the label keeps its designer color until then.
			If n = 7 Then n = 1
			If n = 1 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
			If n = 2 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
			If n = 3 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF00FF)
			If n = 4 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFF)
			If n = 5 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF00)
			If n = 6 Then Label1.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFFFF00)
		End If
	End Sub
    ''' <summary>
    ''' After confirmation, opens type.txt in WordPad for viewing and parses the same file into
    ''' header variables and PSD rows. The file is read while the editor is open, because Shell does
    ''' not wait.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim GetA As Object

        ' Only Yes continues; No and Cancel both leave without touching any data.
        If MsgBox("これまで作成した建物データ(type.txt）を読み込み使用しますか？", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then Exit Sub
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)
        ' Builds a quoted command line of the form "<ProgramFiles>\Windows
        ' NT\Accessories\wordpad.exe" "<app dir>\...\type.txt". The quotes keep paths with spaces
        ' intact, and window style 1 opens the editor normally with focus.
        Dim wp As String = CStr(Environ("ProgramFiles"))
        Dim sTextFile As String = My.Application.Info.DirectoryPath + "\\旧type\type.txt"
        Dim sArg As String = """" + wp + "\Windows NT\Accessories\wordpad.exe"""
        sArg += " "
        sArg += """" + sTextFile + """"
        Shell(sArg, 1)
        ChDir(My.Application.Info.DirectoryPath)
        Me.Text = "計算結果"
        ' File number 1 is fixed, so it must not already be open elsewhere when this runs. The
        ' Finally block below closes it on every exit path.
        FileOpen(1, My.Application.Info.DirectoryPath + "\\旧type\type.txt", OpenMode.Input)
        Try
        ' The first line is discarded. The second holds fixed columns: count 1-2, two 10-character
        ' coordinates at 3-22, then month and day pairs at 31-42 and 51-62. Columns 23-30 and
        ' 43-50 are skipped.
        GetA = LineInput(1)
        GetA = LineInput(1)
        MaxRec1 = Mid(GetA, 1, 2)
        Ido = Mid(GetA, 3, 10)
        Keido = Mid(GetA, 13, 10)
        Tuki2 = Mid(GetA, 31, 3)
        Niti2 = Mid(GetA, 34, 3)
        Tuki3 = Mid(GetA, 37, 3)
        Niti3 = Mid(GetA, 40, 3)
        Tuki4 = Mid(GetA, 51, 3)
        Niti4 = Mid(GetA, 54, 3)
        Tuki5 = Mid(GetA, 57, 3)
        Niti5 = Mid(GetA, 60, 3)
        GetA = LineInput(1)
        ' The third line gives a 5-character count in columns 1-5. This line is also the first
        ' value the record loop tests, so an empty third line means no records are read.
        Nisu = Mid(GetA, 1, 5)

        ' The local n starts at 0, so the first record lands in PSD column 0.
        Dim n As Integer
        ' Each pass reads one record head. The loop condition tests the last line the chosen case
        ' read, not the head itself.
        Do While GetA <> ""
            GetA = LineInput(1)
            ' The 5-character type field is offset by 2. For example, "    5" gives Val 5 − 2 = 3
            ' and selects Case "3". An empty line gives −2, matches no case and ends the loop.
            ' Columns 6-30 are stored as the record's label.
            PSD(1, n) = Val(Mid(GetA, 1, 5)) - 2
            PSD(2, n) = Mid(GetA, 6, 25)

            Select Case PSD(1, n)
                Case "1"        'タイプ２房
                    ' Every case first reads a line in which only columns 41-80 are used. Each
                    ' later full line holds eight 10-character fields at columns 1, 11, ... 71,
                    ' and the cases differ only in how many lines they read.
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        '〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        '〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                ' Case "2" reads the first line, then only columns 1-40 of the second, then one
                ' trailing line that the loop tests.
                Case "2"        'タイプ4房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        ' 〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        ' 〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                Case "3"        'タイプ6房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        '〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        '〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 出側検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃  Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃  Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 出側の有効断面係数
                    GetA = LineInput(1)
                ' Cases "4", "6" and "8" end on a half-used data line with no trailing read. For
                ' them, that data line itself decides whether the loop goes on.
                Case "4"        ' タイプ2&４房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        '〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        '〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(15, n) = Mid(GetA, 1, 10)        ' 出側検定結果
                    PSD(16, n) = Mid(GetA, 11, 10)       ' 〃  Bol
                    PSD(17, n) = Mid(GetA, 21, 10)       ' 〃  Boz = Bow + Boa
                    PSD(18, n) = Mid(GetA, 31, 10)       ' 出側の有効断面係数
                ' Case "5" fills PSD rows 3 to 22 from three lines, then reads one trailing line
                ' for the loop test.
                Case "5"        'タイプ３房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        '〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        '〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 出側検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃  Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃  Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 出側の有効断面係数
                    GetA = LineInput(1)
                    PSD(15, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(16, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(17, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(18, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(19, n) = Mid(GetA, 41, 10)       ' 出側検定結果
                    PSD(20, n) = Mid(GetA, 51, 10)       ' 〃  Bol
                    PSD(21, n) = Mid(GetA, 61, 10)       ' 〃  Boz = Bow + Boa
                    PSD(22, n) = Mid(GetA, 71, 10)       ' 出側の有効断面係数
                    GetA = LineInput(1)
                Case "6"        'タイプ5房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        ' 〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        ' 〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(15, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(16, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(17, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(18, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(19, n) = Mid(GetA, 41, 10)       ' 出側検定結果
                    PSD(20, n) = Mid(GetA, 51, 10)       ' 〃  Bol
                    PSD(21, n) = Mid(GetA, 61, 10)       ' 〃  Boz = Bow + Boa
                    PSD(22, n) = Mid(GetA, 71, 10)       ' 出側の有効断面係数
                    GetA = LineInput(1)
                    PSD(23, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(24, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(25, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(26, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                ' Case "7" uses four full data lines for rows 3 to 30, plus a trailing read.
                Case "7"        'タイプ7房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        ' 〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        ' 〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(15, n) = Mid(GetA, 1, 10)        ' 中側検定結果
                    PSD(16, n) = Mid(GetA, 11, 10)       ' 〃 Bol
                    PSD(17, n) = Mid(GetA, 21, 10)       ' 〃 Boz = Bow + Boa
                    PSD(18, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(19, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(20, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(21, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(22, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(23, n) = Mid(GetA, 1, 10)        ' 中側検定結果
                    PSD(24, n) = Mid(GetA, 11, 10)       ' 〃 Bol
                    PSD(25, n) = Mid(GetA, 21, 10)       ' 〃 Boz = Bow + Boa
                    PSD(26, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(27, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(28, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(29, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(30, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                ' Case "8" is the widest and fills rows up to 34 from five lines.
                Case "8"        'タイプ8房
                    GetA = LineInput(1)
                    PSD(3, n) = Mid(GetA, 41, 10)        ' 入側検定結果
                    PSD(4, n) = Mid(GetA, 51, 10)        ' 〃  Bol
                    PSD(5, n) = Mid(GetA, 61, 10)        ' 〃  Boz = Bow + Boa
                    PSD(6, n) = Mid(GetA, 71, 10)        ' 入側の有効断面係数
                    GetA = LineInput(1)
                    PSD(7, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(8, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(9, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(10, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(11, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(12, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(13, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(14, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(15, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(16, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(17, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(18, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(19, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(20, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(21, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(22, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(23, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(24, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(25, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(26, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
                    PSD(27, n) = Mid(GetA, 41, 10)       ' 中間検定結果
                    PSD(28, n) = Mid(GetA, 51, 10)       ' 〃　Bol
                    PSD(29, n) = Mid(GetA, 61, 10)       ' 〃　Boz = Bow + Boa
                    PSD(30, n) = Mid(GetA, 71, 10)       ' 中側の有効断面係数
                    GetA = LineInput(1)
                    PSD(31, n) = Mid(GetA, 1, 10)         ' 中側検定結果
                    PSD(32, n) = Mid(GetA, 11, 10)        ' 〃 Bol
                    PSD(33, n) = Mid(GetA, 21, 10)        ' 〃 Boz = Bow + Boa
                    PSD(34, n) = Mid(GetA, 31, 10)       ' 中側の有効断面係数
            End Select
            ' Moves to the next PSD column whether or not a case matched.
            n = n + 1
        Loop
        ' Reads the line after the record chain. If it is empty, the skip loop below does not run.
        GetA = LineInput(1)

        'Job.General
        n = 1
        ' Skips a block of lines up to and including the next empty line; their content is not
        ' kept.
        Do While GetA <> ""
            GetA = LineInput(1)
        Loop
        n = 1
        ' Reads and discards exactly 100 lines, with n running from 1 to 101. If fewer remain,
        ' LineInput throws at end of file, and the exception leaves the handler after Finally
        ' closes the file.
        Do
            GetA = LineInput(1)
            n = n + 1
        Loop Until n > 100
        Finally
        ' Releases file number 1 on normal exit and also when any read above throws.
        FileClose(1)
        End Try
    End Sub

End Class
