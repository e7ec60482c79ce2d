' Validates what the user types into several text boxes and control arrays on this form. Each
' TextChanged handler clears a box whose text is not numeric, and some also reject out-of-range
' values after a message box. Each KeyPress handler blocks the comma key by showing frmError1
' modally and marking the key handled. Clearing a box sets Text, which raises TextChanged again;
' the empty-text check at the start of each handler ends that second call.
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

	Private Sub txtAtusa_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtAtusa.TextChanged
		' GetIndex maps the sender to its position in the txtAtusa control array, so this one
		' handler serves every box in the array.
		Dim Index As Short = txtAtusa.GetIndex(eventSender)
		' Besides skipping empty boxes, this early exit ends the nested TextChanged call raised
		' when this handler itself sets Text to "".
		If txtAtusa(Index).Text = "" Then Exit Sub
		If Not IsNumeric(txtAtusa(Index).Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "RENVETRO")
			txtAtusa(Index).Text = ""
		End If
		' Val("") is 0, so a box cleared above passes this check. Values of 10000 or more are
		' rejected, so only values below 10000 are accepted.
		If Val(txtAtusa(Index).Text) >= 10000 Then
			MsgBox("厚さは、１０ｍ（１００００ｍｍ）未満の値を入力してください。", MsgBoxStyle.Exclamation, "RENVETRO")
			txtAtusa(Index).Text = ""
		End If
	End Sub
	
	Private Sub txtAtusa_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAtusa.KeyPress
		' KeyAscii 44 is the comma character; every other key passes through unchanged.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtAtusa.GetIndex(eventSender)
		' A comma is refused here rather than in TextChanged, so it never reaches the text; e.g.
		' typing 1, comma, 5 leaves "15".
		If KeyAscii = 44 Then
			KeyAscii = 0
			Beep()
			frmError1.ShowDialog()
		End If
		' Writing Chr(0) back and setting Handled together discard the key; for any other key this
		' writes back the same character.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub txtNetudendo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetudendo.TextChanged
		Dim Index As Short = txtNetudendo.GetIndex(eventSender)
		If txtNetudendo(Index).Text = "" Then Exit Sub
		If Not IsNumeric(txtNetudendo(Index).Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "RENVETRO")
			txtNetudendo(Index).Text = ""
		End If
		' A value of 0, including a box just cleared above, passes because of the first test; the
		' second rejects negatives and tiny positives, e.g. -5 or 0.00005 are cleared while 0.0001
		' and 1 are kept.
		If Val(txtNetudendo(Index).Text) <> 0 And Val(txtNetudendo(Index).Text) < 0.0001 Then
			MsgBox("熱伝導率は、0.0001より大きい値を入力してください。", MsgBoxStyle.Critical, "RENVETRO")
			txtNetudendo(Index).Text = ""
		End If
	End Sub
	
	Private Sub txtNetudendo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetudendo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Same comma filter as the txtAtusa array; the index is computed but the check does not
		' depend on which box fired.
		Dim Index As Short = txtNetudendo.GetIndex(eventSender)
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
	
	Private Sub txtNetudentatu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetudentatu.TextChanged
		
		' txtNetudentatu is a single control, not an array, so there is no index lookup and only
		' the numeric check applies.
		If txtNetudentatu.Text = "" Then Exit Sub
		If Not IsNumeric(txtNetudentatu.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "RENVETRO")
			txtNetudentatu.Text = ""
		End If
	End Sub
	
	Private Sub txtNetudentatu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetudentatu.KeyPress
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
	
	Private Sub txtNetuyoryo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetuyoryo.TextChanged
		' Only the numeric check is made for this array; no range limit is enforced here.
		Dim Index As Short = txtNetuyoryo.GetIndex(eventSender)
		If txtNetuyoryo(Index).Text = "" Then Exit Sub
		If Not IsNumeric(txtNetuyoryo(Index).Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Exclamation, "RENVETRO")
			txtNetuyoryo(Index).Text = ""
		End If
	End Sub
	
	Private Sub txtNetuyoryo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetuyoryo.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = txtNetuyoryo.GetIndex(eventSender)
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
	
	Private Sub txtSosu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSosu.TextChanged
        Dim iSu As Short
        ' This runs before the empty check, so every change to txtSosu, including clearing it,
        ' maximizes the form.
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        iSu = Val(txtSosu.Text)

        ' Val has already been applied to the text above, before this empty and numeric
        ' validation.
        If txtSosu.Text = "" Then Exit Sub
		If Not IsNumeric(txtSosu.Text) Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。")
			txtSosu.Text = ""
		End If
	End Sub
	
	Private Sub txtSosu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtSosu.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' Same comma rejection as the other boxes, keeping the decimal text free of commas.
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

    Private Sub _cmdSentaku_0_Click(sender As Object, e As EventArgs) Handles _cmdSentaku_0.Click

    End Sub

    Private Sub _txtNetuyoryo_0_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_0.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_1_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_1.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_2_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_2.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_3_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_3.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_4_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_4.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_5_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_5.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_6_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_6.TextChanged

    End Sub

    Private Sub _txtNetuyoryo_7_TextChanged(sender As Object, e As EventArgs) Handles _txtNetuyoryo_7.TextChanged

    End Sub

    Private Sub _lblAtusa_7_Click(sender As Object, e As EventArgs) Handles _lblAtusa_7.Click

    End Sub

    Private Sub _txtAtusa_0_TextChanged(sender As Object, e As EventArgs) Handles _txtAtusa_0.TextChanged

    End Sub

    Private Sub _cmdSakujyo_0_Click(sender As Object, e As EventArgs) Handles _cmdSakujyo_0.Click

    End Sub

    Private Sub _cmdSakujyo_1_Click(sender As Object, e As EventArgs) Handles _cmdSakujyo_1.Click

    End Sub

    Private Sub txtSitunai_TextChanged(sender As Object, e As EventArgs) Handles txtSitunai.TextChanged
        ' The test is an exact string match, so "0" is replaced but "0.0" or "00" are left as
        ' typed. Setting Text raises TextChanged again; the new text is not "0", so that second
        ' call changes nothing.
        If txtSitunai.Text = "0" Then
            txtSitunai.Text = "0.111"
        End If
    End Sub
End Class
