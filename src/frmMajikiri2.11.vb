' Reveals a form's input rows one at a time, each after a Yes/No confirmation. Button2 through
' Button12 form a chain: each click shows the next row's label, the _txt1, _txt4 and _txt5 boxes
' and the cboHekitai entry, then shows the button for the row after it. The only state involved is
' the Visible flags of these controls, so rows appear strictly in order. The _txt1_10 and _txt1_11
' boxes also ask a confirmation when clicked with the mouse.
Partial Friend Class frmMajikiri2
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Style 276 combines YesNo, the Critical icon and DefaultButton2, so pressing Enter picks No.
	''' Only a Yes answer calls Focus on the box; a No answer runs no code here.
	''' </summary>
	Private Sub _txt1_10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_10.MouseDown
        If MsgBox("間仕切りデータを追加しますか？", 276, "RENVETRO") = MsgBoxResult.Yes Then
			_txt1_10.Focus()
		Else

		End If

	End Sub

	Private Sub _txt1_10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _txt1_10.TextChanged
		
	End Sub

	''' <summary>
	''' Same confirmation as for _txt1_10, applied to the row-11 box; only Yes explicitly focuses
	''' it.
	''' </summary>
	Private Sub _txt1_11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_11.MouseDown
		If MsgBox("間仕切りデータを追加しますか？", 276, "RENVETRO") = MsgBoxResult.Yes Then
			_txt1_11.Focus()
		Else

		End If
	End Sub

	Private Sub _txt1_11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _txt1_11.TextChanged
		
	End Sub

	''' <summary>
	''' Reveals the controls with suffix 2, the third row, as the prompt says. Each control name
	''' carries a suffix one less than its button number.
	''' </summary>
	Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
		' Style 324 combines YesNo, the Information icon and DefaultButton2, so Enter declines.
		' Any answer other than Yes leaves the form unchanged.
		If MsgBox("3行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_2.Visible = True
			_txt1_2.Visible = True
			' cboHekitai is indexed by the same number that the other controls carry as a name
			' suffix.
			Me.cboHekitai(2).Visible = True
			_txt5_2.Visible = True
			_txt4_2.Visible = True
			' The next button appears only after this row is visible. This keeps rows from being
			' revealed out of order.
			Button4.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
		If MsgBox("4行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_3.Visible = True
			_txt1_3.Visible = True
			Me.cboHekitai(3).Visible = True
			_txt5_3.Visible = True
			_txt4_3.Visible = True
			Button5.Visible = True
		Else
			
		End If
	End Sub

	''' <summary>
	''' Starts the chain by revealing the second row, suffix 1. Its last step then exposes Button3.
	''' </summary>
	Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
		If MsgBox("2行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_1.Visible = True
			_txt1_1.Visible = True
			Me.cboHekitai(1).Visible = True
			_txt5_1.Visible = True
			_txt4_1.Visible = True
			Button3.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
		If MsgBox("5行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_4.Visible = True
			_txt1_4.Visible = True
			Me.cboHekitai(4).Visible = True
			_txt5_4.Visible = True
			_txt4_4.Visible = True
			Button6.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
		If MsgBox("6行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_5.Visible = True
			_txt1_5.Visible = True
			Me.cboHekitai(5).Visible = True
			_txt5_5.Visible = True
			_txt4_5.Visible = True
			Button7.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
		If MsgBox("7行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_6.Visible = True
			_txt1_6.Visible = True
			Me.cboHekitai(6).Visible = True
			_txt5_6.Visible = True
			_txt4_6.Visible = True
			Button8.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
		If MsgBox("8行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_7.Visible = True
			_txt1_7.Visible = True
			Me.cboHekitai(7).Visible = True
			_txt5_7.Visible = True
			_txt4_7.Visible = True
			Button9.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
		If MsgBox("9行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_8.Visible = True
			_txt1_8.Visible = True
			Me.cboHekitai(8).Visible = True
			_txt5_8.Visible = True
			_txt4_8.Visible = True
			Button10.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click
		If MsgBox("10行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_9.Visible = True
			_txt1_9.Visible = True
			Me.cboHekitai(9).Visible = True
			_txt5_9.Visible = True
			_txt4_9.Visible = True
			Button11.Visible = True
		Else
			
		End If
	End Sub

	''' <summary>
	''' Reveals suffix 10, which includes _txt1_10, whose MouseDown asks a separate confirmation.
	''' </summary>
	Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
		If MsgBox("11行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_10.Visible = True
			_txt1_10.Visible = True
			Me.cboHekitai(10).Visible = True
			_txt5_10.Visible = True
			_txt4_10.Visible = True
			Button12.Visible = True
		Else
			
		End If
	End Sub

	''' <summary>
	''' Ends the chain by revealing suffix 11, the twelfth row. Unlike the earlier buttons, it shows
	''' no further button, so twelve rows is the limit.
	''' </summary>
	Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
		If MsgBox("12行目を追加します", 324, "RENVETRO") = MsgBoxResult.Yes Then
			_lblNumber_11.Visible = True
			_txt1_11.Visible = True
			Me.cboHekitai(11).Visible = True
			_txt5_11.Visible = True
			_txt4_11.Visible = True
		Else
			
		End If
	End Sub

	Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		
	End Sub

	Private Sub _txt5_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _txt5_1.TextChanged
		
	End Sub

	Private Sub _cboHekitai_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _cboHekitai_2.SelectedIndexChanged
		
	End Sub
End Class
