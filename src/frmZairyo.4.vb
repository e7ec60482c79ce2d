' Loads material records from data files into the list box and takes a thickness value for the
' chosen material. When one of the option buttons becomes checked, its handler clears the list and
' picks a file in the data folder under the application directory: the base file when InputTani is
' 0, or its "-SI" counterpart when it is 1. It reads that file into five parallel arrays starting
' at index 1 and lists the first field of each record. The handler then sets its own OP flag to
' True and all the other OP flags to False, and empties both text boxes. Thickness typed into
' Text2 is filtered on each keypress, checked on each change and then stored in Atusa.
Partial Friend Class frmZairyo
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナによって生成されたコード "
	''' <summary>
	''' Items are added in file order, so zero-based list position k matches array index k+1 of the
	''' arrays the last checked option filled; for example, the third record in the file is list
	''' item 2 and array element 3.
	''' </summary>
	Public WithEvents List1 As System.Windows.Forms.ListBox
	''' <summary>
	''' Thickness entry in millimetres, as the error message's 10 m = 10000 mm bound shows; every
	''' change is validated and copied to Atusa.
	''' </summary>
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
#End Region 
	
	''' <summary>
	''' CheckedChanged fires both when a button is checked and when it is unchecked, so the Checked
	''' test lets only the newly selected button reload the list and change the flags.
	''' </summary>
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			' Moves the working drive and directory to the application directory; the file path
			' below is built from the same directory.
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            ' InputTani chooses the file: 0 reads the base file and 1 reads the "-SI" file; any
            ' other value loads nothing, so the list stays empty while the flags and text boxes
            ' are still reset.
            If InputTani = 0 Then
                i = 1
                ' File number 1 is fixed, so no other file may be open on number 1 when this runs,
                ' or FileOpen raises an error.
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete", OpenMode.Input)
                ' EOF is tested only between records, so each pass reads five fields as one
                ' record; if the field count is not a multiple of five, the last Input reads past
                ' the end and raises an error.
                Do While Not EOF(1)
                    ' Filling starts at element 1 and element 0 is never written; i is a Short, so
                    ' it can count up to 32767 records.
                    Input(1, Concrete1(i))
                    Input(1, Concrete2(i))
                    Input(1, Concrete3(i))
                    Input(1, Concrete4(i))
                    Input(1, Concrete5(i))
                    List1.Items.Add(Concrete1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Concrete1(i))
                    Input(1, Concrete2(i))
                    Input(1, Concrete3(i))
                    Input(1, Concrete4(i))
                    Input(1, Concrete5(i))
                    List1.Items.Add(Concrete1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If
			
			' Only one flag is left True, which records which option filled the list and its
			' arrays.
			OP1 = False 
			OP2 = False 
			OP3 = True 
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
			' Clearing Text2 fires Text2_TextChanged, which returns at once on empty text, so
			' Atusa keeps its previous value until a new thickness is typed.
			Text1.Text = "" 
			Text2.Text = "" 
			
		End If
	End Sub
	
	''' <summary>
	''' Same sequence as Option3 but with the sakan files and Sakan arrays; it leaves only OP4 True.
	''' </summary>
	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sakan1(i))
                    Input(1, Sakan2(i))
                    Input(1, Sakan3(i))
                    Input(1, Sakan4(i))
                    Input(1, Sakan5(i))
                    List1.Items.Add(Sakan1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sakan1(i))
                    Input(1, Sakan2(i))
                    Input(1, Sakan3(i))
                    Input(1, Sakan4(i))
                    Input(1, Sakan5(i))
                    List1.Items.Add(Sakan1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If
			
			OP1 = False 
			OP2 = False 
			OP3 = False 
			OP4 = True 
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
	''' Same sequence with the wood files and Wood arrays; it leaves only OP5 True.
	''' </summary>
	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Wood1(i))
                    Input(1, Wood2(i))
                    Input(1, Wood3(i))
                    Input(1, Wood4(i))
                    Input(1, Wood5(i))
                    List1.Items.Add(Wood1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Wood1(i))
                    Input(1, Wood2(i))
                    Input(1, Wood3(i))
                    Input(1, Wood4(i))
                    Input(1, Wood5(i))
                    List1.Items.Add(Wood1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If
			
			OP1 = False 
			OP2 = False 
			OP3 = False 
			OP4 = False 
			OP5 = True 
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
	''' Same sequence with the sement files and Sement arrays; it leaves only OP6 True.
	''' </summary>
	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sement1(i))
                    Input(1, Sement2(i))
                    Input(1, Sement3(i))
                    Input(1, Sement4(i))
                    Input(1, Sement5(i))
                    List1.Items.Add(Sement1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Sement1(i))
                    Input(1, Sement2(i))
                    Input(1, Sement3(i))
                    Input(1, Sement4(i))
                    Input(1, Sement5(i))
                    List1.Items.Add(Sement1(i))
                    i = i + 1
                Loop
                FileClose(1)
            End If
			
			OP1 = False 
			OP2 = False 
			OP3 = False 
			OP4 = False 
			OP5 = False 
			OP6 = True 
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
	''' Same sequence with the yaki files and Yaki arrays; it leaves only OP7 True.
	''' </summary>
	Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Yaki1(i))
                    Input(1, Yaki2(i))
                    Input(1, Yaki3(i))
                    Input(1, Yaki4(i))
                    Input(1, Yaki5(i))
                    List1.Items.Add(Yaki1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Yaki1(i))
                    Input(1, Yaki2(i))
                    Input(1, Yaki3(i))
                    Input(1, Yaki4(i))
                    Input(1, Yaki5(i))
                    List1.Items.Add(Yaki1(i))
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
			OP7 = True 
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
	''' Same sequence with the asphalt files and Asphalt arrays; it leaves only OP8 True.
	''' </summary>
	Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Asphalt1(i))
                    Input(1, Asphalt2(i))
                    Input(1, Asphalt3(i))
                    Input(1, Asphalt4(i))
                    Input(1, Asphalt5(i))
                    List1.Items.Add(Asphalt1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Asphalt1(i))
                    Input(1, Asphalt2(i))
                    Input(1, Asphalt3(i))
                    Input(1, Asphalt4(i))
                    Input(1, Asphalt5(i))
                    List1.Items.Add(Asphalt1(i))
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
			OP8 = True 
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
	''' Same sequence, but the FiberB files fill the SeniB arrays; it leaves only OP9 True.
	''' </summary>
	Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
		If eventSender.Checked Then
			Dim i As Short
			
			List1.Items.Clear()
			ChDrive(My.Application.Info.DirectoryPath)
			ChDir(My.Application.Info.DirectoryPath)
			
            If InputTani = 0 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, SeniB1(i))
                    Input(1, SeniB2(i))
                    Input(1, SeniB3(i))
                    Input(1, SeniB4(i))
                    Input(1, SeniB5(i))
                    List1.Items.Add(SeniB1(i))
                    i = i + 1
                Loop
                FileClose(1)
            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, SeniB1(i))
                    Input(1, SeniB2(i))
                    Input(1, SeniB3(i))
                    Input(1, SeniB4(i))
                    Input(1, SeniB5(i))
                    List1.Items.Add(SeniB1(i))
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
			OP9 = True 
			OP10 = False 
			OP11 = False 
			OP12 = False 
			OP13 = False 
			Text1.Text = "" 
			Text2.Text = "" 
		End If
	End Sub
	
	''' <summary>
	''' Runs on every edit, including the clears done by this handler and by the option handlers.
	''' </summary>
	Private Sub Text2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.TextChanged
		'厚さが入力されたときのチェック、TEXT1_CHANGE にて計算開始
		
		If Text2.Text = "" Then Exit Sub
		
		' Setting Text2 to empty here runs this handler again, and that inner call stops at the
		' empty check; afterwards this call carries on with empty text.
		If Not IsNumeric(Text2.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。",MsgBoxStyle.Exclamation, "LESCOM")
			Text2.Text = ""
		End If
		
		' Val of empty text is 0, so text cleared above passes this test; for example, "12000"
		' gives 12000, which is at least 10000, so it is cleared, while "9999.9" is accepted.
		If Val(Text2.Text) >= 10000 Then
			MsgBox("厚さは、１０ｍ（１００００ｍｍ）未満の値を入力してください。",MsgBoxStyle.Exclamation, "LESCOM")
			Text2.Text = ""
		End If
		
		' Atusa gets the current text, which is empty after either rejection above.
		Atusa = Text2.Text 
		
	End Sub
	
	''' <summary>
	''' Screens each keystroke before it reaches Text2; only character code 44, the comma, is
	''' intercepted.
	''' </summary>
	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			' ShowDialog is modal, so typing pauses until frmError1 is closed.
			frmError1.ShowDialog()
		End If
		' Other keys are written back unchanged; for a comma, Chr(0) together with Handled = True
		' keeps the character out of the box.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

    End Sub

    ''' <summary>
    ''' Follows the same sequence as the other option handlers, but only InputTani 1 reads a file
    ''' (Tuika-SI into the Tuika arrays); with 0 the list stays empty, and in both cases only OP13
    ''' is left True.
    ''' </summary>
    Private Sub Option13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option13.CheckedChanged
        If eventSender.Checked Then
            Dim i As Short

            List1.Items.Clear()
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)

            If InputTani = 0 Then

            ElseIf InputTani = 1 Then
                i = 1
                FileOpen(1, My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\Tuika-SI", OpenMode.Input)
                Do While Not EOF(1)
                    Input(1, Tuika1(i))
                    Input(1, Tuika2(i))
                    Input(1, Tuika3(i))
                    Input(1, Tuika4(i))
                    Input(1, Tuika5(i))
                    List1.Items.Add(Tuika1(i))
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
            OP12 = False
            OP12 = False
            OP13 = True
            Text1.Text = ""
            Text2.Text = ""
        End If
    End Sub
End Class
