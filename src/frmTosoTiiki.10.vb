Partial Class frmTosoTiiki
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ"

    '    OptMinamiTori,OptTiti,OptMinamiDaito,OptMiyakojima,OptIshigaki,OptNaze,OptMiyako,OptOnahama
	'    OptTate,OptTyoshi,OptHatijyo,OptOshima,OptKofu,OptOmaezaki,OptHikone,OptShionomisaki
	'    OptShimonoseki,OptHamada,OptNara,OptMaizuru,OptFukui,OptTakada,OptWajima,OptSakata
	'    OptRumoi,OptSuttu,OptHakodate,OptUrakawa
#End Region 

    ''' <summary>
    ''' This runs on every change of OptMiyakojima's Checked state, both when it becomes checked and
    ''' when it is cleared. Only the checked case does any work. When the button is cleared, its
    ''' label is repainted by the handler of the newly checked button.
    ''' </summary>
    Private Sub OptMiyakojima_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMiyakojima.CheckedChanged
        ' eventSender is typed Object, so .Checked is resolved by late binding at run time. This
        ' compiles only with Option Strict Off, and a sender with no Checked member would raise
        ' MissingMemberException. The Handles clause names only OptMiyakojima, so as written the
        ' sender is always that button.
        If eventSender.Checked Then
            ' FromOle reads the number as an OLE colour laid out as 0x00BBGGRR. In &HC00000 that
            ' is blue 0xC0 = 192, green 0 and red 0, which gives dark blue RGB(0, 0, 192). Every
            ' label except the selected one is set to this.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Each label is set by its own statement on a named field, with no loop, array or
            ' shared list, so a handler repaints a button only if it names that button. A button
            ' left out of one handler keeps the colour it had before that handler ran, which could
            ' leave two labels red at once.
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Worked number: &HC00000 is 12582912 in decimal. FromOle turns it into a colour with
            ' alpha 255, red 0, green 0 and blue 192, the same component values that
            ' Color.FromArgb(0, 0, 192) produces.
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Example: if OptMuroran was the selected button, its label is red. When OptMiyakojima
            ' is picked next, this line turns OptMuroran back to dark blue, and the last line of
            ' the block turns OptMiyakojima red, so only the new selection stands out.
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' ForeColor is an ambient property in Windows Forms, so a control that has never had
            ' it set follows its parent's ForeColor. Once a handler has run, each label listed
            ' here holds its own value, and a later change to the form's or container's ForeColor
            ' no longer reaches these buttons.
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Setting ForeColor invalidates the control, and the message loop carries out the
            ' repaint. The handler runs on the UI thread, so unless something inside it pumps
            ' messages, no label is redrawn until the whole block has finished, and the user never
            ' sees a half-updated set.
            OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Color is a structure, so each FromOle call returns its own value and the labels
            ' share nothing. Computing the colour once into a local and assigning that local would
            ' give exactly the same result on every label.
            OptTokyo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMatumoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptShizuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNagoya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptOsaka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptYonago.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHiroshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTakamatu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKochi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Adding a button takes three edits: a dark-blue line for it in every existing
            ' handler, a new handler of this shape whose red line names it, and dark-blue lines in
            ' that new handler for every other button. Skipping any of them breaks the
            ' one-red-label rule for some selection.
            OptFukuoka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKumamoto.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptKagoshima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaha.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptWakkanai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' These four names are the last row of the designer-region note above, but that note
            ' is only a comment. Nothing reads it, and adding a name there adds no line here.
            OptRumoi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSuttu.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHakodate.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptUrakawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptObihiro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' The dark-blue value is written out as a literal on every line. Changing the
            ' unselected colour therefore means editing each of these lines in every handler, and
            ' missing one leaves that label a different shade from the rest.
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
            ' If any assignment threw, for example because a field was still Nothing when the
            ' event was raised, the rest of the block would be skipped. The labels before it would
            ' already be dark blue, the ones after it unchanged, and no new label would turn red.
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
            ' After this line every listed label except OptMiyakojima is dark blue, so the one red
            ' assignment that follows decides which label stands out.
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' &HFF is red 0xFF = 255 with green and blue at 0, giving RGB(255, 0, 0). It comes
            ' last in this block, but each label is assigned exactly once here, so the order of
            ' the lines does not change the result.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as above, with OptMiyazaki as the one red label. No previous selection is
    ''' stored anywhere, so every label is rewritten instead of only the one that was red before.
    ''' </summary>
    Private Sub OptMiyazaki_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMiyazaki.CheckedChanged
        ' The late-bound read of Checked returns an Object, which If converts to Boolean.
        ' CheckedChanged is raised after the property has already changed, so True here means this
        ' button has just become checked and False means it has just been cleared.
        If eventSender.Checked Then
            ' Visual Basic identifiers are not case-sensitive, so the lowercase first letter here
            ' binds to the same member that an OptNemuro spelling would. The mixed casing has no
            ' effect on behaviour.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Example: when the selection moves from OptMorioka to OptMiyazaki, OptMorioka's own
            ' handler gets Checked False and does nothing. This line is what turns its red label
            ' back to dark blue.
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Only ForeColor is touched, and Checked, Text and every other property stay as they
            ' are. The selection itself lives in the controls' Checked values, and this code only
            ' shows it in colour.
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
            ' Only the test of eventSender is late-bound. Every assignment in this block goes
            ' through a typed field and is resolved at compile time, so a misspelt control or
            ' property name in these lines is a compile error, not a run-time exception.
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
            ' Nothing here runs until a button's Checked value changes. Before the first such
            ' change the labels keep the colours they were created with, because this code sets no
            ' starting scheme.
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
            ' In this handler the red assignment sits in the middle of the list, where
            ' OptMiyazaki's dark-blue line stands in the other handlers. Keeping the same station
            ' order in every handler makes it easy to check that one red line and 66 dark-blue
            ' lines cover all 67 buttons exactly once.
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            ' The lines after the red assignment name other controls, so they cannot overwrite the
            ' selected label. Putting the red line in the middle of the block or at the end gives
            ' the same final state.
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Example: when the selection moves from OptMiyakojima to OptMiyazaki, this line
            ' clears the red that OptMiyakojima's handler set at the end of its own block.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' A previously checked button that gets cleared raises CheckedChanged with Checked False and
    ''' does nothing. So the final colours come only from this handler, whichever of the two events
    ''' fires first.
    ''' </summary>
    Private Sub OptMorioka_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMorioka.CheckedChanged
        ' eventArgs is never read. CheckedChanged is an EventHandler event whose EventArgs carries
        ' no data, so everything the handler needs comes from the sender's Checked value and the
        ' fixed field names.
        If eventSender.Checked Then
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' If a label were assigned twice in one block, the later line would win. A stray
            ' dark-blue line for OptMorioka placed after this one would hide the selection.
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            ' The blocks match apart from which line carries &HFF. Comparing two handlers should
            ' therefore show exactly two lines that differ: the old red line turned dark blue and
            ' the new one turned red. Any other difference means some button is treated
            ' differently by the two.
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
            ' The result does not depend on what was selected before: whatever colours the labels
            ' held, after this block they are all dark blue except OptMorioka. Running the block
            ' twice in a row leaves the same state, so a repeated CheckedChanged with Checked True
            ' is harmless.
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
            ' RadioButton raises CheckedChanged when Checked is set from code as well as on a
            ' click. Setting OptMorioka.Checked to True from code therefore runs this same block
            ' and recolours the labels.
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
            ' Example: when the selection moves from OptMiyazaki to OptMorioka, this line undoes
            ' the red that OptMiyazaki's handler set in the middle of its block.
            OptMiyazaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiDaito.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptTiti.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMinamiTori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNaze.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptIshigaki.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' The block can end on a dark-blue line here because the red line for OptMorioka came
            ' earlier and no later line names it again.
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub

    ''' <summary>
    ''' Clicking a RadioButton that is already checked leaves Checked unchanged and raises no
    ''' CheckedChanged. So picking OptMuroran a second time does not run this handler or repaint
    ''' anything.
    ''' </summary>
    Private Sub OptMuroran_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMuroran.CheckedChanged
        ' Handles OptMuroran.CheckedChanged requires OptMuroran to be a WithEvents field. The
        ' subscription follows the field, so if code assigned a different RadioButton to
        ' OptMuroran, this handler would move to that control and stop firing for the old one.
        If eventSender.Checked Then
            ' The sender is read by late binding, but the assignments are fixed to named fields.
            ' If this method were attached to another button as well, a change on that button
            ' would still paint OptMuroran red, not the sender.
            optNemuro.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAsahikawa.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSapporo.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Both literals used in these handlers have a high byte of 0, so FromOle treats them
            ' as plain RGB colours. An OLE value with the high byte &H80 would be read as a system
            ' colour index instead, so a replacement colour must keep that byte at 0.
            OptMuroran.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            ' From here on the lines only set dark blue, so the red that OptMuroran received just
            ' above stays in place through the rest of the block.
            OptAomori.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptHachinohe.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Example: when the selection moves from OptMorioka to OptMuroran, OptMorioka's
            ' handler sees Checked False and skips its block. This line is the one that turns
            ' OptMorioka's label back to dark blue.
            OptMorioka.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptAkita.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptYamagata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptSendai.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptFukushima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptNiigata.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptUtunomiya.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptMaebashi.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            OptToyama.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
            ' Nothing in the block depends on the form being visible. If Checked changes before
            ' the form is shown, the colours are set anyway and appear when the controls first
            ' paint.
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
            OptMiyakojima.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC00000)
        End If
    End Sub
End Class
