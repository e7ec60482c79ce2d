' Deletes one record from a materials data file and refreshes the form's list to match. The
' handler picks the file from the first true flag among zairyo.OP1 to OP12, and
' taniModule.InputTani chooses between the plain file and its "-SI" twin. Each branch runs the
' same three passes on file number 1. It reads every five-field record into the matching zairyo
' arrays, rewrites the file without the selected record, then reads the file again to refill List1
' with each record's first field. List1's row order must match the record order in the file,
' because the list position is the only link to the record being deleted.
Option Strict Off
Option Explicit On
Partial Friend Class frmZairyo
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The list shows records in file order, so removing list position k means removing the k-th
	''' record of the file. All data moves through the shared zairyo arrays, which are overwritten
	''' here.
	''' </summary>
	Private Sub Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command4.Click
		Dim i As Short
		Dim i2 As Short
		Dim i3 As Short
		Dim i4 As Short
		' Holds the full path of the data file chosen below, as built from the application folder
		' and a category name.
		Dim n As Object
        ' Despite its name, this holds the record count read in the first pass, and it bounds the
        ' rewrite loop.
        Dim filename As Short

        ' Nothing is selected, so the handler shows a message and leaves the file and list
        ' untouched.
        If List1.SelectedIndex = -1 Then
            MsgBox("削除するものをリストから選択してください。", MsgBoxStyle.Information, "LESCOM")
            Exit Sub
        End If

        ' Converts the zero-based list index to the one-based record number used by the arrays and
        ' the rewrite loop; for example, selecting the third row (index 2) gives i = 3.
        i = List1.SelectedIndex + 1
        ' The first read pass fills array slots starting at 1, so slot 0 is never used.
        i2 = 1
        ' i3 is reset by the For loop anyway; this start value has no effect.
        i3 = 1
        ' The refresh pass also fills slots starting at 1, so after the rewrite the arrays line up
        ' with the new file again.
        i4 = 1
        n = ""

        ' Makes the application folder the current drive and directory before any file access; the
        ' paths below are already absolute, so this only changes process-wide state.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        ' Only the first true flag is handled, so if several flags were set, the earlier category
        ' would win.
        If zairyo.OP1 = True Then
            ' InputTani 0 selects the plain file and 1 selects the "-SI" file; each category keeps
            ' one file per unit system, and only the selected one is changed.
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku-SI"
            End If

            ' Handle 1 is reused for all three passes, so each pass must close it before the next
            ' FileOpen.
            FileOpen(1, n, OpenMode.Input)

            ' Each record is five comma-separated fields read in a fixed order. A short last
            ' record would make Input fail, leaving handle 1 open.
            While Not EOF(1)
                Input(1, zairyo.Kinzoku1(i2))
                Input(1, zairyo.Kinzoku2(i2))
                Input(1, zairyo.Kinzoku3(i2))
                Input(1, zairyo.Kinzoku4(i2))
                Input(1, zairyo.Kinzoku5(i2))
                ' After the loop, i2 is one past the last filled slot; five records leave i2 = 6.
                i2 = i2 + 1
            End While

            ' The file must be fully read into memory before this point, because opening it for
            ' Output below truncates it.
            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            ' Record count, for example 6 - 1 = 5; an empty file gives 0, and the rewrite loop
            ' below then writes nothing.
            filename = i2 - 1

            ' Copies every record except number i back in its original order. With five records
            ' and i = 3, records 1, 2, 4 and 5 are written, so the file shrinks to four lines.
            For i3 = 1 To filename
                ' Jumping to the label just before Next skips the write for the selected record
                ' only. An i larger than the count matches nothing, so the whole file is rewritten
                ' unchanged.
                If i3 = i Then GoTo kinzoku
                ' WriteLine quotes strings and separates fields with commas, which is the format
                ' Input reads back in the next pass.
                WriteLine(1, zairyo.Kinzoku1(i3), zairyo.Kinzoku2(i3), zairyo.Kinzoku3(i3), zairyo.Kinzoku4(i3), zairyo.Kinzoku5(i3))
kinzoku:
            Next 

            FileClose(1)
            ' The list is cleared and rebuilt from the rewritten file, so each row position again
            ' matches a record number.
            List1.Items.Clear()
            ' The refresh pass overwrites slots 1 to count-1; the old last slot keeps its earlier
            ' values, because fewer records are read back.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Kinzoku1(i4))
                Input(1, zairyo.Kinzoku2(i4))
                Input(1, zairyo.Kinzoku3(i4))
                Input(1, zairyo.Kinzoku4(i4))
                Input(1, zairyo.Kinzoku5(i4))
                ' Only the first field of each record is shown in the list; the other four fields
                ' stay in the arrays.
                List1.Items.Add(zairyo.Kinzoku1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP2 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna-SI"
            End If

            ' Same first pass as above, this time filling the Suna arrays.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Suna1(i2))
                Input(1, zairyo.Suna2(i2))
                Input(1, zairyo.Suna3(i2))
                Input(1, zairyo.Suna4(i2))
                Input(1, zairyo.Suna5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            ' Same skip-and-copy rewrite as the first branch, on the Suna arrays.
            For i3 = 1 To filename
                If i3 = i Then GoTo suna
                WriteLine(1, zairyo.Suna1(i3), zairyo.Suna2(i3), zairyo.Suna3(i3), zairyo.Suna4(i3), zairyo.Suna5(i3))
suna:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Suna1(i4))
                Input(1, zairyo.Suna2(i4))
                Input(1, zairyo.Suna3(i4))
                Input(1, zairyo.Suna4(i4))
                Input(1, zairyo.Suna5(i4))
                List1.Items.Add(zairyo.Suna1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP3 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete-SI"
            End If

            ' Reads every Concrete record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Concrete1(i2))
                Input(1, zairyo.Concrete2(i2))
                Input(1, zairyo.Concrete3(i2))
                Input(1, zairyo.Concrete4(i2))
                Input(1, zairyo.Concrete5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            ' Writes all Concrete records except number i.
            For i3 = 1 To filename
                If i3 = i Then GoTo concrete
                WriteLine(1, zairyo.Concrete1(i3), zairyo.Concrete2(i3), zairyo.Concrete3(i3), zairyo.Concrete4(i3), zairyo.Concrete5(i3))
concrete:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Concrete1(i4))
                Input(1, zairyo.Concrete2(i4))
                Input(1, zairyo.Concrete3(i4))
                Input(1, zairyo.Concrete4(i4))
                Input(1, zairyo.Concrete5(i4))
                List1.Items.Add(zairyo.Concrete1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP4 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan-SI"
            End If

            ' Reads every Sakan record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sakan1(i2))
                Input(1, zairyo.Sakan2(i2))
                Input(1, zairyo.Sakan3(i2))
                Input(1, zairyo.Sakan4(i2))
                Input(1, zairyo.Sakan5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo sakan
                WriteLine(1, zairyo.Sakan1(i3), zairyo.Sakan2(i3), zairyo.Sakan3(i3), zairyo.Sakan4(i3), zairyo.Sakan5(i3))
sakan:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sakan1(i4))
                Input(1, zairyo.Sakan2(i4))
                Input(1, zairyo.Sakan3(i4))
                Input(1, zairyo.Sakan4(i4))
                Input(1, zairyo.Sakan5(i4))

                ' The list shows only the first Sakan field for each record.
                List1.Items.Add(zairyo.Sakan1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP5 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood-SI"
            End If
            ' Reads every Wood record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Wood1(i2))
                Input(1, zairyo.Wood2(i2))
                Input(1, zairyo.Wood3(i2))
                Input(1, zairyo.Wood4(i2))
                Input(1, zairyo.Wood5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo wood
                WriteLine(1, zairyo.Wood1(i3), zairyo.Wood2(i3), zairyo.Wood3(i3), zairyo.Wood4(i3), zairyo.Wood5(i3))
wood:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Wood1(i4))
                Input(1, zairyo.Wood2(i4))
                Input(1, zairyo.Wood3(i4))
                Input(1, zairyo.Wood4(i4))
                Input(1, zairyo.Wood5(i4))
                List1.Items.Add(zairyo.Wood1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP6 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement-SI"
            End If

            ' Reads every Sement record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sement1(i2))
                Input(1, zairyo.Sement2(i2))
                Input(1, zairyo.Sement3(i2))
                Input(1, zairyo.Sement4(i2))
                Input(1, zairyo.Sement5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo sement
                WriteLine(1, zairyo.Sement1(i3), zairyo.Sement2(i3), zairyo.Sement3(i3), zairyo.Sement4(i3), zairyo.Sement5(i3))
sement:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sement1(i4))
                Input(1, zairyo.Sement2(i4))
                Input(1, zairyo.Sement3(i4))
                Input(1, zairyo.Sement4(i4))
                Input(1, zairyo.Sement5(i4))
                List1.Items.Add(zairyo.Sement1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP7 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki-SI"
            End If
            ' Reads every Yaki record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Yaki1(i2))
                Input(1, zairyo.Yaki2(i2))
                Input(1, zairyo.Yaki3(i2))
                Input(1, zairyo.Yaki4(i2))
                Input(1, zairyo.Yaki5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo yaki
                WriteLine(1, zairyo.Yaki1(i3), zairyo.Yaki2(i3), zairyo.Yaki3(i3), zairyo.Yaki4(i3), zairyo.Yaki5(i3))
yaki:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Yaki1(i4))
                Input(1, zairyo.Yaki2(i4))
                Input(1, zairyo.Yaki3(i4))
                Input(1, zairyo.Yaki4(i4))
                Input(1, zairyo.Yaki5(i4))
                List1.Items.Add(zairyo.Yaki1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP8 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt-SI"
            End If
            ' Reads every Asphalt record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Asphalt1(i2))
                Input(1, zairyo.Asphalt2(i2))
                Input(1, zairyo.Asphalt3(i2))
                Input(1, zairyo.Asphalt4(i2))
                Input(1, zairyo.Asphalt5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo asphalt
                WriteLine(1, zairyo.Asphalt1(i3), zairyo.Asphalt2(i3), zairyo.Asphalt3(i3), zairyo.Asphalt4(i3), zairyo.Asphalt5(i3))
asphalt:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Asphalt1(i4))
                Input(1, zairyo.Asphalt2(i4))
                Input(1, zairyo.Asphalt3(i4))
                Input(1, zairyo.Asphalt4(i4))
                Input(1, zairyo.Asphalt5(i4))
                List1.Items.Add(zairyo.Asphalt1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP9 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB-SI"
            End If
            ' This category uses the FiberB file names but fills the SeniB arrays.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.SeniB1(i2))
                Input(1, zairyo.SeniB2(i2))
                Input(1, zairyo.SeniB3(i2))
                Input(1, zairyo.SeniB4(i2))
                Input(1, zairyo.SeniB5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo seniB
                WriteLine(1, zairyo.SeniB1(i3), zairyo.SeniB2(i3), zairyo.SeniB3(i3), zairyo.SeniB4(i3), zairyo.SeniB5(i3))
seniB:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.SeniB1(i4))
                Input(1, zairyo.SeniB2(i4))
                Input(1, zairyo.SeniB3(i4))
                Input(1, zairyo.SeniB4(i4))
                Input(1, zairyo.SeniB5(i4))
                List1.Items.Add(zairyo.SeniB1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP10 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni-SI"
            End If
            ' Reads every Seni record before the file is truncated below.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Seni1(i2))
                Input(1, zairyo.Seni2(i2))
                Input(1, zairyo.Seni3(i2))
                Input(1, zairyo.Seni4(i2))
                Input(1, zairyo.Seni5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                If i3 = i Then GoTo seni
                WriteLine(1, zairyo.Seni1(i3), zairyo.Seni2(i3), zairyo.Seni3(i3), zairyo.Seni4(i3), zairyo.Seni5(i3))
seni:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Seni1(i4))
                Input(1, zairyo.Seni2(i4))
                Input(1, zairyo.Seni3(i4))
                Input(1, zairyo.Seni4(i4))
                Input(1, zairyo.Seni5(i4))
                List1.Items.Add(zairyo.Seni1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP11 = True Then
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi-SI"
            End If
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Jyusi1(i2))
                Input(1, zairyo.Jyusi2(i2))
                Input(1, zairyo.Jyusi3(i2))
                Input(1, zairyo.Jyusi4(i2))
                Input(1, zairyo.Jyusi5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            For i3 = 1 To filename
                ' The jump target here is spelled differently from the array names, but it plays
                ' the same role as the other skip labels.
                If i3 = i Then GoTo jusi
                WriteLine(1, zairyo.Jyusi1(i3), zairyo.Jyusi2(i3), zairyo.Jyusi3(i3), zairyo.Jyusi4(i3), zairyo.Jyusi5(i3))
jusi:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Jyusi1(i4))
                Input(1, zairyo.Jyusi2(i4))
                Input(1, zairyo.Jyusi3(i4))
                Input(1, zairyo.Jyusi4(i4))
                Input(1, zairyo.Jyusi5(i4))
                List1.Items.Add(zairyo.Jyusi1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        ElseIf zairyo.OP12 = True Then
            ' In this category, list rows 0 to 2 (records 1 to 3) are refused before any file is
            ' opened. The check runs ahead of the path choice, so the file is never touched in
            ' that case. All three comparisons are evaluated, because Or does not short-circuit,
            ' which is harmless here.
            If List1.SelectedIndex = 0 Or List1.SelectedIndex = 1 Or List1.SelectedIndex = 2 Then
                MsgBox("中空層データは削除しないでください。", vbInformation, "LESCOM")
                Exit Sub
            End If
            If taniModule.InputTani = 0 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota"
            ElseIf taniModule.InputTani = 1 Then
                n = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota-SI"
            End If
            ' Reads every Sonota record; the first three records are kept by the check above.
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sonota1(i2))
                Input(1, zairyo.Sonota2(i2))
                Input(1, zairyo.Sonota3(i2))
                Input(1, zairyo.Sonota4(i2))
                Input(1, zairyo.Sonota5(i2))
                i2 = i2 + 1
            End While

            FileClose(1)
            FileOpen(1, n, OpenMode.Output)
            filename = i2 - 1

            ' Because i is at least 4 in this branch, the first three records are always written
            ' back.
            For i3 = 1 To filename
                If i3 = i Then GoTo sonota
                WriteLine(1, zairyo.Sonota1(i3), zairyo.Sonota2(i3), zairyo.Sonota3(i3), zairyo.Sonota4(i3), zairyo.Sonota5(i3))
sonota:
            Next 

            FileClose(1)
            List1.Items.Clear()
            FileOpen(1, n, OpenMode.Input)

            While Not EOF(1)
                Input(1, zairyo.Sonota1(i4))
                Input(1, zairyo.Sonota2(i4))
                Input(1, zairyo.Sonota3(i4))
                Input(1, zairyo.Sonota4(i4))
                Input(1, zairyo.Sonota5(i4))
                List1.Items.Add(zairyo.Sonota1(i4))
                i4 = i4 + 1
            End While

            FileClose(1)
        End If

        ' Clears the two text boxes after any completed deletion, so no fields from the removed
        ' record stay on screen. The early exits above return before reaching this point.
        Text1.Text = ""
        Text2.Text = ""
    End Sub
End Class
