' Marks the chosen location option by recoloring the option controls on the form. When one of the
' handled options becomes checked, its handler paints that option's text red and every other
' listed option dark blue. Each handler rewrites the complete set of ForeColor values instead of
' tracking the previous choice, so no field holds the selection and the colors show whichever
' handler ran last. Checked is read through the untyped sender, which needs late binding to be
' allowed for this class. Because every handler names each option control, adding or removing one
' means editing the list in every handler.
Partial Friend Class frmTosoTiiki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of OptWakkanai's checked state, both when it gains and when it loses
    ''' the check. Only the gaining case changes anything: OptWakkanai turns red and every other
    ''' option in the list turns dark blue, which also clears the red from whichever option was
    ''' highlighted before.
    ''' </summary>
    Private Sub OptWakkanai_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptWakkanai.CheckedChanged
        ' eventSender is typed as Object, so Checked is resolved at run time. That works because
        ' the only sender wired to this handler is OptWakkanai. When the event reports an uncheck,
        ' Checked is False and the method returns with all colors unchanged. The handler of the
        ' newly checked option does the repainting instead.
        If eventSender.Checked Then
            ' FromOle reads the integer as an OLE color laid out as 0x00BBGGRR, with blue in the
            ' high byte and red in the low byte. For &HC00000 the blue byte is &HC0 = 192, and
            ' green and red are both 0. The result is Color.FromArgb(0, 0, 192), the dark blue
            ' used for every option that is not selected.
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
            ' &HFF& is a Long literal with only the low byte set, so the OLE layout gives red 255,
            ' green 0, blue 0, which is pure red. This is the only red assignment in the handler.
            ' Each control appears once in the list, so its place among the blue lines does not
            ' affect the final colors.
            OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
            ' The list keeps going after the highlighted option, so every control named after it
            ' is still reset to blue. A control missing from this list would keep a leftover red
            ' from an earlier selection.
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
            ' When the handler finishes, exactly one control in its list is red and all the others
            ' are dark blue, whatever colors they had before the event.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as the OptWakkanai handler, but with OptYamagata as the red option. The blue
    ''' reset covers the same controls in the same order, so a control added to the form must also
    ''' be added here, or it can stay red after Yamagata is chosen.
    ''' </summary>
    Private Sub OptYamagata_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptYamagata.CheckedChanged
        ' Late-bound read of Checked on the single control wired to this handler. The False half
        ' of a selection switch is ignored, so the repaint happens exactly once, from the handler
        ' of the option that became checked.
        If eventSender.Checked Then
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Only the option matching this handler gets &HFF&, red in OLE byte order. OptWakkanai
            ' and OptYonago receive the blue value in this handler, which removes their highlight
            ' if either was selected before.
            OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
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
            ' This is where the earlier highlight is undone when the previous choice was
            ' OptWakkanai. Its red from that handler is overwritten here with the same dark blue
            ' as every other unselected option.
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
            ' After this line the colors match the OptYamagata selection alone. No state is kept,
            ' so running the handler again gives the same result.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Third handler using the same rewrite-everything scheme, here for OptYonago. Only the one red
    ''' line differs from the other handlers, so a change to the highlight or normal color means
    ''' editing that literal in every handler.
    ''' </summary>
    Private Sub OptYonago_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptYonago.CheckedChanged
        ' A False Checked value, coming from the option losing its check when another is chosen,
        ' skips the whole block. Without this test, an uncheck would paint the option that was
        ' just left red.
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
            ' OptYonago gets red, 255 in the low byte of the OLE value. The lines for OptYamagata
            ' and OptWakkanai in this handler set them back to &HC00000.
            OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF&)
            OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Resets OptWakkanai to dark blue. If OptWakkanai had been selected before OptYonago,
            ' this is the line that drops its highlight.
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
            ' Ends the reset list with exactly one red control, OptYonago. Any option control that
            ' is not named in the list keeps whatever color it had.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub
End Class
