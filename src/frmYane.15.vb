' A data-entry form with up to twelve rows, indexed 0 to 11 across parallel control arrays
' (lblNumber, txt1, txt2, cboHekitai, cboKage, txt5 to txt8). On load it fills every row's two
' combo boxes from the shared tables PSD and Kage, sized by maxrec and Max. The count typed in
' Text1 decides how many rows are shown. Filling a row's txt8 reveals the next row for rows 4 to
' 10. Each numeric box is checked as it changes, and typed commas are blocked. Button1 sets
' SumiKakunin, closes this form and opens frmKakuData with a fixed set of picture boxes visible.
Partial Friend Class frmYane
	Inherits System.Windows.Forms.Form
	
	Private Sub frmYane_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Dim yanebox As Integer
        Dim hekinumbox As Integer
		Dim SerialNumber As Short
		
		yanebox = Val(Text1.Text)
		
		' With no Kage entries (Max = 0), Label5 and all twelve shade combos are hidden, and the
		' early exit further down leaves them empty.
		If Max = 0 Then
			Label5.Visible = False
			For hekinumbox = 0 To 11
				cboKage(hekinumbox).Visible = False
			Next 
		End If
		
		' Shows the prefix text followed by column 3 of the DataTable record selected by
		' TargetRec1.
		lblSpacename.Text = "スペース名：" & DataTable(3, TargetRec1)
		
		' When maxrec is 0 every cboHekitai stays empty, but the Max handling below still runs.
		If maxrec = 0 Then
			
		Else
            ' Each of the twelve loops gives its combo the same list of entries "n:  name" for n =
            ' 1 to maxrec, with the name taken from PSD(2, n). With maxrec = 3 the items are "1:
            ' …", "2:  …" and "3:  …", so list index n - 1 holds PSD record n.
            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(0).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(1).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(2).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(3).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(4).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(5).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(6).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(7).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(8).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(9).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(10).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox

            For hekinumbox = 1 To maxrec
                If maxrec = 0 Then Exit For
                cboHekitai(11).Items.Add(CStr(hekinumbox) & ":  " & PSD(2, hekinumbox))
            Next hekinumbox
        End If
		
		' Returning here means the shade combos get no items at all, not even the first
		' placeholder entry, when Max is 0.
		If Max = 0 Then
			
			Exit Sub
		End If
		
		' Each shade combo first receives a placeholder entry at index 0, so Kage entry k ends up
		' at list index k (for example, Kage(1, 2) is at index 2).
		cboKage(0).Items.Add("（なし）")
		cboKage(1).Items.Add("（なし）")
		cboKage(2).Items.Add("（なし）")
		cboKage(3).Items.Add("（なし）")
		cboKage(4).Items.Add("（なし）")
		cboKage(5).Items.Add("（なし）")
		cboKage(6).Items.Add("（なし）")
		cboKage(7).Items.Add("（なし）")
		cboKage(8).Items.Add("（なし）")
		cboKage(9).Items.Add("（なし）")
		cboKage(10).Items.Add("（なし）")
		cboKage(11).Items.Add("（なし）")
		
		' Adds column 1 of every Kage record, from 1 to Max, to all twelve shade combos in the
		' same order, so every row offers an identical list.
		For SerialNumber = 1 To Max
			
			If Max = 0 Then
				Exit Sub
			End If
			
			cboKage(0).Items.Add(Kage(1, SerialNumber))
			cboKage(1).Items.Add(Kage(1, SerialNumber))
			cboKage(2).Items.Add(Kage(1, SerialNumber))
			cboKage(3).Items.Add(Kage(1, SerialNumber))
			cboKage(4).Items.Add(Kage(1, SerialNumber))
			cboKage(5).Items.Add(Kage(1, SerialNumber))
			cboKage(6).Items.Add(Kage(1, SerialNumber))
			cboKage(7).Items.Add(Kage(1, SerialNumber))
			cboKage(8).Items.Add(Kage(1, SerialNumber))
			cboKage(9).Items.Add(Kage(1, SerialNumber))
			cboKage(10).Items.Add(Kage(1, SerialNumber))
			cboKage(11).Items.Add(Kage(1, SerialNumber))
		Next SerialNumber
	End Sub
    ''' <summary>
    ''' Non-numeric text raises an error box and clears the field; the empty text is accepted when
    ''' TextChanged fires again. Text1_TextChanged_1 handles the same event and controls row
    ''' visibility.
    ''' </summary>
    Private Sub text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If IsNumeric(Text1.Text) = False Then
            If Text1.Text = "" Then
            Else
                MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
                Text1.Text = ""
            End If
        End If

        Dim i As Short
        If Math.Abs(Val(Text1.Text)) < Short.MaxValue Then i = Val(Text1.Text)

    End Sub
    ''' <summary>
    ''' A comma (character code 44) is turned into character 0 and marked Handled, so it never
    ''' reaches the box; the user hears a beep and sees frmError1 as a modal dialog. Every other key
    ''' passes through unchanged. The txt5 to txt8 KeyPress handlers repeat this logic for their
    ''' rows.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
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
	''' Index is the row of the txt1 box that changed, and only txt7 and txt8 in that same row are
	''' touched.
	''' </summary>
	Private Sub txt1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt1.TextChanged
        Dim Index As Short = txt1.GetIndex(eventSender)

        ' Emptying txt1 also empties that row's txt7 and txt8.
        If txt1(Index).Text = "" Then
            txt7(Index).Text = ""
            txt8(Index).Text = ""
        Else

            ' A non-empty txt1 puts default values into the row: 0 in txt7 and 0.75 in txt8. Red
            ' text marks a value that is empty or still at its default, and the Enter handlers
            ' turn it black once the user moves into the box.
            If txt7(Index).Text = "0" Or txt7(Index).Text = "" Then
                txt7(Index).ForeColor = System.Drawing.Color.Red
                ' Assigning the number goes through an implicit conversion to text, which fires
                ' txt7_TextChanged; "0" passes its numeric check.
                txt7(Index).Text = 0
            End If

            If txt8(Index).Text = "0.75" Or txt8(Index).Text = "" Then
                txt8(Index).ForeColor = System.Drawing.Color.Red
                ' Writing to txt8 also fires txt8_TextChanged, and for rows 4 to 10 it fires the
                ' matching _txt8_n handler. Typing in txt1 of row 4 therefore sets row 4's txt8
                ' and reveals row 5.
                txt8(Index).Text = 0.75
            End If

        End If
	End Sub
	''' <summary>
	''' An empty box is allowed without a message. Any other non-numeric text is rejected and
	''' cleared, and the clear re-enters this handler through the empty branch.
	''' </summary>
	Private Sub txt5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt5.TextChanged
        Dim Index As Short = txt5.GetIndex(eventSender)

        If txt5(Index).Text = "" Then
            Exit Sub
        End If

        If IsNumeric(txt5(Index).Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txt5(Index).Text = ""
        End If
	End Sub
	Private Sub txt5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txt5.GetIndex(eventSender)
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
	''' The value is checked in two steps: numeric first, then an upper limit of 360.
	''' </summary>
	Private Sub txt6_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt6.TextChanged
        Dim Index As Short = txt6.GetIndex(eventSender)

        If txt6(Index).Text = "" Then
            Exit Sub
        End If

        If IsNumeric(txt6(Index).Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txt6(Index).Text = ""
        End If

        ' When the first check has just cleared the box, Val("") is 0, so this check passes
        ' without a second message. The limit is inclusive, so 360 is accepted and 361 is cleared.
        If Val(txt6(Index).Text) > 360 Then
            MsgBox("方位は０から360までの値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txt6(Index).Text = ""
        End If
    End Sub
	Private Sub txt6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txt6.GetIndex(eventSender)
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
	''' Same numeric check as txt5; the defaults written by txt1_TextChanged pass it.
	''' </summary>
	Private Sub txt7_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt7.TextChanged
        Dim Index As Short = txt7.GetIndex(eventSender)

        If txt7(Index).Text = "" Then
            Exit Sub
        End If

        If IsNumeric(txt7(Index).Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txt7(Index).Text = ""
        End If
	End Sub
	''' <summary>
	''' Resets the red default marking to black when the user moves into the box.
	''' </summary>
	Private Sub txt7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt7.Enter
        Dim Index As Short = txt7.GetIndex(eventSender)

        txt7(Index).ForeColor = System.Drawing.Color.Black
	End Sub
	Private Sub txt7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt7.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txt7.GetIndex(eventSender)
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
	''' Same numeric check as txt5, applied to the row's txt8 box.
	''' </summary>
	Private Sub txt8_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt8.TextChanged
        Dim Index As Short = txt8.GetIndex(eventSender)

        If txt8(Index).Text = "" Then
            Exit Sub
        End If

        If IsNumeric(txt8(Index).Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txt8(Index).Text = ""
        End If
	End Sub
	''' <summary>
	''' Resets the red default marking to black when the user moves into the box.
	''' </summary>
	Private Sub txt8_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt8.Enter
        Dim Index As Short = txt8.GetIndex(eventSender)

        txt8(Index).ForeColor = System.Drawing.Color.Black
	End Sub
	Private Sub txt8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Dim Index As Short = txt8.GetIndex(eventSender)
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
	''' SumiKakunin is set before the form closes, so frmKakuData sees it as 1.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		SumiKakunin = 1
		Me.Close()
        ' Uses the default instance of frmKakuData. Among the plain picture boxes only PBoxGaiheki
        ' is left visible; among the Sumi boxes only PBoxYaneSumi is left visible. PBoxYaneSumi is
        ' set to visible twice.
        frmKakuData.Show()
        frmKakuData.PBoxGaiheki.Visible = True
        frmKakuData.PBoxYaneSumi.Visible = True
        frmKakuData.PBoxYane.Visible = False
        frmKakuData.PBoxUsuigaiheki.Visible = False
        frmKakuData.PBoxKaikobu.Visible = False
        frmKakuData.PBoxTenjyo.Visible = False
        frmKakuData.PBoxYuka.Visible = False
        frmKakuData.PBoxDoma.Visible = False
        frmKakuData.PBoxMajikiri.Visible = False
        frmKakuData.PBoxUsuimajikiri.Visible = False
        frmKakuData.PBoxSukima1.Visible = False
        frmKakuData.PBoxSukima2.Visible = False
        frmKakuData.PBoxShomei.Visible = False
        frmKakuData.PBoxJintai.Visible = False
        frmKakuData.PBoxKiki.Visible = False
        frmKakuData.PBoxGaiki.Visible = False

        frmKakuData.PBoxYaneSumi.Visible = True
        frmKakuData.PBoxGaihekiSumi.Visible = False
        frmKakuData.PBoxUsuigaihekiSumi.Visible = False
        frmKakuData.PBoxKaikobuSumi.Visible = False
        frmKakuData.PBoxTenjyoSumi.Visible = False
        frmKakuData.PBoxYukaSumi.Visible = False
        frmKakuData.PBoxDomaSumi.Visible = False
        frmKakuData.PBoxMajikiriSumi.Visible = False
        frmKakuData.PBoxUsuimajikiriSumi.Visible = False
        frmKakuData.PBoxSukima1Sumi.Visible = False
        frmKakuData.PBoxSukima2Sumi.Visible = False
        frmKakuData.PBoxShomeiSumi.Visible = False
        frmKakuData.PBoxJintaiSumi.Visible = False
        frmKakuData.PBoxKikiSumi.Visible = False
        frmKakuData.PBoxGaikiSumi.Visible = False
        frmKakuData.PBoxSukima3Sumi.Visible = False
    End Sub
	
	''' <summary>
	''' A count of 0, including empty or non-numeric text, leaves visibility as it was; otherwise
	''' rows 0 to count - 1 are shown and the rest hidden.
	''' </summary>
	Private Sub Text1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
		
		Dim yaneCount As Integer
		Dim SerialNumber As Integer
		
		yaneCount = Val(Me.Text1.Text)
		
		If yaneCount = 0 Then
			
		Else
			
			For SerialNumber = 0 To yaneCount - 1
				
				' The shown rows do not include cboKage, which keeps its current visibility. The
				' hidden rows do have cboKage hidden.
				lblNumber(SerialNumber).Visible = True
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
			
			' For a count of 3, rows 3 to 11 are hidden here.
			For SerialNumber = yaneCount To 11
				
				lblNumber(SerialNumber).Visible = False
				txt1(SerialNumber).Visible = False
				cboHekitai(SerialNumber).Visible = False
				cboKage(SerialNumber).Visible = False
				txt5(SerialNumber).Visible = False
				txt6(SerialNumber).Visible = False
				txt7(SerialNumber).Visible = False
				txt8(SerialNumber).Visible = False
			Next SerialNumber
			
			
			
			' The control is looked up by name in the form's own Controls collection. A count of 3
			' makes Button4 visible, and a count of 1 makes Button2 visible.
			Me.Controls("Button" & CStr(yaneCount + 1)).Visible = True
		End If
		
		' Button2 stays visible only when the count is exactly 1; any other value, including 0,
		' hides it.
		If Not yaneCount = 1 Then
			Button2.Visible = False
		End If
		
		
		
	End Sub
	
	
	''' <summary>
	''' Once row 4's txt8 has any text, row 5 is revealed with its shade combo, and its txt2 is set
	''' to "1". Clearing the text hides nothing. The single-pass loop fixes the target row, and the
	''' handlers below repeat this for rows 5 to 10, revealing rows 6 to 11.
	''' </summary>
	Private Sub _txt8_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_4.TextChanged
		
		Dim SerialNumber As Integer
		
		If _txt8_4.Text = "" Then
			
			
		Else
			
			For SerialNumber = 5 To 5
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same as the handler above, with row 5's txt8 revealing row 6.
	''' </summary>
	Private Sub _txt8_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_5.TextChanged
		
		Dim SerialNumber As Integer
		
		If _txt8_5.Text = "" Then
			
			
		Else
			
			For SerialNumber = 6 To 6
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with row 6's txt8 revealing row 7.
	''' </summary>
	Private Sub _txt8_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_6.TextChanged
		
		Dim SerialNumber As Integer
		
		If _txt8_6.Text = "" Then
			
			
		Else
			
			For SerialNumber = 7 To 7
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with row 7's txt8 revealing row 8.
	''' </summary>
	Private Sub _txt8_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_7.TextChanged
		
		Dim SerialNumber As Integer
		
		If (_txt8_7.Text = "") Then
			
			
		Else
			
			For SerialNumber = 8 To 8
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with row 8's txt8 revealing row 9.
	''' </summary>
	Private Sub _txt8_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_8.TextChanged
		
		Dim SerialNumber As Integer
		
		If _txt8_8.Text = "" Then
			
			
		Else
			
			For SerialNumber = 9 To 9
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with row 9's txt8 revealing row 10.
	''' </summary>
	Private Sub _txt8_9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_9.TextChanged
		
		Dim SerialNumber As Integer
		
		If (_txt8_9.Text = "") Then
			
			
		Else
			
			For SerialNumber = 10 To 10
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	''' <summary>
	''' Same pattern, with row 10's txt8 revealing row 11, the last row.
	''' </summary>
	Private Sub _txt8_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_10.TextChanged
		
		Dim SerialNumber As Integer
		
		If (_txt8_10.Text = "") Then
			
			
		Else
			
			For SerialNumber = 11 To 11
				
				lblNumber(SerialNumber).Visible = True
				txt2(SerialNumber).Text = 1
				txt1(SerialNumber).Visible = True
				cboHekitai(SerialNumber).Visible = True
				cboKage(SerialNumber).Visible = True
				txt5(SerialNumber).Visible = True
				txt6(SerialNumber).Visible = True
				
				txt7(SerialNumber).Visible = True
				txt8(SerialNumber).Visible = True
			Next SerialNumber
		End If
	End Sub
	
	Private Sub _txt1_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt1_0.TextChanged
		
	End Sub
	''' <summary>
	''' Z is passed as the message-box style, and the answer is compared with Yes. On Yes, focus
	''' goes to _txt1_1; on any other answer the handler returns without moving focus.
	''' </summary>
	Private Sub _txt1_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_1.MouseDown
		Dim [Rem] As Object
		Dim TitleBox As Object
		Dim Z As Object
		
		[Rem] = "屋根データを追加しますか？"
		Z = 276
		TitleBox = "LESCOM"
		
		If MsgBox([Rem], Z, TitleBox) = MsgBoxResult.Yes Then
			_txt1_1.Focus()
		Else
			Exit Sub
		End If
	End Sub
	
	
End Class
