' Keeps the text color of a group of 67 option controls in step with the user's choice. When
' OptNagasaki, OptNagoya, OptNaha or OptNara becomes checked, its handler writes ForeColor on all
' 67 controls. The checked control gets OLE color &HFF and every other control gets &HC00000. The
' handlers share no state except those ForeColor values, and each one overwrites all 67, so the
' colors on screen depend only on which handler last ran with Checked true. Option Strict Off is
' what lets every handler read Checked from its Object-typed sender.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on both transitions of OptNagasaki, becoming checked and becoming unchecked, but only
	''' the first does any work. Handles needs OptNagasaki to be a WithEvents field, so the handler
	''' is attached whenever that field is assigned, and eventSender is that control.
	''' </summary>
	Private Sub OptNagasaki_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptNagasaki.CheckedChanged
		' eventSender is declared as Object, so Checked is found by late binding at run time. That
		' compiles only because Option Strict is Off, and a sender without a Checked member would
		' throw MissingMemberException here. When a control is unchecked, nothing is written, so
		' the newly checked control's own handler is what clears the old highlight.
		If eventSender.Checked Then
			' FromOle reads the integer as 0x00BBGGRR, so &HC00000 is blue 0xC0 (192) with red and
			' green 0, a dark blue. Every control except the sender gets this value, which also
			' resets any control that another handler had turned red.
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
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Under the same 0x00BBGGRR layout, &HFF is red 255 with green and blue 0, the color
			' that marks the chosen control. The 67 writes do not depend on each other, so it does
			' not matter where this line sits in the list, only that it is the one line here using
			' &HFF.
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Last of the 67 writes. A control that is on the form but missing from this list
			' keeps whatever color it had before OptNagasaki was chosen, so any new option control
			' needs a line in all four handlers.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	
	''' <summary>
	''' Same pattern as the OptNagasaki handler, but for OptNagoya. It does work only when that
	''' control turns checked, and then writes all 67 colors so that only OptNagoya is red.
	''' </summary>
	Private Sub OptNagoya_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptNagoya.CheckedChanged
		' Checked is read by late binding on the Object-typed sender. If this is false, OptNagoya
		' has just lost the selection and the handler does nothing, leaving the repaint to
		' whichever control's handler sees Checked true.
		If eventSender.Checked Then
			' The controls are written in the same order as in the other handlers. Keeping the
			' four lists aligned makes it easy to check that each handler covers the same 67
			' controls and differs in just one line.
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
			' OptNagoya, the sender, is the one control set to &HFF (red) in this handler, while
			' all 66 others get &HC00000. Choosing Nagoya and then Nara turns Nagoya blue again
			' only because the Nara handler writes it blue.
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' Resets OptNagasaki to dark blue. If Nagasaki was the previous choice, this line is
			' what removes its red, because the Nagasaki handler does nothing when its control is
			' unchecked.
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' The list ends with the same control in all four handlers, which helps when comparing
			' them line by line while adding or removing a control.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	
	''' <summary>
	''' Handler for OptNaha. It follows the same rule: on becoming checked it writes all 67
	''' ForeColor values, with exactly one of them red.
	''' </summary>
	Private Sub OptNaha_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptNaha.CheckedChanged
		' With Option Strict On this late-bound read of Checked would not compile; the sender
		' would first need a cast to a type that exposes Checked.
		If eventSender.Checked Then
			' Each handler writes the full set, not just the previous choice and the new one, so
			' no handler has to remember which control was highlighted before.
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
			' OptNaha is the only control given &HFF here. Its position in the middle of the list
			' follows declaration order, not selection logic.
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' OptNagasaki goes back to &HC00000 here as well. After choosing Nagasaki, then Naha,
			' only Naha is red.
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' Final write for the OptNaha case. Nothing runs after the loop of assignments, so the
			' form's repaint shows the new colors together.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
	
	''' <summary>
	''' Handler for OptNara, built like the other three. It ignores the unchecked transition and, on
	''' the checked one, repaints all 67 controls with OptNara alone in red.
	''' </summary>
	Private Sub OptNara_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptNara.CheckedChanged
		' The same late-bound Checked test as the other handlers. Because only the true branch
		' writes colors, the result does not depend on whether the old control's unchecked event
		' or the new control's checked event is raised first.
		If eventSender.Checked Then
			' Starting with optNemuro, the handler sets &HC00000 on every control except OptNara,
			' including OptNagoya, OptNaha and OptNagasaki, whose own handlers may have turned
			' them red earlier.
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
			' OptNara, the sender, is the single control given &HFF (red 255) in this handler. The
			' other 66 lines in the list all use &HC00000.
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' Last write for the OptNara case. To add or remove an option control, change this
			' list and the matching lists in the other three handlers together, or the colors will
			' disagree depending on which control was chosen.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
		End If
	End Sub
	
End Class
