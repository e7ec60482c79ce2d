Option Strict Off
Option Explicit On
Partial Friend Class frmZairyo
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' CheckedChanged fires both on the button that gains the check and on the one that loses it.
	''' The Checked test lets only the newly chosen group reload the list.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short

			List1.Items.Clear()
			' These set the process's current drive and folder to the program folder. FileOpen
			' below uses a full path anyway, so they matter only to code that later uses relative
			' paths.
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)

            ' InputTani 0 reads the "kinzoku" file and 1 reads "kinzoku-SI". Any other value reads
            ' no file and leaves List1 empty, while the flags and text boxes below are still set.
            If InputTani = 0 Then
                ' Filling starts at index 1. List item j, counted from 0, therefore matches index
                ' j + 1 of the Kinzoku arrays.
                i = 1
                ' File number 1 is fixed. If number 1 is already open, FileOpen raises an error.
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku", OpenMode.Input)
                ' Each record is five delimited fields, read in order into Kinzoku1 to Kinzoku5 at
                ' index i. If the field count is not a multiple of five, Input reads past the end
                ' of the file and raises an error.
                Do While Not EOF(1)
                    Input(1, Kinzoku1(i))
                    Input(1, Kinzoku2(i))
                    Input(1, Kinzoku3(i))
                    Input(1, Kinzoku4(i))
                    Input(1, Kinzoku5(i))
                    ' Only the first field of each record is listed; the other four stay in the
                    ' arrays under the same index.
                    List1.Items.Add(Kinzoku1(i))
                    i = i + 1
                Loop
                ' There is no error handling around the loop. If Input fails, file 1 stays open
                ' and the next FileOpen(1) in any of these handlers fails.
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Kinzoku1(i))
                    Input(1, Kinzoku2(i))
                    Input(1, Kinzoku3(i))
                    Input(1, Kinzoku4(i))
                    Input(1, Kinzoku5(i))
                    List1.Items.Add(Kinzoku1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If

			' After this handler exactly one flag, OP1, is True, marking the Kinzoku arrays as the
			' ones List1 now lists.
			OP1 = True
			OP2 = False
			OP3 = False
			OP4 = False
			OP5 = False
			OP6 = False
			OP7 = False
			OP8 = False
			OP9 = False
			OP10 = False
			OP11 = False
			OP12 = False
			OP13 = False
			' Both boxes are emptied every time the group changes.
			Text1.Text = ""
			Text2.Text = ""
		End If
	End Sub

	''' <summary>
	''' Same steps as Option1, using the Suna arrays, the "suna" or "suna-SI" file and flag OP2. The
	''' arrays are not cleared, so if a file has fewer records than an earlier load, the entries
	''' past its end keep their old values.
	''' </summary>
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short

			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)

            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Suna1(i))
                    Input(1, Suna2(i))
                    Input(1, Suna3(i))
                    Input(1, Suna4(i))
                    Input(1, Suna5(i))
                    List1.Items.Add(Suna1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Suna1(i))
                    Input(1, Suna2(i))
                    Input(1, Suna3(i))
                    Input(1, Suna4(i))
                    Input(1, Suna5(i))
                    List1.Items.Add(Suna1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If

			OP1 = False
			OP2 = True
			OP3 = False
			OP4 = False
			OP5 = False
			OP6 = False
			OP7 = False
			OP8 = False
			OP9 = False
			OP10 = False
			OP11 = False
			OP12 = False
			OP13 = False
			Text1.Text = ""
			Text2.Text = ""
		End If
	End Sub

	''' <summary>
	''' Same steps as Option1, using the Seni arrays, the "seni" or "seni-SI" file and flag OP10.
	''' Entries past the last record read keep the values of an earlier load.
	''' </summary>
	Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short

			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)

            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Seni1(i))
                    Input(1, Seni2(i))
                    Input(1, Seni3(i))
                    Input(1, Seni4(i))
                    Input(1, Seni5(i))
                    List1.Items.Add(Seni1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Seni1(i))
                    Input(1, Seni2(i))
                    Input(1, Seni3(i))
                    Input(1, Seni4(i))
                    Input(1, Seni5(i))
                    List1.Items.Add(Seni1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If

			OP1 = False
			OP2 = False
			OP3 = False
			OP4 = False
			OP5 = False
			OP6 = False
			OP7 = False
			OP8 = False
			OP9 = False
			OP10 = True
			OP11 = False
			OP12 = False
			OP13 = False
			Text1.Text = ""
			Text2.Text = ""
		End If
	End Sub

	''' <summary>
	''' Same steps as Option1, using the Jyusi arrays, the "jyusi" or "jyusi-SI" file and flag OP11.
	''' Entries past the last record read keep the values of an earlier load.
	''' </summary>
	Private Sub Option11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option11.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short

			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)

            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Jyusi1(i))
                    Input(1, Jyusi2(i))
                    Input(1, Jyusi3(i))
                    Input(1, Jyusi4(i))
                    Input(1, Jyusi5(i))
                    List1.Items.Add(Jyusi1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Jyusi1(i))
                    Input(1, Jyusi2(i))
                    Input(1, Jyusi3(i))
                    Input(1, Jyusi4(i))
                    Input(1, Jyusi5(i))
                    List1.Items.Add(Jyusi1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If

			OP1 = False
			OP2 = False
			OP3 = False
			OP4 = False
			OP5 = False
			OP6 = False
			OP7 = False
			OP8 = False
			OP9 = False
			OP10 = False
			OP11 = True
			OP12 = False
			OP13 = False
			Text1.Text = ""
			Text2.Text = ""
		End If
	End Sub

	''' <summary>
	''' Same steps as Option1, using the Sonota arrays, the "sonota" or "sonota-SI" file and flag
	''' OP12. Entries past the last record read keep the values of an earlier load.
	''' </summary>
	Private Sub Option12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short

			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)

            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sonota1(i))
                    Input(1, Sonota2(i))
                    Input(1, Sonota3(i))
                    Input(1, Sonota4(i))
                    Input(1, Sonota5(i))
                    List1.Items.Add(Sonota1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sonota1(i))
                    Input(1, Sonota2(i))
                    Input(1, Sonota3(i))
                    Input(1, Sonota4(i))
                    Input(1, Sonota5(i))
                    List1.Items.Add(Sonota1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If

			OP1 = False
			OP2 = False
			OP3 = False
			OP4 = False
			OP5 = False
			OP6 = False
			OP7 = False
			OP8 = False
			OP9 = False
			OP10 = False
			OP11 = False
			OP12 = True
			OP13 = False
			Text1.Text = ""
			Text2.Text = ""
		End If
	End Sub
End Class
