' Marks whichever of 67 option controls was most recently checked by recoloring the caption text
' of all 67. Each of the four handlers is bound through its Handles clause to one control and does
' nothing when that control becomes unchecked. When the control becomes checked, the handler
' paints its own text red and the other 66 blue. The handlers share no state beyond the controls'
' ForeColor values, so the visible highlight is whatever the last handler that ran with Checked
' True left behind. Option Strict Off is required because every handler reads Checked from
' eventSender, which is typed as Object, through late binding.
Option Strict Off
Option Explicit On

Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs whenever OptTyoshi's checked state flips in either direction, because its Handles
	''' clause names only that control; eventSender is therefore OptTyoshi itself, and eventArgs
	''' carries nothing the handler uses.
	''' </summary>
	Private Sub OptTyoshi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTyoshi.CheckedChanged
        ' CheckedChanged is raised for unchecking as well as checking, so this guard limits
        ' recoloring to the moment the control becomes checked; without it, an uncheck could
        ' repaint the whole set and leave no control red. Checked is resolved at run time on an
        ' Object, so a sender without that member would raise a MissingMemberException here.
        If eventSender.Checked Then
            ' ColorTranslator.FromOle reads its argument as 0x00BBGGRR. So &HC00000 has blue 192,
            ' green 0 and red 0, which is a dark blue, and &HFF& has red 255 with the other
            ' channels 0. Every control but the sender gets the blue value, which clears any red
            ' left by an earlier selection. VB identifiers ignore case, so optNemuro names the
            ' same member whether or not its first letter is capitalised.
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
            ' The sender gets its red color at its own place in the list and is never first set to
            ' blue, so each of the 67 controls receives exactly one ForeColor assignment per run;
            ' the order of the lines has no effect on the final colors.
            OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' The last of the 67 assignments. A control added to the form keeps its previous color
            ' unless a matching line is added to this list and to the list in every other handler,
            ' because no shared loop or collection drives the recoloring.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
	End Sub
	
	''' <summary>
	''' Same scheme as the OptTyoshi handler, but bound to OptUrakawa. For example, if OptTyoshi is
	''' red and the user checks OptUrakawa, any unchecked event on OptTyoshi exits at its guard, and
	''' this handler then turns OptTyoshi blue and OptUrakawa red.
	''' </summary>
	Private Sub OptUrakawa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptUrakawa.CheckedChanged
        ' Reading Checked late-bound means this file compiles only while Option Strict stays Off;
        ' turning it on would require a cast such as CType(eventSender, RadioButton) or a matching
        ' control type in every handler.
        If eventSender.Checked Then
            ' Starts the blue pass. The list is identical in content and order to the one in the
            ' OptTyoshi handler, with only the highlighted entry changed. Any edit to one list has
            ' to be mirrored in all four to keep the set consistent.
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
            ' Only line in this handler that uses the red value; it targets the control named in
            ' this handler's Handles clause, so the sender and the highlighted caption always
            ' match here.
            OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' Closing entry of the blue pass. After this line, exactly one of the 67 controls,
            ' OptUrakawa, has the red color, whatever combination of colors the set had before the
            ' handler ran.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
	End Sub
	
	''' <summary>
	''' Handler for OptUtunomiya, following the same pattern. Nothing here changes Checked on any
	''' control, so recoloring cannot raise further CheckedChanged events and the handlers cannot
	''' re-enter one another.
	''' </summary>
	Private Sub OptUtunomiya_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptUtunomiya.CheckedChanged
        ' When this control is being unchecked, it returns without touching any color. The red
        ' that the previous selection left on OptUtunomiya is then overwritten only when another
        ' handler in the set runs with Checked True.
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
            ' The red value lands on OptUtunomiya early in the list here. Since every other line
            ' writes the blue value to a different control, the early position cannot be undone
            ' later in the same run.
            OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Ends the pass for OptUtunomiya. Repeating a click on an already checked control
            ' raises no CheckedChanged, so the colors stay as they are until the checked state
            ' actually changes.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
	End Sub
	
	''' <summary>
	''' Handler for OptWajima, with the same guard and the same 67 targets. As in the other three
	''' handlers, only the control in the Handles clause is ever painted red.
	''' </summary>
	Private Sub OptWajima_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptWajima.CheckedChanged
        ' Guards against the unchecked transition exactly as the other handlers do; the set of
        ' controls that raise these events is fixed by the four Handles clauses, not by any
        ' runtime wiring.
        If eventSender.Checked Then
            ' Begins the blue pass for this handler. Setting ForeColor on a WinForms control to
            ' its current value raises no change, so repainting the controls that are already blue
            ' only costs the property assignments.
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
            ' Marks OptWajima in red, using &HFF&. The trailing ampersand makes the literal a
            ' Long, and FromOle takes an Integer, so under Option Strict Off the value is narrowed
            ' implicitly at run time; 255 fits, so nothing is lost.
            OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' Final assignment of the handler. Once it completes, OptWajima is the only one of the
            ' 67 controls shown in red, and the other 66 use the blue from &HC00000.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
	End Sub
End Class
