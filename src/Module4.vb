' Saves the program's data to a text file on file number 1, asking first before overwriting an
' existing file. It writes a header tag, then the units and each data section through the Hozon
' routines in a fixed order, and finally refreshes the menu and the main window title.
Partial Module Module4
	Public Filename As String
    Public Lescom As String
    Private ArrayNum As Short
	
	Public Sub CloseFile(ByRef Filename As String)
		
		On Error GoTo ErrTrap

		' Dir returns an empty string for a missing file, so the prompt appears only when the file
		' exists; answering No leaves it unchanged.
		If Dir(Filename) <> Nothing Then
			If MsgBox("既存のファイルを上書きしますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, Lescom) = MsgBoxResult.No Then
				Exit Sub
			End If
		End If
		
		'データファイル出力
		FileOpen(1, Filename, OpenMode.Output)
		WriteLine(1, "LESCOMDATA07")
		
		' These calls write in sequence after the header, so reordering them changes the file
		' layout.
		HozonIso()
		HozonIso2()
		HozonIso3()
		HozonIso4()
		HozonIso5()
		HozonIso6()
		
		WriteLine(1, InputTani)
		WriteLine(1, OutputTani)
		
		WriteLine(1, ElseSyuruiA)
		HozonYKKIso1()
		HozonYKKIso2()
		HozonYKKIso3()
		HozonIso7()
		HozonIso8()
		HozonIso9()
		HozonIso10()
		HozonIso11()
		HozonIso12()
		HozonIso13()
		HozonIso14()
		HozonIso15()
		HozonIso16()
		HozonIso17()
		
		FileClose(1)
		UpdateMenu()
		
		MDIForm1.Text = "LESCOM SIMULATER" & Filename
		
		Exit Sub
' Any error closes file number 1, so a later save can open it again.
ErrTrap: 
		FileClose(1)
		MsgBox("ファイルを閉じるときにエラーが発生しました。もう一度実行してください。", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "LESCOM")
	End Sub
End Module
