' Highlights one place option on the form by recoloring the text of a fixed set of 67 option
' controls whenever one of four of them becomes checked. Each handler reacts only when its control
' changes to checked. It then paints every control in the set dark blue and its own control red,
' so after any of these handlers runs exactly one control in the set shows red. The handlers keep
' no variables of their own. The only state they share is the ForeColor of the controls they all
' write. Option Strict Off lets each handler read Checked from a sender typed as Object.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 
	
	''' <summary>
	''' Runs each time OptShizuoka's checked state flips, in either direction. Only the change to
	''' checked repaints, and that repaint makes OptShizuoka the single red entry among the 67
	''' controls listed below.
	''' </summary>
	Private Sub OptShizuoka_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptShizuoka.CheckedChanged
		'帯状表示
		If eventSender.Checked Then
			' FromOle reads the integer as 0x00BBGGRR. For &HC00000 that gives blue 0xC0 = 192,
			' green 0 and red 0, a darker blue than full 255. Every non-selected control below
			' gets this same value.
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' &HFF puts 255 in the low (red) byte and zero in green and blue, giving full red for
			' the handler's own control. Each control in this block is assigned exactly once, so
			' the position of this line inside the list does not change the final colors.
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF) '赤色
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' Last control in the set. A control added to the form but left out of this list in
			' any of the handlers keeps whatever color it last had, and the one-red-control rule
			' would no longer hold for it.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
		End If
	End Sub
	
	''' <summary>
	''' Performs the same repaint as the OptShizuoka handler, keyed to OptSuttu. The 67 controls
	''' appear in the same order, and only the red entry differs. A change to the color scheme or to
	''' the set of controls has to be made in all four handlers.
	''' </summary>
	Private Sub OptSuttu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptSuttu.CheckedChanged
		
		' Suppose checking another control unchecks OptSuttu. Then this event also fires with
		' Checked False, and this test ignores that call. Only the handler of the newly checked
		' control repaints, so the final colors are the same whichever of the two events arrives
		' first.
		If eventSender.Checked Then
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptShizuoka's own handler paints it red, and here it goes back to blue. This is how
			' the highlight leaves a previously chosen option when OptSuttu is chosen instead.
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptSuttu's own entry in the list. The handler writes &HFF (red 255, green 0, blue 0)
			' here in place of the blue used for the other 66 controls.
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF) '赤色
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' After this line all 67 controls have a known color: 66 blue and OptSuttu red. Any
			' earlier red from another handler is already overwritten.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
		End If
	End Sub
	
	''' <summary>
	''' Third copy of the repaint, keyed to OptTakada. Like the others, it does nothing except when
	''' the sender has just become checked. When it does run, it touches every control in the set,
	''' not only the one whose state changed.
	''' </summary>
	Private Sub OptTakada_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTakada.CheckedChanged
		
		' The Checked test prevents the unchecked notification from repainting. If that
		' notification repainted, whichever event ran last would decide the colors, and a control
		' that had just lost its check could end up red.
		If eventSender.Checked Then
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptShizuoka is set back to blue here, just as the Suttu handler does. Each handler
			' resets every other handler's red entry, so any sequence of selections ends with only
			' the last checked control in red.
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptSuttu is reset to blue as well. Its red from the Suttu handler disappears as soon
			' as OptTakada is checked.
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' The single red assignment in this handler. If it were also given &HC00000, no
			' control in the set would be highlighted after OptTakada is chosen.
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF) '赤色
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' Completes the pass over all 67 controls. The block runs once, straight through, with
			' no early exit, so a partial repaint can only result from an exception in one of the
			' assignments.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
		End If
	End Sub
	
	''' <summary>
	''' Fourth copy, keyed to OptTakamatu. Apart from the red line, its body assigns the same
	''' controls in the same order with the same blue value as the three handlers above.
	''' </summary>
	Private Sub OptTakamatu_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptTakamatu.CheckedChanged
		
		' Late-bound read of the sender's Checked flag, as in the other handlers. Because the
		' sender is not cast, the handler would also run its body for any other sender wired to it
		' that has a Checked member.
		If eventSender.Checked Then
			optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptShizuoka is reset to blue here too, so choosing OptTakamatu clears a highlight
			' left by the Shizuoka handler.
			OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptTakamatu is the red entry for this handler. &HFF maps to red 255, green 0, blue
			' 0.
			OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF) '赤色
			OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptSuttu returns to blue, clearing any highlight from the Suttu handler.
			OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKitami.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyako.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSakata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' OptTakada returns to blue, clearing any highlight from the Takada handler. With this
			' line and the two resets above, each of the other three handlers' red entries is
			' cleared whenever OptTakamatu is checked.
			OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptKofu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptFukui.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMaizuru.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShionomisaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptHamada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMatuyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptAshizuri.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptShimonoseki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
			' Final assignment of the last handler. As in the other three copies, once this line
			' runs exactly one of the 67 controls, the sender's own, has red text.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000) '青色
		End If
	End Sub
End Class
