''' <summary>
''' Collects a new glass entry's name, thermal resistance, solar transmittance and two solar
''' reflectances, and appends it as one record to a glass list file. It then rebuilds the glass list
''' screen from that file. The glassList flags GOP3, GOP7 and GOP5 pick which file (glasslistS,
''' glasslistT or glasslistFL) and which glassList arrays are used, and the load handler uses the
''' same flags to set the captions. Each of the four numeric boxes is guarded twice: its KeyPress
''' handler swallows commas, and its TextChanged handler empties the box when the text is not
''' numeric. The register handler checks that all five boxes are filled, refuses when the file is
''' full, writes the record, reloads the list, and closes this form before showing frmGlassList.
''' </summary>
Friend Class frmGlassTuika2
	Inherits System.Windows.Forms.Form
	
    '------------------------------------------------------------------------------------------------------
    '　機能　：登録ボタンクリック処理
    '------------------------------------------------------------------------------------------------------
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        '新しいガラス名称が入力されていなかった時
        If Text1.Text = "" Then
            'メッセージを表示する。
            MsgBox("新規に登録したいガラス名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            'Text1にフォーカスを移す。
            Text1.Focus()
            Exit Sub
        End If

        'ガラスの熱抵抗値が何も入力されていなかった時
        If txtNetu.Text = "" Then
            'メッセージを表示する。
            MsgBox("ガラスの熱抵抗値　Ｒ値[（K・m2）/Ｗ]を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            'txtNetuにフォーカスを移す。
            txtNetu.Focus()
            Exit Sub
        End If
        '日射透過率が何も入力されていなかった時
        If txtToka.Text = "" Then
            'メッセージを表示する。
            MsgBox("垂直入射角時　日射透過率を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            'txtTokaにフォーカスを移す。
            txtToka.Focus()
            Exit Sub
        End If
        '日射反射率(ガラス)が何も入力されていなかった時
        If txtHansya.Text = "" Then
            'メッセージを表示する。
            If glassList.GOP5 = True Then
                ' With GOP5 the two reflectances are the OUT and IN sides rather than the glass
                ' and film faces, matching the labels set at load.
                MsgBox("垂直入射角時　日射反射率(OUT）を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            Else
                MsgBox("垂直入射角時　日射反射率(ガラス面）を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            End If
            'txtHansyaにフォーカスを移す。
            txtHansya.Focus()
            Exit Sub
        End If
        '日射反射率(膜)が何も入力されていなかった時
        If txtHansya2.Text = "" Then
            'メッセージを表示する。
            If glassList.GOP5 = True Then
                MsgBox("垂直入射角時　日射反射率(IN）を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            Else
                MsgBox("垂直入射角時　日射反射率(膜面）を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            End If
            'txtHansya2にフォーカスを移す。
            txtHansya2.Focus()
            Exit Sub
        End If

        'カレントドライブをデータフォルダに変更する。
        ChDrive(My.Application.Info.DirectoryPath)
        'カレントディレクトリをデータフォルダに変更する。
        ChDir(My.Application.Info.DirectoryPath)

        ' Late-bound Object variables: Dname holds the file name returned by Dir, nm takes each
        ' line only so it can be counted, K is the number of lines read plus one, and yy is the
        ' 1-based array slot used by the reload.
        Dim Dname, nm As Object
        Dim K, yy As Object
        Dname = ""
        K = 1
        yy = 1

        ' Flags are tested in the order GOP3, GOP7, GOP5. If none is set, nothing is written, and
        ' the form still closes and shows the list.
        If glassList.GOP3 = True Then

            ' Dir and FileOpen get a bare file name, so they resolve against the current
            ' directory, which was just set to the application folder. Dir returns the name only
            ' when the file exists there.
            Dname = Dir("glasslistS")
            FileOpen(1, Dname, OpenMode.Input)

            ' Counting pass: K starts at 1 and rises once per line, so after n lines K = n + 1.
            ' Reading the 101st line makes K 102 and aborts. A file of 100 lines therefore still
            ' takes one more record, and the file never grows past 101 lines through this form.
            Do While EOF(1) <> True
                nm = LineInput(1)		 '//読み込む
                K = K + 1
                If K > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM") '//MsgBoxを表示する
                    ' The file is closed before leaving, since file number 1 is reused by every
                    ' later FileOpen here.
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            ' The input handle is closed before the file is reopened in Append mode. WriteLine
            ' adds one comma-separated line with the name quoted, so double quotes in the name
            ' become single quotes to keep that field intact. Val turns each numeric box into a
            ' number, e.g. "0.25" becomes 0.25.
            FileClose(1)

            '//追加書き込み指定でファイルをオープンする
            FileOpen(1, Dname, OpenMode.Append)
            '//書き込む
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text), Val(txtHansya2.Text))
            '/ クローズ
            FileClose(1)
            ' The list box is rebuilt from the whole file, not just the new entry, so it shows
            ' exactly what is saved.
            frmGlassList.List1.Items.Clear()
            FileOpen(1, Dname, OpenMode.Input)
            Do While EOF(1) <> True
                ' Each record is read as five fields in the order WriteLine wrote them (name, R
                ' value, transmittance, two reflectances) into slot yy of the S arrays, starting
                ' at 1. This order must match the write, or the fields shift.
                Input(1, glassList.GlassYoso1S(yy))
                Input(1, glassList.GlassYoso2S(yy))
                Input(1, glassList.GlassYoso15S(yy))
                Input(1, glassList.GlassYoso16S(yy))
                Input(1, glassList.GlassYoso17S(yy))
                frmGlassList.List1.Items.Add(glassList.GlassYoso1S(yy))
                yy = yy + 1
            Loop

            FileClose(1)

        ElseIf glassList.GOP7 = True Then

            ' Same count, append and reload as the S branch, but on glasslistT and the T arrays.
            Dname = Dir("glasslistT")
            FileOpen(1, Dname, OpenMode.Input)

            Do While EOF(1) <> True
                nm = LineInput(1)		 '//読み込む
                K = K + 1
                If K > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM") '//MsgBoxを表示する
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            '//追加書き込み指定でファイルをオープンする
            FileOpen(1, Dname, OpenMode.Append)
            '//書き込む
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text), Val(txtHansya2.Text))
            '/ クローズ
            FileClose(1)
            frmGlassList.List1.Items.Clear()
            FileOpen(1, Dname, OpenMode.Input)
            Do While EOF(1) <> True
                Input(1, glassList.GlassYoso1T(yy))
                Input(1, glassList.GlassYoso2T(yy))
                Input(1, glassList.GlassYoso15T(yy))
                Input(1, glassList.GlassYoso16T(yy))
                Input(1, glassList.GlassYoso17T(yy))
                frmGlassList.List1.Items.Add(glassList.GlassYoso1T(yy))
                yy = yy + 1
            Loop

            FileClose(1)

        ElseIf glassList.GOP5 = True Then

            ' Same count, append and reload as the S branch, but on glasslistFL and the FL arrays.
            Dname = Dir("glasslistFL")
            FileOpen(1, Dname, OpenMode.Input)

            Do While EOF(1) <> True
                nm = LineInput(1)		 '//読み込む
                K = K + 1
                If K > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM") '//MsgBoxを表示する
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            '//追加書き込み指定でファイルをオープンする
            FileOpen(1, Dname, OpenMode.Append)
            '//書き込む
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtNetu.Text), Val(txtToka.Text), Val(txtHansya.Text), Val(txtHansya2.Text))
            '/ クローズ
            FileClose(1)
            frmGlassList.List1.Items.Clear()
            FileOpen(1, Dname, OpenMode.Input)
            Do While EOF(1) <> True
                Input(1, glassList.GlassYoso1FL(yy))
                Input(1, glassList.GlassYoso2FL(yy))
                Input(1, glassList.GlassYoso15FL(yy))
                Input(1, glassList.GlassYoso16FL(yy))
                Input(1, glassList.GlassYoso17FL(yy))
                frmGlassList.List1.Items.Add(glassList.GlassYoso1FL(yy))
                yy = yy + 1
            Loop

            FileClose(1)
        End If

        ' Reached after a save, or directly when no flag is set; the list form is then shown with
        ' its items.
        Me.Close()
        frmGlassList.Show()

    End Sub

    '------------------------------------------------------------------------------------------------------
    '　機能　：キャンセルボタンクリック処理
    '------------------------------------------------------------------------------------------------------
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Cancel closes without writing; validation and file work happen only in the register
		' handler.
		Me.Close()
	End Sub

    ''' <summary>
    ''' Sets the title and the two reflectance labels from the same flags the register handler
    ''' tests.
    ''' </summary>
    Private Sub frmGlassTuika2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first matching flag wins, tested as GOP3, GOP5, GOP7. With no flag set, the captions
        ' stay as designed.
        If glassList.GOP3 = True Then
            Label1.Text = "単板　熱線反射ガラス　Ｓシリーズ"
            Label18.Text = "日射反射率（ガラス面）"
            Label2.Text = "日射反射率（膜面）"
        ElseIf glassList.GOP5 = True Then
            Label1.Text = "複層ガラス　LowE複層ガラス"
            Label18.Text = "日射反射率（OUT）"
            Label2.Text = "日射反射率（IN）"
        ElseIf glassList.GOP7 = True Then
            Label1.Text = "単板　熱線反射ガラス　Ｔシリーズ"
            Label18.Text = "日射反射率（ガラス面）"
            Label2.Text = "日射反射率（膜面）"
        End If

    End Sub

    Private Sub txtHansya_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya.TextChanged

        'テキストボックスに入力された値が無い時は処理を抜ける
        If txtHansya.Text = "" Then
            ' Skipping an empty box also ends the second call raised when the text is cleared
            ' below.
            Exit Sub
        End If

        '数値チェック
        If Not IsNumeric(txtHansya.Text) Then
            ' The whole text is checked after every change, so one bad character empties the box
            ' entirely. For example, typing 0.2a loses the 0.2 as well.
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            'テキストボックスを初期値に戻す
            txtHansya.Text = ""
        End If

    End Sub

    Private Sub txtHansya_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya.KeyPress

        '入力された値を取得します
        Dim iKeyCode As Short = Asc(eventArgs.KeyChar)

        ' Only the comma (code 44) is filtered here. Other characters pass through and are checked
        ' later by TextChanged.
        Select Case iKeyCode

            ', 数値として認められないキーコードは無効にする
            Case 44

                ' Code 0 together with Handled = True discards the keystroke after the beep and
                ' the modal frmError1 dialog. Val stops reading at a comma, so a comma in a value
                ' would drop every digit after it on save.
                iKeyCode = 0
                Beep()
                frmError1.ShowDialog()

        End Select

        ' KeyChar is written back in every case; for any key other than the comma it is the same
        ' character.
        eventArgs.KeyChar = Chr(iKeyCode)

        If (iKeyCode = 0) Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same empty and numeric check as txtHansya_TextChanged, for the second reflectance box.
    ''' </summary>
    Private Sub txtHansya2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHansya2.TextChanged

        'テキストボックスに入力された値が無い時は処理を抜ける
        If txtHansya2.Text = "" Then
            Exit Sub
        End If

        '数値チェック
        If Not IsNumeric(txtHansya2.Text) Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            'テキストボックスを初期値に戻す
            txtHansya2.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same comma filter as txtHansya_KeyPress, for the second reflectance box.
    ''' </summary>
    Private Sub txtHansya2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHansya2.KeyPress

        '入力された値を取得します
        Dim iKeyCode As Short = Asc(eventArgs.KeyChar)

        Select Case iKeyCode

            ', 数値として認められないキーコードは無効にする
            Case 44

                iKeyCode = 0
                Beep()
                frmError1.ShowDialog()

        End Select

        eventArgs.KeyChar = Chr(iKeyCode)

        If (iKeyCode = 0) Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same empty and numeric check as txtHansya_TextChanged, for the thermal resistance box.
    ''' </summary>
    Private Sub txtNetu_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNetu.TextChanged

        'テキストボックスに入力された値が無い時は処理を抜ける
        If txtNetu.Text = "" Then
            Exit Sub
        End If

        '数値チェック
        If Not IsNumeric(txtNetu.Text) Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            'テキストボックスを初期値に戻す
            txtNetu.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Same comma filter as txtHansya_KeyPress, for the thermal resistance box.
    ''' </summary>
    Private Sub txtNetu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtNetu.KeyPress

        '入力された値を取得します
        Dim iKeyCode As Short = Asc(eventArgs.KeyChar)

        Select Case iKeyCode

            ', 数値として認められないキーコードは無効にする
            Case 44           ','

                iKeyCode = 0
                Beep()
                frmError1.ShowDialog()

        End Select

        eventArgs.KeyChar = Chr(iKeyCode)

        If (iKeyCode = 0) Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same empty and numeric check as txtHansya_TextChanged, for the transmittance box.
    ''' </summary>
    Private Sub txtToka_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtToka.TextChanged

        'テキストボックスに入力された値が無い時は処理を抜ける
        If txtToka.Text = "" Then
            Exit Sub
        End If

        '数値チェック
        If Not IsNumeric(txtToka.Text) Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            'テキストボックスを初期値に戻す
            txtToka.Text = ""
        End If

    End Sub

	''' <summary>
	''' Same comma filter as txtHansya_KeyPress, for the transmittance box.
	''' </summary>
	Private Sub txtToka_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtToka.KeyPress
		
		'入力された値を取得します
		Dim iKeyCode As Short = Asc(eventArgs.KeyChar)
		
		Select Case iKeyCode
			
			', 数値として認められないキーコードは無効にする
			Case 44
				
				iKeyCode = 0
				Beep()
                frmError1.ShowDialog()
				
		End Select
		
		eventArgs.KeyChar = Chr(iKeyCode)
		
		If (iKeyCode = 0) Then
			eventArgs.Handled = True
		End If

    End Sub

End Class
