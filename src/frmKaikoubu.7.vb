' Handles a click on any of the cmdSentaku buttons, shared through one indexed handler. An empty
' name stops it with a warning. Otherwise it records the chosen index in the shared kaikoubu
' object, marks exactly one of five matching flags, and opens frmKaikouSyurui.
Partial Class frmKaikoubu
	Inherits System.Windows.Forms.Form

    Private Sub cmdSentaku_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles cmdSentaku.Click
        ' The index tells which button fired; for example, the third button gives 2.
        Dim Index As Short = cmdSentaku.GetIndex(eventSender)

        ' Only a truly empty string is rejected, so text of only spaces passes.
        If txtKaikoubu.Text = "" Then
            MsgBox("開口部構造名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            txtKaikoubu.Focus()
        Else
            ' The index is stored even when it falls outside 0–4, but then no flag changes and no
            ' form opens.
            kaikoubu.KaikoIndex = Index

            'メニューの表示
            Select Case Index
                ' Each case sets one flag true and the other four false; for example, Index 3
                ' leaves only KaikoSO4 true.
                Case 0
                    kaikoubu.KaikoSO1 = True
                    kaikoubu.KaikoSO2 = False
                    kaikoubu.KaikoSO3 = False
                    kaikoubu.KaikoSO4 = False
                    kaikoubu.KaikoSO5 = False
                    ' Show is modeless, so this handler returns while the opened form stays up.
                    My.Forms.frmKaikouSyurui.Show()
                Case 1
                    kaikoubu.KaikoSO1 = False
                    kaikoubu.KaikoSO2 = True
                    kaikoubu.KaikoSO3 = False
                    kaikoubu.KaikoSO4 = False
                    kaikoubu.KaikoSO5 = False
                    My.Forms.frmKaikouSyurui.Show()
                Case 2
                    kaikoubu.KaikoSO1 = False
                    kaikoubu.KaikoSO2 = False
                    kaikoubu.KaikoSO3 = True
                    kaikoubu.KaikoSO4 = False
                    kaikoubu.KaikoSO5 = False
                    My.Forms.frmKaikouSyurui.Show()
                Case 3
                    kaikoubu.KaikoSO1 = False
                    kaikoubu.KaikoSO2 = False
                    kaikoubu.KaikoSO3 = False
                    kaikoubu.KaikoSO4 = True
                    kaikoubu.KaikoSO5 = False
                    My.Forms.frmKaikouSyurui.Show()
                Case 4
                    kaikoubu.KaikoSO1 = False
                    kaikoubu.KaikoSO2 = False
                    kaikoubu.KaikoSO3 = False
                    kaikoubu.KaikoSO4 = False
                    kaikoubu.KaikoSO5 = True
                    My.Forms.frmKaikouSyurui.Show()
            End Select
        End If
    End Sub
End Class
