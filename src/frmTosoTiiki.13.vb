' Keeps the selected location button marked by its text colour. Each of the four CheckedChanged
' handlers acts only when its own button becomes checked. It then writes ForeColor on the whole
' fixed list of buttons, giving the OLE colour &HC00000 to every other button and &HFF& to its
' own. No variables are shared: the controls' ForeColor values are the only state, so the colours
' on screen are whatever the most recently run handler wrote. The handlers never change any
' Checked value, so they only display the selection and leave selecting itself to the controls.
Option Strict Off
Option Explicit On
Partial Friend Class frmTosoTiiki
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナーで生成されたコード "
#End Region 
	
    ''' <summary>
    ''' The Handles clause binds this method to OptOita's CheckedChanged event, which requires
    ''' OptOita to be declared WithEvents in this class. The event is raised whenever Checked flips
    ''' in either direction, so the method runs both when OptOita gains its check and when it loses
    ''' it; only the first case does anything.
    ''' </summary>
    Private Sub OptOita_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptOita.CheckedChanged
        ' eventSender is typed Object, so reading Checked is a late-bound call that compiles only
        ' because Option Strict is Off; a sender with no Checked member would raise
        ' MissingMemberException here at run time. When Checked is False the whole body is
        ' skipped, so unchecking OptOita leaves its red colour in place until a handler for a
        ' newly checked button repaints the list.
        If eventSender.Checked Then

            ' ColorTranslator.FromOle reads its argument as 0x00BBGGRR. Traced: &HC00000 splits
            ' into blue &HC0 = 192, green &H00 = 0 and red &H00 = 0, which gives a dark blue.
            ' Every button in this block except OptOita receives that value, which also clears a
            ' red highlight that an earlier handler left on any of them.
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
            ' &HFF& is the Long literal 255; read as 0x00BBGGRR it is blue 0, green 0, red 255, so
            ' OptOita becomes the one red button. Its position in the middle of the list does not
            ' affect the result, because each line writes a different control and no later line
            ' touches OptOita again.
            OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
            OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' The list closes here. A button missing from it is never reset, so it would stay red
            ' after being selected and then left. That is why every handler in this file carries
            ' the same list, and a new button has to be added to all of them.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)

        End If

    End Sub
    ''' <summary>
    ''' Repeats the OptOita pattern with OptOmaezaki as the highlighted button. Assigning ForeColor
    ''' raises no CheckedChanged, so the recolouring below cannot trigger this handler or any of the
    ''' others again.
    ''' </summary>
    Private Sub OptOmaezaki_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptOmaezaki.CheckedChanged
        ' Only the change to Checked = True recolours. The event raised when OptOmaezaki is
        ' cleared falls through without changes, and the late-bound read of Checked relies on
        ' Option Strict Off, as in the handler above.
        If eventSender.Checked Then
            ' The resets start at the same control as in the other handlers. Because each
            ' assignment targets a distinct control, the final colours do not depend on the order
            ' of these lines; only the single &HFF& line decides which button ends up red.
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

            ' This is the highlight line for this handler. OptOmaezaki takes &HFF& (red 255) at
            ' the list position where the other handlers give it &HC00000, so the list order stays
            ' identical across handlers and a side-by-side comparison shows only this one
            ' differing literal.
            OptOmaezaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' OptOita is reset to &HC00000 here. Example: after OptOita was chosen it is red;
            ' choosing OptOmaezaki then runs this line and returns OptOita to blue 192, while the
            ' highlight line above turns OptOmaezaki red, so among the listed buttons only
            ' OptOmaezaki shows red.
            OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' This is the last reset. After it the method simply returns and keeps no state, so a
            ' later selection must again rewrite the full list.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)

        End If

    End Sub
    ''' <summary>
    ''' The Onahama variant of the same handler is bound to OptOnahama.CheckedChanged through its
    ''' Handles clause. Its list of controls and their order match the other handlers, with
    ''' OptOnahama as the only &amp;HFF&amp; entry.
    ''' </summary>
    Private Sub OptOnahama_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptOnahama.CheckedChanged
        ' Skips the unchecked change, so if OptOnahama is cleared without another listed button
        ' becoming checked, its red text remains.
        If eventSender.Checked Then

            ' Each reset calls FromOle(&HC00000) again and gets the same Color (red 0, green 0,
            ' blue 192) every time. These lines are therefore idempotent, and running the handler
            ' twice in a row leaves the same colours.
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

            ' OptOnahama becomes red 255 (from &HFF&). Example: with OptOmaezaki previously red,
            ' choosing OptOnahama reaches the OptOmaezaki line further down and returns it to blue
            ' 192, leaving OptOnahama as the only red entry in the list.
            OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
            OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' OptOmaezaki is reset here, so the red set by OptOmaezaki_CheckedChanged is cleared
            ' when OptOnahama is selected.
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
            ' OptOita is reset as well. Because each handler resets the buttons highlighted by the
            ' other handlers, the handlers can run in any sequence and still leave a single red
            ' entry.
            OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' This ends the reset list for OptOnahama; nothing inside the If runs when Checked is
            ' False.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)

        End If

    End Sub
    ''' <summary>
    ''' The Osaka variant uses the same filter on Checked and the same list, with OptOsaka as the
    ''' highlighted control.
    ''' </summary>
    Private Sub OptOsaka_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptOsaka.CheckedChanged
        ' As in the other handlers, a False Checked value leaves every ForeColor untouched. The
        ' check is needed because this event also fires when OptOsaka is cleared, and recolouring
        ' then would put red on a button that is no longer selected.
        If eventSender.Checked Then

            ' The reset pass starts here. Every control listed before the highlight line gets blue
            ' 192 first, then OptOsaka gets red, then the remaining controls get blue.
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
            ' OptOsaka turns red 255 here. The controls before and after it in this block are set
            ' to blue 192, so the result is the same whichever button was red before this handler
            ' ran.
            OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' OptOnahama is reset here, clearing the red left by OptOnahama_CheckedChanged when
            ' the selection moves to OptOsaka.
            OptOnahama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTakada.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptWajima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTyoshi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptOshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHatijyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' This is the OptOmaezaki reset. After OptOmaezaki was picked, selecting OptOsaka
            ' turns it from red 255 back to blue 192 on this line.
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
            ' OptOita likewise returns to blue 192, so this handler undoes a highlight set by any
            ' of the three other handlers in this file.
            OptOita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSaga.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNagasaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' This is the final reset. Because the list is written out in full, this block leaves
            ' each listed control at a known colour no matter which handler ran before.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)

        End If

	End Sub

End Class
