' Drives the data checklist form for building elements; each category can be reached from its
' command button or from either of its two picture boxes. Each category handler asks whether data
' of that kind exists. On Yes it opens the category's entry form and then closes this form; if the
' matching lblOK label is visible, it first asks a confirmation and loads the existing records. On
' No it sets the shared flag SumiKakunin to 1 and moves the markers: the next category's plain
' picture box is shown, and the Sumi boxes are shown up to the current category in the order Yane,
' Gaiheki, Usuigaiheki, Kaikobu, Tenjyo, Yuka, Doma, Majikiri, Usuimajikiri, Sukima1, Sukima2,
' Shomei, and hidden after it. Command1 passes the categories whose labels are hidden to
' spacekakudata and returns to frmSpace, while the remaining buttons open frmKeikoku3 or
' frmFilmGlass.
Option Strict Off
Option Explicit On


Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Also bound to PBoxMajikiri and PBoxMajikiriSumi, so clicking either the highlighted marker
	''' or the finished marker runs the same prompt again.
	''' </summary>
	Private Sub cmdMajikiri2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMajikiri2.Click, PBoxMajikiri.Click, PBoxMajikiriSumi.Click
		If MsgBox("間仕切りデータはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			' When lblOK(10) is visible, the form is reopened only after a second confirmation;
			' otherwise it opens directly with no loader call.
			If lblOK(10).visible = True Then 
				' DefaultButton2 makes No the default, so pressing Enter declines. Declining
				' leaves through Exit Sub before Me.Close, so this form stays open and no marker
				' changes.
				If MsgBox("間仕切りデータを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmMajikiri2.Show()
					' GetMajikiri2Data runs only on this branch, after the form is shown.
					Call GetMajikiri2Data()
				Else
					Exit Sub
				End If
			Else
				Call frmMajikiri2.Show()
			End If
			
			' Both open branches reach this line, so this checklist always closes once an entry
			' form has been opened.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            ' The No path skips the category without opening a form. Here PBoxUsuimajikiri becomes
            ' the highlighted next step, and every Sumi box from Yane through Majikiri is shown.
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = True
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            PBoxDomaSumi.Visible = True
            PBoxMajikiriSumi.Visible = True
            ' The step now highlighted keeps its Sumi box hidden, so its plain and finished
            ' markers never show together.
            PBoxUsuimajikiriSumi.Visible = False
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Follows the same pattern as the other category handlers, keyed on lblOK(12) and frmSukima1.
	''' </summary>
	Private Sub cmdSukima1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSukima1.Click, PBoxSukima1.Click, PBoxSukima1Sumi.Click
		If MsgBox("隙間風（サッシ定数）データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(12).visible = True Then 
				' The Critical icon plus the No default make editing the existing records an
				' explicit choice; answering No returns without closing.
				If MsgBox("サッシ定数データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmSukima1.Show()
					' Loads the existing records into frmSukima1, which has just been shown; the
					' else branch opens it without loading.
					Call GetSukima1Data()
				Else
					Exit Sub
				End If
			Else
				Call frmSukima1.Show()
			End If
			
			' Reached from both Show branches.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            ' After Sukima1 is skipped, Sukima2 is the only plain box this branch turns on.
            PBoxSukima2.Visible = True
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            PBoxDomaSumi.Visible = True
            PBoxMajikiriSumi.Visible = True
            PBoxUsuimajikiriSumi.Visible = True
            ' Finished markers now run from Yane through Sukima1, one step further than the
            ' Usuimajikiri branch.
            PBoxSukima1Sumi.Visible = True
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Follows the same pattern, keyed on lblOK(13), but sets AutoScroll on frmSukima2 before every
	''' Show.
	''' </summary>
	Private Sub cmdSukima2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSukima2.Click, PBoxSukima2.Click, PBoxSukima2Sumi.Click
		If MsgBox("隙間風（外気との換気回数）データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(13).visible = True Then 
				If MsgBox("隙間風（外気との換気回数）データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					' AutoScroll is set before Show on both branches, so the form can scroll
					' whenever its content exceeds its client area.
					frmSukima2.AutoScroll = True
					Call frmSukima2.Show()
					' The loader runs after Show and only when the user has agreed to edit
					' existing data.
					Call GetSukima2Data()
				Else
					Exit Sub
				End If
			Else
				frmSukima2.AutoScroll = True
				Call frmSukima2.Show()
			End If
			
			' Closes this checklist after either branch has shown frmSukima2.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            ' Room-to-room drafts are highlighted next, the step after ventilation-rate drafts.
            PBoxSukima2.Visible = False
            PBoxSukima3.Visible = True
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            PBoxDomaSumi.Visible = True
            PBoxMajikiriSumi.Visible = True
            PBoxUsuimajikiriSumi.Visible = True
            PBoxSukima1Sumi.Visible = True
            ' The finished markers end at Sukima2Sumi; the Sumi boxes after it stay hidden.
            PBoxSukima2Sumi.Visible = True
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Keyed on lblOK(15) and frmShomei; the first prompt asks about lighting-fixture data.
	''' </summary>
	Private Sub cmdSyomei_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyomei.Click, PBoxShomei.Click, PBoxShomeiSumi.Click
		If MsgBox("照明器具データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(15).visible = True Then 
				' Declining this confirmation returns at once, leaving this form open with its
				' markers unchanged.
				If MsgBox("照明器具データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmShomei.Show()
					' GetShomeiData is called only in the edit branch.
					Call GetShomeiData()
				Else
					Exit Sub
				End If
			Else
				Call frmShomei.Show()
			End If
			
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            ' Skipping Shomei moves the highlight to PBoxJintai.
            PBoxJintai.Visible = True
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            PBoxDomaSumi.Visible = True
            PBoxMajikiriSumi.Visible = True
            PBoxUsuimajikiriSumi.Visible = True
            PBoxSukima1Sumi.Visible = True
            PBoxSukima2Sumi.Visible = True
            ' ShomeiSumi is the last finished marker set to True here; Jintai, Kiki and Gaiki stay
            ' unfinished.
            PBoxShomeiSumi.Visible = True
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Keyed on lblOK(3) and frmTenjyo2; also fires from PBoxTenjyo and PBoxTenjyoSumi.
	''' </summary>
	Private Sub cmdTenjyo2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTenjyo2.Click, PBoxTenjyo.Click, PBoxTenjyoSumi.Click
		If MsgBox("天井データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(3).visible = True Then 
				' Editing the existing records requires a Yes on a Critical prompt whose default
				' is No.
				If MsgBox("天井データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmTenjyo2.Show()
					' Runs after frmTenjyo2.Show, only when editing was confirmed.
					Call GetTenjyo2Data()
				Else
					Exit Sub
				End If
			Else
				Call frmTenjyo2.Show()
			End If
			' Reached from both branches that showed frmTenjyo2.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            ' Floors are highlighted next in this branch.
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = True
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            ' Sumi boxes from Yuka onward are switched off. Because this handler also fires from
            ' PBoxTenjyoSumi, skipping Tenjyo again after later steps were finished clears their
            ' finished markers. For example, after Majikiri was finished, this branch leaves only
            ' Yane through Tenjyo marked.
            PBoxYukaSumi.Visible = False
            PBoxDomaSumi.Visible = False
            PBoxMajikiriSumi.Visible = False
            PBoxUsuimajikiriSumi.Visible = False
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Keyed on lblOK(2) and frmUsuiGaiheki; also bound to PBoxUsuigaiheki and PBoxUsuigaihekiSumi.
	''' </summary>
	Private Sub cmdUsui_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUsui.Click, PBoxUsuigaiheki.Click, PBoxUsuigaihekiSumi.Click
		If MsgBox("薄い外壁データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(2).visible = True Then 
				' A No here ends the handler without closing the checklist.
				If MsgBox("薄い外壁データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmUsuiGaiheki.Show()
					' The loader call follows Show; the branch for a hidden lblOK(2) only shows
					' the form.
					Call GetUsuiGaihekiData()
				Else
					Exit Sub
				End If
			Else
				Call frmUsuiGaiheki.Show()
			End If
			
			' Closes this checklist after either Show branch.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            ' Kaikobu becomes the next highlighted step after Usuigaiheki is skipped.
            PBoxKaikobu.Visible = True
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            ' From Kaikobu onward every Sumi box is hidden, so only Yane, Gaiheki and Usuigaiheki
            ' stay marked finished.
            PBoxKaikobuSumi.Visible = False
            PBoxTenjyoSumi.Visible = False
            PBoxYukaSumi.Visible = False
            PBoxDomaSumi.Visible = False
            PBoxMajikiriSumi.Visible = False
            PBoxUsuimajikiriSumi.Visible = False
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Keyed on lblOK(11) and frmMajikiri3; also bound to PBoxUsuimajikiri and
	''' PBoxUsuimajikiriSumi.
	''' </summary>
	Private Sub cmdUsuiMajikiri_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUsuiMajikiri.Click, PBoxUsuimajikiri.Click, PBoxUsuimajikiriSumi.Click
		If MsgBox("薄い間仕切りデータはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(11).Visible = True Then 
				' As in the other handlers, No is the default button and declining keeps this form
				' open.
				If MsgBox("薄い間仕切りデータを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmMajikiri3.Show()
					' Loads the existing records only in the confirmed-edit branch, after Show.
					Call GetMajikiri3Data()
				Else
					Exit Sub
				End If
			Else
				Call frmMajikiri3.Show()
			End If
			
			' Reached from both Show branches.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1

            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            ' Skipping this step highlights Sukima1.
            PBoxSukima1.Visible = True
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            PBoxDomaSumi.Visible = True
            PBoxMajikiriSumi.Visible = True
            ' Finished markers run from Yane through Usuimajikiri; the ones from Sukima1 onward
            ' are cleared.
            PBoxUsuimajikiriSumi.Visible = True
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Yane is the first step in the marker order; keyed on lblOK(0) and frmYane.
	''' </summary>
	Private Sub cmdYane_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYane.Click, PBoxYane.Click, PBoxYaneSumi.Click
		If MsgBox("屋根データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(0).visible = True Then 
				' Declining leaves the form open and the markers untouched.
				If MsgBox("屋根データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmYane.Show()
					' GetYaneData follows Show, only in the edit branch.
					Call GetYaneData()
				Else
					Exit Sub
				End If
			Else
				Call frmYane.Show()
			End If
			
			' Reached from both branches that showed frmYane.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1
            'Start 発展 20171109
            PBoxGaiheki.Visible = True
            ' Gaiheki is highlighted as the step after Yane.
            PBoxYaneSumi.Visible = True

            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            PBoxDoma.Visible = False
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            ' Because Yane is first, its Sumi box is the only one left on; all later finished
            ' markers are cleared.
            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = False
            PBoxUsuigaihekiSumi.Visible = False
            PBoxKaikobuSumi.Visible = False
            PBoxTenjyoSumi.Visible = False
            PBoxYukaSumi.Visible = False
            PBoxDomaSumi.Visible = False
            PBoxMajikiriSumi.Visible = False
            PBoxUsuimajikiriSumi.Visible = False
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Keyed on lblOK(7) and frmYuka2; also bound to PBoxYuka and PBoxYukaSumi.
	''' </summary>
	Private Sub cmdYuka2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdYuka2.Click, PBoxYuka.Click, PBoxYukaSumi.Click
		If MsgBox("床データはありますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "LESCOM") = MsgBoxResult.Yes Then
			
			If lblOK(7).visible = True Then 
				' Editing existing data needs an explicit Yes; the default No returns without
				' closing.
				If MsgBox("床データを追加、修正、削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "LESCOM") = MsgBoxResult.Yes Then
					frmYuka2.Show()
					' The loader runs only after the form is shown and editing was confirmed.
					Call GetYuka2Data()
				Else
					Exit Sub
				End If
			Else
				Call frmYuka2.Show()
			End If
			
			' Closes this checklist after either Show branch.
			Me.Close()
		Else

            ''文字入力画面にitem入力が終了した旨を報告
            SumiKakunin = 1
            'Start 発展 20171109
            PBoxGaiheki.Visible = False
            PBoxYane.Visible = False
            PBoxUsuigaiheki.Visible = False
            PBoxKaikobu.Visible = False
            PBoxTenjyo.Visible = False
            PBoxYuka.Visible = False
            ' Skipping Yuka highlights Doma as the next step.
            PBoxDoma.Visible = True
            PBoxMajikiri.Visible = False
            PBoxUsuimajikiri.Visible = False
            PBoxSukima1.Visible = False
            PBoxSukima2.Visible = False
            PBoxShomei.Visible = False
            PBoxJintai.Visible = False
            PBoxKiki.Visible = False
            PBoxGaiki.Visible = False

            PBoxYaneSumi.Visible = True
            PBoxGaihekiSumi.Visible = True
            PBoxUsuigaihekiSumi.Visible = True
            PBoxKaikobuSumi.Visible = True
            PBoxTenjyoSumi.Visible = True
            PBoxYukaSumi.Visible = True
            ' Finished markers stop at YukaSumi; Doma and every later Sumi box are hidden.
            PBoxDomaSumi.Visible = False
            PBoxMajikiriSumi.Visible = False
            PBoxUsuimajikiriSumi.Visible = False
            PBoxSukima1Sumi.Visible = False
            PBoxSukima2Sumi.Visible = False
            PBoxShomeiSumi.Visible = False
            PBoxJintaiSumi.Visible = False
            PBoxKikiSumi.Visible = False
            PBoxGaikiSumi.Visible = False
            'End 発展 20171109
		End If
	End Sub
	
	''' <summary>
	''' Each spacekakudata call runs only for a category whose lblOK label is hidden, in the order
	''' the lines appear. lblOK(5) is checked before lblOK(3), so GLASS runs before Tenjyo. For
	''' example, with only lblOK(0) and lblOK(7) hidden, Yane runs and then Yuka. Labels 11, 12 and
	''' 13 are not consulted here.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		If lblOK(0).Visible = False Then Call spacekakudata.Yane()
		If lblOK(1).Visible = False Then Call spacekakudata.GAIHEKI()
		If lblOK(2).Visible = False Then Call spacekakudata.UsuiGaiheki()
		If lblOK(5).Visible = False Then Call spacekakudata.GLASS()
		If lblOK(3).Visible = False Then Call spacekakudata.Tenjyo()
		If lblOK(7).Visible = False Then Call spacekakudata.Yuka()
		If lblOK(8).Visible = False Then Call spacekakudata.Domayuka()
		If lblOK(10).Visible = False Then Call spacekakudata.Majikiri()
		If lblOK(15).Visible = False Then Call spacekakudata.Shomei()
		' This form closes before frmSpace is shown, so control returns to frmSpace after the
		' spacekakudata calls have finished.
		Me.Close()
		Call frmSpace.Show()
	End Sub
	
	''' <summary>
	''' Opens frmKeikoku3 and, unlike the category handlers, keeps this form open. The lblOK(27)
	''' test leads to no action on either branch.
	''' </summary>
	Private Sub Command10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command10.Click
		Call frmKeikoku3.Show()
		If lblOK(27).Visible = True Then
		Else
		End If
	End Sub
	
	''' <summary>
	''' Shows the same frmKeikoku3 as Command10 and leaves this form open; lblOK(28) does not change
	''' the result.
	''' </summary>
	Private Sub Command11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command11.Click
		Call frmKeikoku3.Show()
		If lblOK(28).Visible = True Then
		Else
		End If
	End Sub
	
	''' <summary>
	''' Shows frmKeikoku3 without closing this form; both branches of the lblOK(29) check do
	''' nothing.
	''' </summary>
	Private Sub Command12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command12.Click
		Call frmKeikoku3.Show()
		If lblOK(29).Visible = True Then
		Else
		End If
	End Sub
	
	''' <summary>
	''' Same behaviour for lblOK(30): frmKeikoku3 opens and this checklist remains.
	''' </summary>
	Private Sub Command13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command13.Click
		Call frmKeikoku3.Show()
		If lblOK(30).Visible = True Then
		Else
		End If
	End Sub
	
	''' <summary>
	''' Same behaviour for lblOK(31): frmKeikoku3 opens and this checklist remains.
	''' </summary>
	Private Sub Command14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command14.Click
		Call frmKeikoku3.Show()
		If lblOK(31).Visible = True Then
		Else
		End If
	End Sub
	
	''' <summary>
	''' Unlike the category handlers, this asks no confirmation. A visible lblOK(32) loads the
	''' existing records after frmFilmGlass is shown; otherwise the form opens without loading.
	''' </summary>
	Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
		If lblOK(32).Visible = True Then
			Call frmFilmGlass.Show()
			Call GetFilmGlassData()
		Else
			Call frmFilmGlass.Show()
		End If
		' Both branches close this checklist.
		Me.Close()
	End Sub
	
	''' <summary>
	''' Shows frmKeikoku3 and keeps this form open; the lblOK(20) check leads to no action on either
	''' branch.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		Call frmKeikoku3.Show()
		If lblOK(20).Visible = True Then
		Else
		End If
	End Sub
End Class
