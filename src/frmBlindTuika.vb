''' <summary>
''' Collects a name plus thirteen numbers (an R value, six solar transmittance terms and six solar
''' reflectance terms), appends them as one record to the list file, and reloads that file into the
''' shared BlindList arrays and frmBlindList's list box. Every numeric box pairs a KeyPress handler
''' that swallows commas with a TextChanged handler that empties any text IsNumeric rejects, so only
''' blank boxes can reach Command1_Click. Command1_Click writes only when BlindList.BOP1 is True;
''' either way it closes this form and shows frmBlindList. Command2 closes without writing.
''' </summary>
Friend Class frmBlindTuika
	Inherits System.Windows.Forms.Form
	
	
	
	''' <summary>
	''' The checks run in screen order and stop at the first empty field, which gets the message and
	''' the focus. Nothing is written until all fourteen boxes are filled. Numeric form is enforced
	''' while typing, and a lone "-" left in a coefficient box is treated here as empty.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		If txtName.Text = "" Then
			MsgBox("新規に登録したいブラインド名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtName.Focus()
			
			Exit Sub
		End If
		
		' The R-value box is checked only for empty because its TextChanged handler clears a lone
		' "-", so that text can never remain there.
		If txtNetu.Text = "" Then
			MsgBox("熱抵抗値（Ｒ値)を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtNetu.Focus()
			
			Exit Sub
		End If
		
		If txtToka1.Text = "" Or txtToka1.Text = "-" Then
			MsgBox("日射透過率　係数１を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka1.Focus()
			
			Exit Sub
		End If
		
		If txtToka2.Text = "" Or txtToka2.Text = "-" Then
			MsgBox("日射透過率　係数２を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka2.Focus()
			
			Exit Sub
		End If
		
		If txtToka3.Text = "" Or txtToka3.Text = "-" Then
			MsgBox("日射透過率　係数３を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka3.Focus()
			
			Exit Sub
		End If
		
		If txtToka4.Text = "" Or txtToka4.Text = "-" Then
			MsgBox("日射透過率　係数４を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka4.Focus()
			
			Exit Sub
		End If
		
		If txtToka5.Text = "" Or txtToka5.Text = "-" Then
			MsgBox("日射透過率　係数５を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka5.Focus()
			
			Exit Sub
		End If
		
		If txtToka6.Text = "" Or txtToka6.Text = "-" Then
			MsgBox("日射透過率　実数を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtToka6.Focus()
			
			Exit Sub
		End If
		
		If txtHansya1.Text = "" Or txtHansya1.Text = "-" Then
			MsgBox("日射反射率　係数１を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya1.Focus()
			
			Exit Sub
		End If
		
		If txtHansya2.Text = "" Or txtHansya2.Text = "-" Then
			MsgBox("日射反射率　係数２を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya2.Focus()
			
			Exit Sub
		End If
		
		If txtHansya3.Text = "" Or txtHansya3.Text = "-" Then
			MsgBox("日射反射率　係数３を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya3.Focus()
			
			Exit Sub
		End If
		
		If txtHansya4.Text = "" Or txtHansya4.Text = "-" Then
			MsgBox("日射反射率　係数４を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya4.Focus()
			
			Exit Sub
		End If
		
		If txtHansya5.Text = "" Or txtHansya5.Text = "-" Then
			MsgBox("日射反射率　係数５を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya5.Focus()
			
			Exit Sub
		End If
		
		If txtHansya6.Text = "" Or txtHansya6.Text = "-" Then
			MsgBox("日射反射率　係数６を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			txtHansya6.Focus()
			
			Exit Sub
		End If
		
		
		' The list file is opened by a bare relative name, so the current drive and folder are
		' pointed at the application folder first.
		ChDrive(My.Application.Info.DirectoryPath)
		ChDir(My.Application.Info.DirectoryPath)
		
		' w7 is the 1-based record index into the BlindYoso arrays and counts up as records are
		' read back.
		Dim w1, w2, w3, w4, w5, w6 As Object
		Dim w7 As Object
		
		w1 = ""
		w2 = 1
		w7 = 1
		
		If BlindList.BOP1 = True Then
			' Dir gives back the file name only when the file already exists in the current
			' folder, so the record is appended to an existing list file rather than a new one.
			w1 = Dir("blindlistA")
			FileOpen(1, w1, OpenMode.Append)
			' WriteLine puts the fourteen fields on one line, comma-separated and with strings in
			' double quotes. Double quotes in the name become single quotes so none can end the
			' quoted field early when Input reads it back. The field order must match the
			' BlindYoso1A to 14A reads below.
			WriteLine(1, Replace(txtName.Text, """", "'"), txtNetu.Text, txtToka1.Text, txtToka2.Text, txtToka3.Text, txtToka4.Text, txtToka5.Text, txtToka6.Text, txtHansya1.Text, txtHansya2.Text, txtHansya3.Text, txtHansya4.Text, txtHansya5.Text, txtHansya6.Text)
			' The file is closed before it is reopened for input, so the appended line is on disk
			' when the reread starts.
			FileClose(1)
			' The whole file is reread, so the list is emptied first; otherwise every earlier name
			' would appear twice.
			frmBlindList.List1.Items.Clear()
			w7 = 1
			FileOpen(1, w1, OpenMode.Input)
			' Input reads field by field, not line by line, so each record must hold exactly
			' fourteen fields or later slots shift. With three records, w7 takes 1, 2 and 3 and
			' ends at 4. Array slot n then matches list item n - 1.
			Do Until EOF(1)
				Input(1, Project1.BlindList.BlindYoso1A(w7))
				Input(1, Project1.BlindList.BlindYoso2A(w7))
				Input(1, Project1.BlindList.BlindYoso3A(w7))
				Input(1, Project1.BlindList.BlindYoso4A(w7))
				Input(1, Project1.BlindList.BlindYoso5A(w7))
				Input(1, Project1.BlindList.BlindYoso6A(w7))
				Input(1, Project1.BlindList.BlindYoso7A(w7))
				Input(1, Project1.BlindList.BlindYoso8A(w7))
				Input(1, Project1.BlindList.BlindYoso9A(w7))
				Input(1, Project1.BlindList.BlindYoso10A(w7))
				Input(1, Project1.BlindList.BlindYoso11A(w7))
				Input(1, Project1.BlindList.BlindYoso12A(w7))
				Input(1, Project1.BlindList.BlindYoso13A(w7))
				Input(1, Project1.BlindList.BlindYoso14A(w7))
				' Only the name field is shown in the list; the other thirteen values stay in the
				' shared arrays under the same index.
				frmBlindList.List1.Items.Add(Project1.BlindList.BlindYoso1A(w7))
				w7 = w7 + 1
				
			Loop 
			FileClose(1)
			
		End If
		
		' This form is closed before the list form is shown, whether or not anything was written.
		Me.Close()
		frmBlindList.Show()
		
	End Sub
	
	''' <summary>
	''' Closes without writing, so neither the file nor the shared arrays change.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' A lone "-" is let through as the start of a negative number. Any other non-numeric text
	''' shows the message and empties the box. The whole entry is lost, not just the last character:
	''' "0.5x" becomes "". Emptying the box raises this event again, which stops at the empty check.
	''' </summary>
	Private Sub txtHansya1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya1.TextChanged
		
		If txtHansya1.Text = "" Or txtHansya1.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya1.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya1.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Key code 44 is the comma. Setting it to 0 and marking the event handled keeps the character
	''' out of the box, after a beep and the modal frmError1 dialog.
	''' </summary>
	Private Sub txtHansya1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Same rule as txtHansya1: empty or "-" is left alone, anything else IsNumeric rejects is
	''' cleared.
	''' </summary>
	Private Sub txtHansya2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya2.TextChanged
		
		If txtHansya2.Text = "" Or txtHansya2.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya2.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya2.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Same comma block as txtHansya1, so no reflectance term can contain a comma.
	''' </summary>
	Private Sub txtHansya2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtHansya3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya3.TextChanged
		
		If txtHansya3.Text = "" Or txtHansya3.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya3.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya3.Text = ""
		End If
		
	End Sub
	
	Private Sub txtHansya3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtHansya4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya4.TextChanged
		
		If txtHansya4.Text = "" Or txtHansya4.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya4.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya4.Text = ""
		End If
		
	End Sub
	
	Private Sub txtHansya4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtHansya5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya5.TextChanged
		
		If txtHansya5.Text = "" Or txtHansya5.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya5.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya5.Text = ""
		End If
		
	End Sub
	
	Private Sub txtHansya5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Last of the reflectance boxes; its value is the fourteenth field written and read back.
	''' </summary>
	Private Sub txtHansya6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya6.TextChanged
		
		If txtHansya6.Text = "" Or txtHansya6.Text = "-" Then Exit Sub
		If Not IsNumeric(txtHansya6.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtHansya6.Text = ""
		End If
		
	End Sub
	
	Private Sub txtHansya6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Unlike the coefficient boxes, only empty is exempt here. Typing "-" first is cleared at
	''' once, so a negative R value cannot be started with a minus sign.
	''' </summary>
	Private Sub txtNetu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetu.TextChanged
		
		If txtNetu.Text = "" Then Exit Sub
		If Not IsNumeric(txtNetu.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtNetu.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Comma block as for the other boxes; the R value is the second field of each record.
	''' </summary>
	Private Sub txtNetu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetu.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Transmittance boxes follow the coefficient rule: empty and a lone "-" wait for more input,
	''' and other non-numeric text is cleared.
	''' </summary>
	Private Sub txtToka1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka1.TextChanged
		
		If txtToka1.Text = "" Or txtToka1.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka1.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka1.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Commas are swallowed before they reach the box, so TextChanged only ever sees text without
	''' them.
	''' </summary>
	Private Sub txtToka1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtToka2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka2.TextChanged
		
		If txtToka2.Text = "" Or txtToka2.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka2.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka2.Text = ""
		End If
		
	End Sub
	
	Private Sub txtToka2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtToka3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka3.TextChanged
		
		If txtToka3.Text = "" Or txtToka3.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka3.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka3.Text = ""
		End If
		
	End Sub
	
	Private Sub txtToka3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtToka4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka4.TextChanged
		
		If txtToka4.Text = "" Or txtToka4.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka4.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka4.Text = ""
		End If
		
	End Sub
	
	Private Sub txtToka4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtToka5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka5.TextChanged
		
		If txtToka5.Text = "" Or txtToka5.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka5.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka5.Text = ""
		End If
		
	End Sub
	
	Private Sub txtToka5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' The sixth transmittance value is the eighth field written, directly before the six
	''' reflectance terms.
	''' </summary>
	Private Sub txtToka6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka6.TextChanged
		
		If txtToka6.Text = "" Or txtToka6.Text = "-" Then Exit Sub
		If Not IsNumeric(txtToka6.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			txtToka6.Text = ""
		End If
		
	End Sub
	
	''' <summary>
	''' Same comma block; frmError1 is shown modally, so typing resumes only after it is closed.
	''' </summary>
	Private Sub txtToka6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
