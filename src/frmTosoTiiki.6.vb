' Highlights the selected option control on a form by recolouring the text of a whole group of
' them. Each CheckedChanged handler here acts only when its own control becomes checked. It then
' writes one ForeColor to every control in a fixed list and a different ForeColor to the control
' that raised the event. The handlers share no fields; the only shared state is the controls'
' ForeColor, so the colours on screen reflect whichever handler ran last. The late-bound read of
' Checked on an Object sender depends on Option Strict Off staying at the top of the file.
Option Strict Off
Option Explicit On

Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナで生成されたコード "
#End Region 
	
	''' <summary>
	''' Runs when OptHikone's checked state changes in either direction, because the Handles clause
	''' binds it to CheckedChanged, which is raised both on becoming checked and on becoming
	''' unchecked. Only the checked case does any work. The result is that OptHikone's text turns
	''' red and every other listed control turns dark blue, whichever of them was red before.
	''' </summary>
	Private Sub OptHikone_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptHikone.CheckedChanged
		
		' eventSender is typed Object, so .Checked is resolved at run time through late binding,
		' which compiles only with Option Strict Off. On the unchecked transition the condition is
		' False and nothing is repainted. The previously highlighted control is therefore reset by
		' the handler of the control that becomes checked, not by its own handler.
		If eventSender.Checked Then
			
			' ColorTranslator.FromOle reads the integer as an OLE colour laid out as 0x00BBGGRR.
			' &HC00000 has blue 0xC0 and zero red and green, which gives RGB(0, 0, 192), a dark
			' blue. This is the unselected colour written to every listed control except the
			' sender.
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
			' This is the one exception in this handler. Read as 0x00BBGGRR, &HFF has red 0xFF and
			' zero green and blue, so FromOle gives RGB(255, 0, 0), pure red, marking OptHikone as
			' the selected entry. Each target control is written only once in this block, so the
			' order of these lines does not change the final colours.
			OptHikone.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' The list ends here. A control left out of it is never reset by this handler and
			' keeps whatever colour it had. A new option control added to the form therefore needs
			' an &HC00000 line in every handler like this one, and its own handler needs the &HFF
			' line for itself.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			
		End If
	End Sub
	
	
	''' <summary>
	''' Example: OptHikone is checked and red, and the user checks OptHiroshima. This handler runs
	''' with Checked True and sets OptHikone back to RGB(0, 0, 192) at the OptHikone line. It sets
	''' OptHiroshima to RGB(255, 0, 0), leaving exactly one red entry. Any CheckedChanged that
	''' OptHikone raises while losing its check fails the If in OptHikone_CheckedChanged and changes
	''' nothing.
	''' </summary>
	Private Sub OptHiroshima_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptHiroshima.CheckedChanged
		
		' This is the same late-bound test as in the other handlers, and only the transition to
		' checked repaints. If code clears this control's check, its text stays red until another
		' handler repaints it.
		If eventSender.Checked Then
			
			' This reset pass gives every control except the sender the unselected dark blue,
			' including controls that were never highlighted. Because of that, the handler needs
			' no record of which control was red before.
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
			' OptHiroshima, the sender, is the only control this handler paints with &HFF (red).
			' Its position in the list does not matter, because no other line in the block touches
			' it.
			OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' OptHikone is set to dark blue here. This is what clears the red highlight that
			' OptHikone_CheckedChanged applied when OptHikone was the checked entry.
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
	''' This handler applies the same pattern to OptIshigaki: when the control becomes checked, it
	''' repaints the full list dark blue and itself red. The sender is neither passed on nor stored,
	''' so the highlight exists only as the controls' ForeColor values. Code that needs the current
	''' selection must read the Checked state, not the colour.
	''' </summary>
	Private Sub OptIshigaki_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptIshigaki.CheckedChanged
		
		' If this fires with Checked False, the whole block is skipped, including the reset of the
		' other controls, so no colour changes on deselection.
		If eventSender.Checked Then
			
			' The assignments name each control directly as a field; there is no loop over a
			' collection. This list and the lists in the other handlers must therefore be edited
			' line for line together, so that each handler resets the same set of controls.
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
			OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			' This line paints the sender red. It sits near the end of the list, just before
			' OptMiyakojima. As elsewhere, each control is written once, so the final state is the
			' same wherever this line sits.
			OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			
		End If
	End Sub
	
	
	''' <summary>
	''' This handler for OptIzuhara has the same shape as the three above, with the red assignment
	''' moved to the OptIzuhara line. Example: OptIshigaki is red and OptIzuhara becomes checked.
	''' This block sets OptIshigaki to RGB(0, 0, 192) and OptIzuhara to RGB(255, 0, 0).
	''' </summary>
	Private Sub OptIzuhara_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptIzuhara.CheckedChanged
		
		' Checked is read from the sender rather than from OptIzuhara by name. The Handles clause
		' binds only OptIzuhara.CheckedChanged, so both refer to the same control here.
		If eventSender.Checked Then
			
			' Every line from here to the end of the block overwrites the colour unconditionally,
			' even for controls that are already dark blue. Assigning a control the colour it
			' already holds leaves its visible result unchanged.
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
			' This is the only &HFF line in this handler, so after it runs OptIzuhara is the only
			' listed control shown in red.
			OptIzuhara.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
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
			' This is the last assignment of the reset. Once it completes, the colours of all
			' listed controls depend only on which sender triggered this handler, not on what they
			' were before.
			OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
			
		End If
	End Sub
End Class
