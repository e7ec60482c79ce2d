' Lets the user pick items with eighteen check boxes and one extra option, kept in the shared
' integer flags Chk2A through Chk20A so the choice survives after the form closes. On Load,
' GetForm2Data copies the flags into the controls; the CheckedChanged handlers set a flag to 1 as
' soon as its control is checked; on FormClosed, SetCheckData writes every flag back as 1 or 0
' from the controls. Command1 and Button1 run the same confirm step. If at least one check box is
' ticked, it closes the form, marks the second picture as active and shows frmMenu.
Partial Friend Class Form2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Makes the form a child of MDIForm1 and makes sure that parent window is on screen.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナーで必要です。
		InitializeComponent()
		' MdiParent is set after InitializeComponent, so the designer-built controls already exist
		' when the form joins the MDI parent.
		MdiParent = MDIForm1
		MDIForm1.Show()
	End Sub

	''' <summary>
	''' Fills the controls from the shared flags, and any nonzero flag counts as checked. The
	''' numbering is offset by one: CheckBox1 reads Chk2A, up to CheckBox18 reading Chk19A. Setting
	''' Checked to True on a box that was unchecked raises its CheckedChanged handler, which
	''' rewrites the flag as 1. For example, Chk5A = 3 ticks CheckBox4, and its handler then stores
	''' Chk5A = 1.
	''' </summary>
	Public Sub GetForm2Data()
		
		
		'項目の表示
		If Chk2A = 0 Then
			Me.CheckBox1.Checked = False
		Else
			Me.CheckBox1.Checked = True
		End If
		If Chk3A = 0 Then
			Me.CheckBox2.Checked = False
		Else
			Me.CheckBox2.Checked = True
		End If
		If Chk4A = 0 Then
			Me.CheckBox3.Checked = False
		Else
			Me.CheckBox3.Checked = True
		End If
		If Chk5A = 0 Then
			Me.CheckBox4.Checked = False
		Else
			Me.CheckBox4.Checked = True
		End If
		If Chk6A = 0 Then
			Me.CheckBox5.Checked = False
		Else
			Me.CheckBox5.Checked = True
		End If
		If Chk7A = 0 Then
			Me.CheckBox6.Checked = False
		Else
			Me.CheckBox6.Checked = True
		End If
		If Chk8A = 0 Then
			Me.CheckBox7.Checked = False
		Else
			Me.CheckBox7.Checked = True
		End If
		If Chk9A = 0 Then
			Me.CheckBox8.Checked = False
		Else
			Me.CheckBox8.Checked = True
		End If
		If Chk10A = 0 Then
			Me.CheckBox9.Checked = False
		Else
			Me.CheckBox9.Checked = True
		End If
		If Chk11A = 0 Then
			Me.CheckBox10.Checked = False
		Else
			Me.CheckBox10.Checked = True
		End If
		If Chk12A = 0 Then
			Me.CheckBox11.Checked = False
		Else
			Me.CheckBox11.Checked = True
		End If
		If Chk13A = 0 Then
			Me.CheckBox12.Checked = False
		Else
			Me.CheckBox12.Checked = True
		End If
		If Chk14A = 0 Then
			Me.CheckBox13.Checked = False
		Else
			Me.CheckBox13.Checked = True
		End If
		If Chk15A = 0 Then
			Me.CheckBox14.Checked = False
		Else
			Me.CheckBox14.Checked = True
		End If
		If Chk16A = 0 Then
			Me.CheckBox15.Checked = False
		Else
			Me.CheckBox15.Checked = True
		End If
		If Chk17A = 0 Then
			Me.CheckBox16.Checked = False
		Else
			Me.CheckBox16.Checked = True
		End If
		If Chk18A = 0 Then
			Me.CheckBox17.Checked = False
		Else
			Me.CheckBox17.Checked = True
		End If
		If Chk19A = 0 Then
			Me.CheckBox18.Checked = False
		Else
			Me.CheckBox18.Checked = True
		End If
		
		' Chk20A belongs to Option19, not to a check box, and it is the only option control that
		' this method and SetCheckData read or write.
		If Chk20A = 0 Then
			Me.Option19.Checked = False
		Else
			Me.Option19.Checked = True
		End If
		
	End Sub

	''' <summary>
	''' Inverse of GetForm2Data with the same one-off mapping. It writes exactly 1 or 0 for every
	''' flag, so unticking a box clears its flag only here, since the CheckedChanged handlers only
	''' ever set flags to 1.
	''' </summary>
	Public Sub SetCheckData()
		' Chk1A has no control on this form and is reset to 0 on every save, so it never makes the
		' menu test in the click handlers true on its own.
		Chk1A = 0 ' 常に０
		If Me.CheckBox1.Checked = True Then
			Chk2A = 1
		Else
			Chk2A = 0
		End If
		If Me.CheckBox2.Checked = True Then
			Chk3A = 1
		Else
			Chk3A = 0
		End If
		If Me.CheckBox3.Checked = True Then
			Chk4A = 1
		Else
			Chk4A = 0
		End If
		If Me.CheckBox4.Checked = True Then
			Chk5A = 1
		Else
			Chk5A = 0
		End If
		If Me.CheckBox5.Checked = True Then
			Chk6A = 1
		Else
			Chk6A = 0
		End If
		If Me.CheckBox6.Checked = True Then
			Chk7A = 1
		Else
			Chk7A = 0
		End If
		If Me.CheckBox7.Checked = True Then
			Chk8A = 1
		Else
			Chk8A = 0
		End If
		If Me.CheckBox8.Checked = True Then
			Chk9A = 1
		Else
			Chk9A = 0
		End If
		If Me.CheckBox9.Checked = True Then
			Chk10A = 1
		Else
			Chk10A = 0
		End If
		If Me.CheckBox10.Checked = True Then
			Chk11A = 1
		Else
			Chk11A = 0
		End If
		If Me.CheckBox11.Checked = True Then
			Chk12A = 1
		Else
			Chk12A = 0
		End If
		If Me.CheckBox12.Checked = True Then
			Chk13A = 1
		Else
			Chk13A = 0
		End If
		If Me.CheckBox13.Checked = True Then
			Chk14A = 1
		Else
			Chk14A = 0
		End If
		If Me.CheckBox14.Checked = True Then
			Chk15A = 1
		Else
			Chk15A = 0
		End If
		If Me.CheckBox15.Checked = True Then
			Chk16A = 1
		Else
			Chk16A = 0
		End If
		If Me.CheckBox16.Checked = True Then
			Chk17A = 1
		Else
			Chk17A = 0
		End If
		If Me.CheckBox17.Checked = True Then
			Chk18A = 1
		Else
			Chk18A = 0
		End If
		If Me.CheckBox18.Checked = True Then
			Chk19A = 1
		Else
			Chk19A = 0
		End If
		
		If Me.Option19.Checked = True Then ' 追加サイクル号機変更
			Chk20A = 1
		Else
			Chk20A = 0
		End If
	End Sub
	
	''' <summary>
	''' Confirm button; its body is the same as Button1_Click, so any change must be made in both.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		' Only CheckBox1 through CheckBox18 are tested. Option19 being checked on its own still
		' counts as nothing selected, and the form stays open.
		If Me.CheckBox1.Checked = False And Me.CheckBox2.Checked = False And Me.CheckBox3.Checked = False And Me.CheckBox4.Checked = False And Me.CheckBox5.Checked = False And Me.CheckBox6.Checked = False And Me.CheckBox7.Checked = False And Me.CheckBox8.Checked = False And Me.CheckBox9.Checked = False And Me.CheckBox10.Checked = False And Me.CheckBox11.Checked = False And Me.CheckBox12.Checked = False And Me.CheckBox13.Checked = False And Me.CheckBox14.Checked = False And Me.CheckBox15.Checked = False And Me.CheckBox16.Checked = False And Me.CheckBox17.Checked = False And Me.CheckBox18.Checked = False Then
			'もしチェックボックスに何もチェックされていない場合
			MsgBox("何もチェックされていません。", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "LESCOM")
		Else
			' Closing raises FormClosed, which runs SetCheckData, so the flags tested on the next
			' line already match the boxes as the user left them.
			Me.Close()
			' Chk1A is always 0 after the save and Chk20A follows Option19. Since the check above
			' guarantees a ticked box, at least one of Chk2A to Chk19A is 1 here.
			If Chk1A = 1 Or Chk2A = 1 Or Chk3A = 1 Or Chk4A = 1 Or Chk5A = 1 Or Chk6A = 1 Or Chk7A = 1 Or Chk8A = 1 Or Chk9A = 1 Or Chk10A = 1 Or Chk11A = 1 Or Chk12A = 1 Or Chk13A = 1 Or Chk14A = 1 Or Chk15A = 1 Or Chk16A = 1 Or Chk17A = 1 Or Chk18A = 1 Or Chk19A = 1 Or Chk20A = 1 Then
				' Marks picture 2 as the current one: it shows PictureBox2 on the menu, sets Pic2A
				' to 1 and the other Pic flags to 0, and sets Pic2 to 1 for code that reads them
				' later.
				frmMenu.PictureBox2.Visible = True
				Pic1A = 0
				Pic2A = 1
				Pic3A = 0
				Pic4A = 0
				Pic5A = 0
				Pic6A = 0
				Pic2 = 1
			Else

			End If
			'メニュー画面へ
			frmMenu.Show()
		End If
		
	End Sub
	
	''' <summary>
	''' Loads the saved selection each time the form is shown, so reopening it restores the earlier
	''' choice.
	''' </summary>
	Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		GetForm2Data()
	End Sub

	''' <summary>
	''' Saves the selection however the form is closed, whether by the confirm buttons or by the
	''' window's close box.
	''' </summary>
	Private Sub Form2_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		SetCheckData()
	End Sub

	''' <summary>
	''' Option1 through Option18 feed the same flags as the check boxes, again offset by one:
	''' Option1 sets Chk2A, up to Option18 setting Chk19A. Each of these handlers only sets a flag
	''' to 1 when its control becomes checked. Unchecking leaves the flag alone until SetCheckData
	''' overwrites it from the check boxes at close.
	''' </summary>
	Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
		' eventSender is typed as Object, so reading Checked here relies on late binding to the
		' sending control.
		If eventSender.Checked Then
			Chk2A = 1
		End If
	End Sub

	Private Sub Option10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option10.CheckedChanged
		If eventSender.Checked Then
			Chk11A = 1
		End If
	End Sub

	Private Sub Option11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option11.CheckedChanged
		If eventSender.Checked Then
			Chk12A = 1
		End If
	End Sub

	Private Sub Option12_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option12.CheckedChanged
		If eventSender.Checked Then
			Chk13A = 1
		End If
	End Sub

	Private Sub Option13_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option13.CheckedChanged
		If eventSender.Checked Then
			Chk14A = 1
		End If
	End Sub

	Private Sub Option14_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option14.CheckedChanged
		If eventSender.Checked Then
			Chk15A = 1
		End If
	End Sub

	Private Sub Option15_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option15.CheckedChanged
		If eventSender.Checked Then
			Chk16A = 1
		End If
	End Sub

	Private Sub Option16_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option16.CheckedChanged
		If eventSender.Checked Then
			Chk17A = 1
		End If
	End Sub

	Private Sub Option17_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option17.CheckedChanged
		If eventSender.Checked Then
			Chk18A = 1
		End If
	End Sub

	Private Sub Option18_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option18.CheckedChanged
		If eventSender.Checked Then
			Chk19A = 1
		End If
	End Sub


	''' <summary>
	''' Option19 drives Chk20A. That flag is also restored and saved through Option19 in
	''' GetForm2Data and SetCheckData.
	''' </summary>
	Private Sub Option19_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option19.CheckedChanged
		If eventSender.Checked Then 'サイクル号機追加
			Chk20A = 1
		End If
	End Sub

	Private Sub Option2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option2.CheckedChanged
		If eventSender.Checked Then
			Chk3A = 1
		End If
	End Sub

	Private Sub Option3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option3.CheckedChanged
		If eventSender.Checked Then
			Chk4A = 1
		End If
	End Sub

	Private Sub Option4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option4.CheckedChanged
		If eventSender.Checked Then
			Chk5A = 1
		End If
	End Sub

	Private Sub Option5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option5.CheckedChanged
		If eventSender.Checked Then
			Chk6A = 1
		End If
	End Sub

	Private Sub Option6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option6.CheckedChanged
		If eventSender.Checked Then
			Chk7A = 1
		End If
	End Sub

	Private Sub Option7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option7.CheckedChanged
		If eventSender.Checked Then
			Chk8A = 1
		End If
	End Sub

	Private Sub Option8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option8.CheckedChanged
		If eventSender.Checked Then
			Chk9A = 1
		End If
	End Sub

	Private Sub Option9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option9.CheckedChanged
		If eventSender.Checked Then
			Chk10A = 1
		End If
	End Sub

	''' <summary>
	''' The check box handlers set the flag for their box to 1 at once when it is ticked, so the
	''' shared state is up to date before the form closes. Clearing a flag waits for SetCheckData.
	''' </summary>
	Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
		If CheckBox1.Checked = True Then Chk2A = 1
	End Sub

	Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
		If CheckBox2.Checked = True Then Chk3A = 1
	End Sub

	Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
		If CheckBox3.Checked = True Then Chk4A = 1
	End Sub

	Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
		If CheckBox4.Checked = True Then Chk5A = 1
	End Sub

	Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
		If CheckBox6.Checked = True Then Chk7A = 1
	End Sub

	Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
		If CheckBox7.Checked = True Then Chk8A = 1
	End Sub

	Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
		If CheckBox9.Checked = True Then Chk10A = 1
	End Sub

	Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
		If CheckBox10.Checked = True Then Chk11A = 1
	End Sub

	Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
		If CheckBox11.Checked = True Then Chk12A = 1
	End Sub

	Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
		If CheckBox12.Checked = True Then Chk13A = 1
	End Sub

	Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
		If CheckBox13.Checked = True Then Chk14A = 1
	End Sub

	Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
		If CheckBox14.Checked = True Then Chk15A = 1
	End Sub

	Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
		If CheckBox15.Checked = True Then Chk16A = 1
	End Sub

	Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
		If CheckBox16.Checked = True Then Chk17A = 1
	End Sub

	Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
		If CheckBox17.Checked = True Then Chk18A = 1
	End Sub

	Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
		If CheckBox18.Checked = True Then Chk19A = 1
	End Sub

	''' <summary>
	''' Second confirm button with the same logic as Command1_Click: it checks the selection, closes
	''' the form (which saves the flags), updates the menu picture state and shows frmMenu.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' Same test as in Command1_Click: it fails only when all eighteen check boxes are unticked
		' and shows the "nothing checked" error.
		If Me.CheckBox1.Checked = False And Me.CheckBox2.Checked = False And Me.CheckBox3.Checked = False And Me.CheckBox4.Checked = False And Me.CheckBox5.Checked = False And Me.CheckBox6.Checked = False And Me.CheckBox7.Checked = False And Me.CheckBox8.Checked = False And Me.CheckBox9.Checked = False And Me.CheckBox10.Checked = False And Me.CheckBox11.Checked = False And Me.CheckBox12.Checked = False And Me.CheckBox13.Checked = False And Me.CheckBox14.Checked = False And Me.CheckBox15.Checked = False And Me.CheckBox16.Checked = False And Me.CheckBox17.Checked = False And Me.CheckBox18.Checked = False Then
			'もしチェックボックスに何もチェックされていない場合
			MsgBox("何もチェックされていません。", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "LESCOM")
		Else
			' As in Command1_Click, the close runs SetCheckData through FormClosed before the
			' flags are tested below.
			Me.Close()
			' The parentheses do not change the result. The test is the same OR over Chk1A through
			' Chk20A as in Command1_Click, so picture 2 is selected whenever any flag is 1.
			If (Chk1A = 1 Or Chk2A = 1 Or Chk3A = 1 Or Chk4A = 1 Or Chk5A = 1 Or Chk6A = 1 Or Chk7A = 1 Or Chk8A = 1 Or Chk9A = 1 Or Chk10A = 1 Or Chk11A = 1 Or Chk12A = 1 Or Chk13A = 1 Or Chk14A = 1 Or Chk15A = 1 Or Chk16A = 1 Or Chk17A = 1 Or Chk18A = 1 Or Chk19A = 1 Or Chk20A = 1) Then
				frmMenu.PictureBox2.Visible = True
				Pic1A = 0
				Pic2A = 1
				Pic3A = 0
				Pic4A = 0
				Pic5A = 0
				Pic6A = 0
				Pic2 = 1
			Else

			End If
			'メニュー画面へ
			frmMenu.Show()
		End If
	End Sub
End Class
