' Dialog that appends a new glass entry (name, thermal resistance R, and solar transmittance and
' reflectance at normal incidence) to one of three glass-list data files, then rebuilds the glass
' list form from that file. The file used, and the caption shown on load, follow the global flags
' GOP1, GOP2 and GOP4, tested in that order so the first True flag wins. The three number boxes
' screen keystrokes and edits so only numeric text without commas reaches the save step. Saving
' closes this form and shows frmGlassList, whose List1 and GlassYoso arrays have just been
' refilled from the file.
Option Strict Off
Option Explicit On
Friend Class frmGlassTuika
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Save handler: it checks that all four boxes are filled, counts the existing records, appends
    ''' one record, then rereads the whole file into the shared arrays and List1. Only emptiness is
    ''' checked here, since the number boxes rely on their TextChanged handlers having already
    ''' cleared non-numeric text. Names are not checked for duplicates, so saving an existing name
    ''' adds a second entry with that name.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' Each failed check moves focus to the empty box and stops before any file is opened, so
        ' nothing is written.
        If Text1.Text = "" Then
            MsgBox("新規に登録したいガラス名称を入力してください。", 48 + 0, "LESCOM")
            Text1.Focus()
            Exit Sub
        End If

        If txtNetu.Text = "" Then
            MsgBox("ガラスの熱抵抗値　Ｒ値[（K・m2）/Ｗ]を入力してください。", 48 + 0, "LESCOM")
            txtNetu.Focus()
            Exit Sub
        End If

        If txtToka.Text = "" Then
            MsgBox("垂直入射角時　日射透過率を入力してください。", 48 + 0, "LESCOM")
            txtToka.Focus()
            Exit Sub
        End If

        If txtHansya.Text = "" Then
            MsgBox("垂直入射角時　日射反射率を入力してください。", 48 + 0, "LESCOM")
            txtHansya.Focus()
            Exit Sub
        End If

        ' Sets the process-wide current drive and directory to the program folder, the same folder
        ' the file paths below are built from.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)
        Dim r As Object
        Dim f, i As Object
        f = ""
        i = 1
        r = 1
        Dim kword As Object
        ' If none of GOP1, GOP2 or GOP4 is True, no file is read or written and the form simply
        ' closes.
        If GOP1 = True Then
            '単板　透明ガラスファイルを開く
            f = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\glasslistA"
            ' File number 1 is used for every open in this handler, so it must not already be open
            ' elsewhere. The list file must already exist, because opening for Input fails on a
            ' missing file.
            FileOpen(1, f, OpenMode.Input)
            Do While EOF(1) = False
                kword = LineInput(1)
                r = r + 1
                If r > 101 Then
                    MsgBox("これ以上登録できません。", 16 + 0, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)
            FileOpen(1, f, OpenMode.Append)
            ' WriteLine writes comma-separated fields with the name in double quotes, so any
            ' double quote in the name becomes a single quote to keep the field boundaries
            ' readable by Input. Val takes the leading number, so "0.85" is stored as 0.85.
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text))
            FileClose(1)
            ' List1 is emptied before reloading so the rebuilt list matches the file exactly, with
            ' the new entry last.
            frmGlassList.List1.Items.Clear()

            FileOpen(1, f, OpenMode.Input)
            Do While EOF(1) = False
                ' Each record yields four fields read in the order they were written. Because i
                ' starts at 1, record n lands at index n, so the arrays must allow an index as
                ' high as the record count (up to 101).
                Input(1, GlassYoso1A(i))
                Input(1, GlassYoso2A(i))
                Input(1, GlassYoso15A(i))
                Input(1, GlassYoso16A(i))
                frmGlassList.List1.Items.Add(GlassYoso1A(i))
                i = i + 1
            Loop
            FileClose(1)
        ElseIf GOP2 = True Then
            '単板　熱線吸収板ガラスファイルを開く
            f = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\glasslistB"
            ' Same count, append and reload steps as the GOP1 branch, on glasslistB and the B
            ' arrays.
            FileOpen(1, f, OpenMode.Input)
            Do While EOF(1) = False
                kword = LineInput(1)
                r = r + 1
                If r > 101 Then
                    MsgBox("これ以上登録できません。", 16 + 0, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)
            FileOpen(1, f, OpenMode.Append)
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text))
            FileClose(1)
            frmGlassList.List1.Items.Clear()

            FileOpen(1, f, OpenMode.Input)

            Do While EOF(1) = False
                Input(1, GlassYoso1B(i))
                Input(1, GlassYoso2B(i))
                Input(1, GlassYoso15B(i))
                Input(1, GlassYoso16B(i))
                frmGlassList.List1.Items.Add(GlassYoso1B(i))
                i = i + 1
            Loop
            FileClose(1)
        ElseIf GOP4 = True Then
            '複層　一般複層ガラスファイルを開く
            f = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\glasslistF"
            ' Same steps again on glasslistF, filling the F arrays.
            FileOpen(1, f, OpenMode.Input)
            Do While EOF(1) = False
                kword = LineInput(1)
                r = r + 1
                If r > 101 Then
                    MsgBox("これ以上登録できません。", 16 + 0, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)
            FileOpen(1, f, OpenMode.Append)
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text))
            FileClose(1)
            frmGlassList.List1.Items.Clear()

            FileOpen(1, f, OpenMode.Input)
            Do While EOF(1) = False
                Input(1, GlassYoso1F(i))
                Input(1, GlassYoso2F(i))
                Input(1, GlassYoso15F(i))
                Input(1, GlassYoso16F(i))
                frmGlassList.List1.Items.Add(GlassYoso1F(i))
                i = i + 1
            Loop
            FileClose(1)
        End If

        ' Closing first and then showing frmGlassList returns the user to the refreshed list. This
        ' also runs when no flag matched.
        Me.Close()

        Call frmGlassList.Show()
    End Sub

    ''' <summary>
    ''' Closes without touching any file or the list form.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click  'キャンセルボタン処理
        Me.Close()
    End Sub

    ''' <summary>
    ''' The caption names the category the new entry will join, testing the flags in the same order
    ''' as saving.
    ''' </summary>
    Private Sub frmGlassTuika_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        If GOP1 = True Then
            Label1.Text = "単板　透明ガラス"
        ElseIf GOP2 = True Then
            Label1.Text = "単板　熱線吸収板ガラス"
        ElseIf GOP4 = True Then
            Label1.Text = "複層ガラス　一般複層ガラス"
        ElseIf GOP6 = True Then
            Label1.Text = "その他"
        End If

    End Sub
    Private Sub Text10_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text10_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub
    Private Sub Text11_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 64 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text11_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text12_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text12_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text13_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text13_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text14_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text14_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text2_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text2_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub
    Private Sub Text3_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text3_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text4_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text4_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text5_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text5_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text6_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text6_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    Private Sub Text7_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text7_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub
    Private Sub Text8_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text8_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub
    Private Sub Text9_Change()
        Dim x As Object
        If x.Text = "" Then Exit Sub
        If IsNumeric(x.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            x.Text = ""
        End If
    End Sub

    Private Sub Text9_KeyPress(ByRef KeyAscii As Short)
        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every edit, including paste. Any text that IsNumeric rejects is cleared in full, so
    ''' typing 12a empties the box rather than dropping only the a. Clearing raises TextChanged
    ''' again, and the empty check ends that second call at once. The comparison works because
    ''' Boolean False equals 0 under Option Strict Off.
    ''' </summary>
    Private Sub txtHansya_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya.TextChanged
        If txtHansya.Text = "" Then Exit Sub
        If IsNumeric(txtHansya.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            txtHansya.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' 44 is the comma code. Commas are stopped at the keystroke because Val, used when saving,
    ''' stops reading at a comma, so 1,5 would be stored as 1. The error dialog is modal, so the key
    ''' is discarded only after the dialog is closed. Turning the code into 0 and setting Handled
    ''' keeps the character out of the box.
    ''' </summary>
    Private Sub txtHansya_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same clearing rule as txtHansya, applied to the R value box before it is saved through Val.
    ''' </summary>
    Private Sub txtNetu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetu.TextChanged
        If txtNetu.Text = "" Then Exit Sub
        If IsNumeric(txtNetu.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            txtNetu.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same comma block as txtHansya_KeyPress; the R value is saved through Val the same way.
    ''' </summary>
    Private Sub txtNetu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetu.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same clearing rule as txtHansya, applied to the transmittance box.
    ''' </summary>
    Private Sub txtToka_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka.TextChanged
        If txtToka.Text = "" Then Exit Sub
        If IsNumeric(txtToka.Text) = 0 Then
            Call MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", 16 + 0, "LESCOM")
            txtToka.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same comma block as txtHansya_KeyPress, for the transmittance box.
    ''' </summary>
    Private Sub txtToka_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        If KeyAscii = 44 Then
            KeyAscii = 0
            Beep()
            frmError1.ShowDialog()
        End If

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
