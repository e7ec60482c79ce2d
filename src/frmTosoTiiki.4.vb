' Highlights the currently selected option among a fixed set of 67 option controls on this form.
' Each handler below runs when its own control's checked state changes and acts only when that
' control has just become checked. It then repaints all 67 controls: it sets the sender's text to
' red and every other control's text to dark blue. Because each handler resets the whole set, no
' handler needs to know which control was highlighted before. Option Strict Off is needed here
' because each handler reads Checked through an Object parameter, which only compiles with late
' binding.
Option Strict Off
Option Explicit On

Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 

	''' <summary>
	''' Highlights OptAshizuri when it becomes checked. CheckedChanged fires both when a control
	''' gains its check and when it loses it, so the same handler also runs on the losing side. It
	''' then does nothing, because the If below filters that case out. When OptAshizuri is selected,
	''' this one pass clears whatever red highlight was on another control and moves it onto
	''' OptAshizuri.
	''' </summary>
	Private Sub OptAshizuri_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptAshizuri.CheckedChanged
		
		' Checked is resolved at run time on the Object sender. A sender without a Checked member
		' would therefore fail at run time rather than at compile time. When the value is False,
		' the whole repaint is skipped and the colors set by the last checked handler stay as they
		' are.
		If eventSender.Checked Then
			
			' FromOle reads its integer as an OLE color laid out as 0x00BBGGRR. With a high byte
			' of zero, it is a plain RGB value. &HC00000 therefore yields red 0, green 0 and blue
			' &HC0 (192), a dark blue. This is the "not selected" color that every line in these
			' lists uses except the sender's own line.
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' This is the only line in this handler that uses &HFF. Under the 0x00BBGGRR layout
			' that gives red 255, green 0 and blue 0, the "selected" color. OptAshizuri appears
			' only once in the list, so its red is not overwritten later in the same pass. A
			' second, blue line for OptAshizuri placed after this one would cancel the highlight.
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' This ends the list of 67 assignments. The other handlers use the same 67 controls in
			' the same order. A control that is left out of any one list keeps whatever color it
			' last had when that handler runs, so a stale red highlight could remain next to the
			' new one.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub

	''' <summary>
	''' Highlights OptFukui when it becomes checked. It uses the same reset-all-then-mark-one pass
	''' as the OptAshizuri handler. The only difference is which line carries &amp;HFF.
	''' </summary>
	Private Sub OptFukui_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptFukui.CheckedChanged
		
		' Suppose selecting OptFukui clears OptAshizuri. The OptAshizuri handler then sees Checked
		' False and returns without changes, and this handler sees True and repaints. The outcome
		' is the same whichever of the two events arrives first, because only the True side writes
		' colors.
		If eventSender.Checked Then
			
			' The reset starts from the same first control as every other handler. Keeping the
			' lists in the same order makes it easier to compare handlers line by line when a
			' control is added or removed.
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' OptFukui is the one control set to &HFF (red) in this handler. Every other line uses
			' &HC00000 (dark blue).
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Worked trace: if OptAshizuri was red from an earlier selection, this line turns it
			' back to dark blue. Together with the red on OptFukui above, this leaves exactly one
			' red control among the 67.
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' When the list is finished, exactly one control (OptFukui) is red and 66 are dark
			' blue. This holds regardless of the colors before the handler ran.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub

	''' <summary>
	''' Highlights OptFukuoka when it becomes checked. The sequence is the same as above: ignore the
	''' unchecked event, then recolor all 67 controls, with red reserved for OptFukuoka.
	''' </summary>
	Private Sub OptFukuoka_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptFukuoka.CheckedChanged
		
		' A False value means OptFukuoka has just lost its check. The repaint for the newly chosen
		' control is left to that control's own handler.
		If eventSender.Checked Then
			
			' Each assignment replaces the whole ForeColor rather than adjusting it. So the result
			' depends only on which handler ran last, not on how many selections came before.
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' The red value goes to OptFukuoka here, partway through the list rather than at the
			' end. This works because no later line in this handler touches OptFukuoka again.
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Worked trace: after OptFukui was selected, it was red. Selecting OptFukuoka reaches
			' this line and returns OptFukui to dark blue.
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' The last reset line in this handler. At this point OptFukuoka is the only control
			' whose ForeColor came from &HFF.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub

	''' <summary>
	''' Highlights OptFukushima when it becomes checked. The handler has the same shape as the three
	''' above. Like them, it depends on being wired through Handles to exactly one control, so
	''' eventSender is always OptFukushima here.
	''' </summary>
	Private Sub OptFukushima_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptFukushima.CheckedChanged
		
		' The unchecked event for OptFukushima leaves every color untouched. Its red highlight is
		' cleared only when another handler with a full reset list runs.
		If eventSender.Checked Then
			
			' The reset starts here. Controls listed before OptFukushima are turned dark blue
			' before the red line is reached. The order does not affect the final colors, because
			' each control is written only once.
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' OptFukushima gets &HFF: red 255, green 0, blue 0. This is the only red assignment in
			' this handler.
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Worked trace: if OptFukuoka was the previous selection, it was red. This line sets
			' it to &HC00000 (blue 192, no red or green), which removes the old highlight.
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' This closes the fourth identical list. Each of these handlers writes 67 ForeColor
			' values every time its control is selected. The lists must be edited together
			' whenever the set of option controls on the form changes.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
End Class
