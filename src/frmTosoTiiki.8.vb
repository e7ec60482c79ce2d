' Highlights one option on the form by changing text colors. When one of four option controls
' becomes checked, its handler paints that control's caption red and every other option in its
' list dark blue. The handlers share no fields; the only shared state is the ForeColor of the
' option controls, which each handler rewrites in full. All four walk the same list of controls in
' the same order and differ only in which single line uses the red value, so the red highlight
' ends up on whichever of these four options was checked last. Option Strict Off is required
' because each handler reads Checked from a sender typed as Object through late binding.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
#End Region

	''' <summary>
	''' Runs whenever OptKumamoto's checked state changes in either direction, because
	''' CheckedChanged fires on both checking and unchecking. The Handles clause ties this method to
	''' that one control, so eventSender is always OptKumamoto. The result is only visual: after a
	''' check, OptKumamoto is the one control in the list below whose ForeColor is red.
	''' </summary>
	Private Sub OptKumamoto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptKumamoto.CheckedChanged
		' Checked is resolved at run time on the Object-typed sender, which compiles only under
		' Option Strict Off; a sender without that property would fail here at run time, not at
		' compile time. The guard ignores the unchecking half of a change. Without it, the control
		' being unchecked would also paint itself red and all others blue, and could undo the new
		' highlight if its event ran last.
		If eventSender.Checked Then
			' FromOle reads the integer as an OLE color laid out as &H00BBGGRR, so &HC00000
			' decodes to blue 192, green 0, red 0, a dark blue used for the captions not picked.
			' Every control is written even if it is already blue, so the handler needs no record
			' of which option was red before.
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
			' The sender's own line uses &HFF&; the trailing & makes a Long literal, which is
			' narrowed implicitly to the Integer FromOle takes. Decoded as &H00BBGGRR it gives red
			' 255, green 0, blue 0, which is pure red. This is the only line in the handler that
			' differs from the other three handlers' lists, so putting the red value on a
			' different line would highlight the wrong control.
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
			' The list ends here. Any control missing from it keeps its previous ForeColor, so an
			' option painted red earlier would stay red beside the new one. A new option control
			' on the form therefore needs its own line in each handler's list.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Follows the same pattern as the OptKumamoto handler, bound by Handles to OptMaebashi. On a
	''' check it leaves OptMaebashi as the single red caption in the list and paints every other
	''' listed option dark blue.
	''' </summary>
	Private Sub OptMaebashi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMaebashi.CheckedChanged
		' Late-bound read of Checked; when OptMaebashi is being unchecked, the block is skipped
		' and no color changes.
		If eventSender.Checked Then
			' optNemuro differs from the other names only in case; Visual Basic identifiers are
			' case-insensitive, so it binds to the same member either way. Worked case: if
			' OptKumamoto's caption was red and this handler runs, this block sets OptKumamoto
			' back to &HC00000 and OptMaebashi to &HFF&, leaving one red caption among the listed
			' controls.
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
			' OptMaebashi's red line sits at its usual place in the shared order, not first or
			' last. Each control is assigned exactly once per run, so position does not affect the
			' final colors.
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
			' Last assignment of the Maebashi handler. Once it runs, the colors depend only on
			' which control raised the event, not on the order of earlier clicks.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Handler for OptMaizuru, with the same structure as the two above. It reacts only when
	''' OptMaizuru becomes checked, and then recolors the whole list so OptMaizuru alone is red.
	''' </summary>
	Private Sub OptMaizuru_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMaizuru.CheckedChanged
		' As in the other handlers, the late-bound Checked test filters out the unchecking event,
		' so only the handler of the control that turned on does any repainting.
		If eventSender.Checked Then
			' Every line here writes &HC00000, dark blue (blue 192, green 0, red 0), except the
			' one for OptMaizuru further down. Keeping the list in the same order as the other
			' handlers makes it easy to check that no control was left out.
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
			' OptMaizuru gets &HFF&, decoded as red 255, green 0, blue 0, so its caption shows in
			' red. Every other line in this handler keeps the dark blue value.
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
			' End of the Maizuru list. A control added to one handler's list but not to this one
			' would keep its old color whenever OptMaizuru is checked.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Handler for OptMatumoto, bound through Handles and built like the three above. When
	''' OptMatumoto turns on, it rewrites the ForeColor of every listed option so that OptMatumoto
	''' shows red and the rest dark blue.
	''' </summary>
	Private Sub OptMatumoto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMatumoto.CheckedChanged
		' The Checked lookup again relies on late binding. When OptMatumoto is turned off, this
		' handler returns without changes, and the colors are left for whichever handler runs on
		' the next check.
		If eventSender.Checked Then
			' The dark blue here comes from the same literal &HC00000 as in the other handlers.
			' Changing the unselected color means editing every line in all four lists, since no
			' shared constant or helper is used.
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
			' OptMatumoto's own line gets the red value &HFF&. It is the one place where this
			' handler's list differs from the other handlers' lists.
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
			' End of the last handler. In each of the four, the red line is the only difference,
			' so all of them must still name the same controls for exactly one caption to be red
			' after any check.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
End Class
