' Highlights the site option button the user has just checked on this form: it is drawn red and
' every other site button listed is reset to dark blue, so only one site at a time shows the
' highlight colour. On load the form first runs TiikiData and then puts focus on Command1. Each
' CheckedChanged handler repeats the same full list of site buttons, and the lines differ only in
' which button gets the red value. All handlers read Checked from a late-bound sender and do
' nothing when the button has just been cleared, so only the newly checked button repaints the
' set.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form is first shown, before the user can click any site button, so the
    ''' load sequence below fixes the starting state of the form.
    ''' </summary>
    Private Sub frmTosoTiiki_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' TiikiData runs before focus is moved, so whatever it sets up on the form is already in
        ' place when Command1 becomes the active control.
        TiikiData()
        ' Focus starts on OK: a site button taking the first focus would check itself.
        ActiveControl = Command1
    End Sub

    ''' <summary>
    ''' Fires both when this button becomes checked and when it is cleared because another site
    ''' button in the same group was chosen. Only the checked case does any work, so whichever order
    ''' the two events arrive in, the final colours depend only on the button that ended up checked.
    ''' </summary>
    Private Sub OptAbashiri_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptAbashiri.CheckedChanged
        ' eventSender is typed Object, so reading Checked is a late-bound call that works only
        ' because Strict is off. If Strict were turned on, this line would need a cast to
        ' RadioButton or a similar type before it could compile.
        If eventSender.Checked Then

            ' ColorTranslator.FromOle reads the integer as an OLE colour with the bytes ordered
            ' blue, green, red from high to low. &HC00000 gives blue 192 and red and green 0, a
            ' dark blue, which is the normal colour of every site button that is not selected.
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
            ' This is the only line in this handler that differs from the others: FromOle(255)
            ' puts 255 in the red byte and 0 in green and blue, so the Abashiri button is drawn
            ' pure red to mark it as the current choice.
            OptAbashiri.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
            ' The buttons after the selected one are still reset to dark blue. Without these
            ' lines, a button that was red from an earlier choice further down the list would stay
            ' highlighted next to the new one.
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
            ' The list ends here. A site button that is not named in this list keeps whatever
            ' colour it had, so a newly added site button needs a line in every handler, including
            ' its own red line in its own handler.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the Abashiri handler, but for Akita: the reset list is identical and only
    ''' the Akita line uses the red value. Any change to the colours or to the set of buttons has to
    ''' be made here as well.
    ''' </summary>
    Private Sub OptAkita_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptAkita.CheckedChanged
        ' A cleared Akita button (Checked is False) falls through with no colour change, leaving
        ' the repaint to the handler of the button that became checked.
        If eventSender.Checked Then

            ' Every site button in the list is written with dark blue except Akita, so the red
            ' highlight left by any earlier choice, such as Abashiri, is removed by this pass.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Akita gets FromOle(255), which is red 255, green 0 and blue 0. It is the only red
            ' line in this handler.
            OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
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
            ' Abashiri is reset here, so choosing Abashiri and then Akita leaves Abashiri dark
            ' blue and Akita red, with no other button touched except for being set again to dark
            ' blue.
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
            ' Last line of the reset list for this handler. It must name the same buttons as the
            ' lists in the other handlers, or a button missing here would keep a red highlight
            ' after Akita is chosen.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Handler for the Aomori button, built the same way: one full pass over the site buttons, with
    ''' the red value only on Aomori.
    ''' </summary>
    Private Sub OptAomori_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptAomori.CheckedChanged
        ' The late-bound Checked read again depends on Strict being off. When Aomori is being
        ' cleared, the block is skipped and no colour is written.
        If eventSender.Checked Then

            ' The pass writes every listed button on each check rather than tracking which one was
            ' red before. This keeps the handler independent of any stored selection: the outcome
            ' is the same whatever was highlighted beforehand.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Aomori is the red entry in this handler. FromOle(255) puts the full value in the red
            ' byte, the same red used for the chosen button in the other handlers.
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Akita is reset to dark blue here, which is what clears its highlight when the user
            ' moves from Akita to Aomori.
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
            ' Abashiri likewise returns to dark blue when Aomori is chosen, so at most one of
            ' these buttons is red after this handler runs.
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
            ' End of the Aomori reset list. Like the other handlers, it sets only ForeColor and
            ' leaves Checked and every other property alone, so choosing the site itself is left
            ' to the option button group.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Handler for the Asahikawa button, built on the same pattern as the three handlers above,
    ''' with the red value on Asahikawa only.
    ''' </summary>
    Private Sub OptAsahikawa_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptAsahikawa.CheckedChanged
        ' Nothing happens when Asahikawa is cleared. The repaint comes from the handler of
        ' whichever button was checked in its place.
        If eventSender.Checked Then

            ' The reset pass starts with optNemuro, written with a lower-case prefix, as in the
            ' other handlers. The name must match the control's declared name exactly for this
            ' line to refer to the same button.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Asahikawa gets FromOle(255), pure red, marking it as the selected site. Every other
            ' line in this handler uses the dark blue &HC00000.
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(255)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Akita, Aomori (above) and Abashiri (below) are all reset to dark blue here, so
            ' switching from any of them to Asahikawa moves the highlight without leaving a second
            ' red button.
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
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Final reset line. After this handler runs, Asahikawa is the only red button among
            ' those listed, matching the rule every handler follows: exactly one red entry per
            ' handler, for its own sender.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

End Class
