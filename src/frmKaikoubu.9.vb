' Handles input on a form that chooses default values and flags. Three option buttons each put a
' fixed default number into the txtTyuku box with the same index, only if that box is empty or
' already holds that default, and show it in red. They also set exactly one of glassList.Kuki1 to
' Kuki3. The text boxes reset their colour on edit and clear any non-numeric entry, and their key
' handlers block commas. Four selection buttons set exactly one of Sou1 to Sou4, while other
' buttons clear name boxes or open other forms.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmKaikoubu
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' CheckedChanged fires both when a button is checked and when it is unchecked, so this
		' guard acts only for the newly checked one. The Checked lookup is late-bound because
		' Option Strict is Off.
		If eventSender.Checked Then
			
			' Option1 and txtTyuku are control arrays, and the same index pairs each option button
			' with its text box.
			Dim Index As Short = Option1.GetIndex(eventSender)
			' A value the user typed is kept. The default is written only when the box is empty or
			' already shows this default.
			If txtTyuku(Index).Text = "" Then
				' The Double is converted to text with the current culture, the same as CStr, so
				' the ElseIf comparison matches what this line writes.
				txtTyuku(Index).Text = 0.17
				' The colour must be set after the text. Writing the text raises
				' txtTyuku_TextChanged, which resets the colour, so setting red here restores the
				' red that marks a default.
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			ElseIf txtTyuku(Index).Text = CStr(0.17) Then 
				txtTyuku(Index).Text = 0.17
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			End If
			' Exactly one of the three flags is true at a time, and it records which option button
			' was chosen last.
			glassList.Kuki1 = True
			glassList.Kuki2 = False
			glassList.Kuki3 = False
		End If
	End Sub
	
	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = Option2.GetIndex(eventSender)
			If txtTyuku(Index).Text = "" Then
				' Same pattern as Option1, with its own default value.
				txtTyuku(Index).Text = 0.13
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			ElseIf txtTyuku(Index).Text = CStr(0.13) Then 
				txtTyuku(Index).Text = 0.13
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			End If
			' Only Kuki2 is true after this button is chosen.
			glassList.Kuki1 = False
			glassList.Kuki2 = True
			glassList.Kuki3 = False
		End If
	End Sub
	
	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			
			Dim Index As Short = Option3.GetIndex(eventSender)
			If txtTyuku(Index).Text = "" Then
				' Same pattern as Option1, with its own default value.
				txtTyuku(Index).Text = 0.086
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			ElseIf txtTyuku(Index).Text = CStr(0.086) Then 
				txtTyuku(Index).Text = 0.086
				txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			End If
			glassList.Kuki1 = False
			glassList.Kuki2 = False
			' Only Kuki3 is true after this button is chosen.
			glassList.Kuki3 = True
		End If
	End Sub
	
	Private Sub txtGaiki_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGaiki.TextChanged
		If txtGaiki.Text = "" Then Exit Sub
		' Each edit first resets the colour to a system colour. The text then turns red only on an
		' exact string match, so "0.043" turns red and "0.0430" does not.
		txtGaiki.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
		If txtGaiki.Text = "0.043" Then
			txtGaiki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		End If
		
		' A non-numeric entry shows a message and clears the box. Clearing it raises this handler
		' again with empty text, which returns at the first line.
		If IsNumeric(txtGaiki.Text) = False Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "LESCOM")
			txtGaiki.Text = ""
		End If
	End Sub
	
	Private Sub txtGaiki_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGaiki.KeyPress
		' Code 44 is the comma. Any other key is written back unchanged.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		If KeyAscii = 44 Then ',(コンマ)が入力されたとき
			KeyAscii = 0
			Beep()
			' ShowDialog blocks until the error form closes. Only after that is the comma
			' suppressed.
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			' Handled set to True stops the zeroed character from reaching the box.
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSitunai_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSitunai.TextChanged
		If txtSitunai.Text = "" Then Exit Sub
		txtSitunai.ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
		' Same colour rule as txtGaiki, with its own red-marked value.
		If txtSitunai.Text = "0.111" Then
			txtSitunai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
		End If
		
		' Same check as txtGaiki. Clearing the box re-enters this handler and stops at the
		' empty-text test.
		If IsNumeric(txtSitunai.Text) = False Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "LESCOM")
			txtSitunai.Text = ""
		End If
	End Sub
	
	Private Sub txtSitunai_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSitunai.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Same comma block as txtGaiki_KeyPress.
		If KeyAscii = 44 Then ',(コンマ)が入力されたとき
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtSosu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSosu.TextChanged
		Dim g As Double
		' Every text change, including a clear, maximizes the form.
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		g = Val(txtSosu.Text)
		
		' The test comes after Val, which returns 0 for empty text.
		If txtSosu.Text = "" Then
			Exit Sub
		End If
		
		If IsNumeric(txtSosu.Text) = False Then
			' This message uses the default style and title, unlike the other boxes.
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。")
			' Clearing re-enters this handler and exits at the empty-text test.
			txtSosu.Text = ""
		End If
	End Sub
	
	Private Sub txtSosu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSosu.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Same comma block as the other boxes.
		If KeyAscii = 44 Then ',(コンマ)が入力されたとき
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtTyuku_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtTyuku.TextChanged
		' One handler serves every element of the txtTyuku array. The index picks the element that
		' changed.
		Dim Index As Short = txtTyuku.GetIndex(eventSender)
		If txtTyuku(Index).Text = "" Then Exit Sub
		' No value turns red here. Any edit shows the normal colour, and only the option handlers
		' reapply red after they write a default.
		txtTyuku(Index).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000012)
		
		If IsNumeric(txtTyuku(Index).Text) = False Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "LESCOM")
			' Clearing re-enters this handler and exits at the empty-text test.
			txtTyuku(Index).Text = ""
		End If
	End Sub
	
	Private Sub txtTyuku_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTyuku.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtTyuku.GetIndex(eventSender)
		' Same comma block, applied to every element of the array.
		If KeyAscii = 44 Then ',(コンマ)が入力されたとき
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtGlassMenseki_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtGlassMenseki.TextChanged
		
	End Sub
	
	Private Sub txtSassiMenseki_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSassiMenseki.TextChanged
		
	End Sub
	
	Private Sub txtSassiKanryuritu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSassiKanryuritu.TextChanged
		
	End Sub
	
	Private Sub txtW_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtW.TextChanged
		
	End Sub
	
	Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
		
	End Sub
	
	Private Sub txtH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH.TextChanged
		
	End Sub
	
	Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
		
	End Sub
	
	Private Sub txtFrameNisyaSyutoku_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrameNisyaSyutoku.TextChanged
		
	End Sub
	
	Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
		
	End Sub
	
	Private Sub txtSassiSozai_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSassiSozai.TextChanged
		
	End Sub
	
	Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
		
	End Sub
	
	Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
		
	End Sub
	
	Private Sub txtSassiName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSassiName.TextChanged
		
	End Sub
	
	Private Sub Frame2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
	End Sub
	
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		frmSassiList.Show()
	End Sub
	
	Private Sub txtKaikoubu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKaikoubu.TextChanged
		
	End Sub
	
	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		' Show opens Form9 without blocking, so this form stays usable.
		Form9.Show()
	End Sub
	
	Private Sub _cmdSentaku_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdSentaku_0.Click
		' Each _cmdSentaku_n button sets Sou(n+1) true and the other three false, so exactly one
		' stays selected.
		Sou1 = True
		Sou2 = False
		Sou3 = False
		Sou4 = False
	End Sub
	
	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		' Opens frmSassiList without blocking.
		frmSassiList.Show()
	End Sub
	
	Private Sub _cmdSentaku_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdSentaku_1.Click
		Sou1 = False
		Sou2 = True
		Sou3 = False
		Sou4 = False
	End Sub
	
	Private Sub _cmdSentaku_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdSentaku_2.Click
		Sou1 = False
		Sou2 = False
		Sou3 = True
		Sou4 = False
	End Sub
	
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' Button1, Button3, Button5 and Button6 clear _txtSouname_0 to _txtSouname_3 respectively.
		_txtSouname_0.Text = ""
	End Sub
	
	Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		_txtSouname_1.Text = ""
	End Sub
	
	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		_txtSouname_2.Text = ""
	End Sub
	
	Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
		_txtSouname_3.Text = ""
	End Sub
	
	Private Sub _cmdSentaku_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cmdSentaku_3.Click
		' Only Sou4 is true after this button.
		Sou1 = False
		Sou2 = False
		Sou3 = False
		Sou4 = True
	End Sub
End Class
