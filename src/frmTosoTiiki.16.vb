' Highlights whichever of these option controls has just been checked by painting its caption red
' and every other listed control dark blue, so that after each selection only one caption in the
' list is red. Each of the four handlers is bound through its Handles clause to one control's
' CheckedChanged event, and does nothing unless that control has become checked. It then rewrites
' the ForeColor of the same fixed list of 67 controls, giving its own control &HFF and the other
' 66 &HC00000. No state is kept apart from the controls' colors, so the handler that ran last
' decides what the form shows, and Option Strict Off is what lets each handler read Checked from
' its untyped sender through late binding.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs when OptTate's checked state changes in either direction, and eventSender is OptTate
	''' itself because the Handles clause names only that control. For example, when the user checks
	''' OptTate, this handler sets 67 ForeColor values: 66 controls become dark blue and OptTate
	''' alone becomes red. The result does not depend on which control was red before, because every
	''' listed control is overwritten.
	''' </summary>
	Private Sub OptTate_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTate.CheckedChanged
		' eventSender is declared as Object, so .Checked is looked up at run time, which Option
		' Strict Off allows; a sender without that member would fail at run time rather than at
		' compile time. CheckedChanged also fires when the control is cleared, and this test turns
		' that call into a no-op. The repaint is then left to whichever control's handler reports
		' being checked, so clearing a control never paints anything by itself.
		If eventSender.Checked Then
			' ColorTranslator.FromOle reads the integer as an OLE color laid out as 0x00BBGGRR.
			' &HC00000 therefore gives blue 192, green 0 and red 0, a dark blue, and &HFF gives
			' red 255 with no green or blue, a pure red. Assigning the dark blue to every control
			' but the sender is what clears any red left over from an earlier selection.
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
			' This is the only red entry in this handler. Its place in the middle of the list does
			' not matter, because each control is assigned exactly once per run and no later line
			' overwrites it. Moving it, or giving a second control &HFF, would change which
			' captions end up red.
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Follows the same pattern as the OptTate handler, but for OptTiti. Both lists name the same
	''' 67 controls in the same order and differ only in which line carries &amp;HFF. Keeping the
	''' lists identical apart from that one line is what keeps exactly one red caption, whichever
	''' handler ran last.
	''' </summary>
	Private Sub OptTiti_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTiti.CheckedChanged
		' If checking OptTiti also clears OptTate, OptTate's handler sees Checked as False and
		' skips its work, while this handler sees True and repaints. OptTate therefore turns back
		' from red to dark blue here, not in its own handler.
		If eventSender.Checked Then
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
			' This assignment removes OptTate's red highlight when the selection moves from
			' OptTate to OptTiti. Without it OptTate would keep its earlier red, and two captions
			' would be red at once.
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
			' OptTiti, the sender, is the one control this handler paints with &HFF (red). Every
			' other line in the handler uses the dark blue.
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Handles checking of OptTokyo with the same full repaint. The handler reads none of the
	''' current colors; it only writes. So after any sequence of selections, for example OptTate,
	''' then OptTiti, then OptTokyo, the form shows OptTokyo red and the other 66 dark blue, as
	''' though OptTokyo had been the first choice.
	''' </summary>
	Private Sub OptTokyo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTokyo.CheckedChanged
		' This is the same late-bound Checked test as in the other handlers. Without it, clearing
		' OptTokyo would repaint the list with OptTokyo red even though it is no longer checked.
		If eventSender.Checked Then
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
			' OptTokyo receives &HFF, the red, here. Like the other red entries, it sits at the
			' sender's own fixed position in the shared list, not at the top.
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	''' <summary>
	''' Handles checking of OptToyama. A control added to the form but left out of this list would
	''' keep whatever color it had when OptToyama is checked. Keeping a single red caption therefore
	''' needs a line for a new control in every handler, plus a handler of its own that paints that
	''' control red.
	''' </summary>
	Private Sub OptToyama_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptToyama.CheckedChanged
		' Acts only when OptToyama has become checked, not when it has been cleared. The same test
		' guards each of the four handlers.
		If eventSender.Checked Then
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
			' OptToyama gets the red value. OptTokyo, on the next line, is reset to dark blue, so
			' switching from OptTokyo to OptToyama moves the highlight between these two
			' neighbouring entries.
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' This is the last of the 67 assignments. When this handler returns, OptToyama is the
			' only control in the list with the &HFF color, provided nothing else changes these
			' ForeColor values afterwards.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
End Class
