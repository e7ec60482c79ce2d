' Adds a new material record to one of twelve material data files, and each file has a kcal
' variant and an "-SI" variant. Command1 first checks that all four text boxes are filled. It then
' counts the lines of the file chosen by the first True flag among OP1 to OP12 and InputTani, and
' refuses to add a record once that file holds 101 lines. Otherwise it appends one comma-delimited
' record, reads the whole file back into that category's five shared arrays, refills
' frmZairyo.List1 and closes. The Load and Text3/Text4 handlers set the unit captions, keep commas
' out of the two numeric boxes and clear them when the text is not numeric.
Option Strict Off

Friend Class frmDataAppend
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Registers the typed material in the file for the selected category. The order of steps
    ''' matters: count the existing lines, refuse when full, append, then reread and redisplay. The
    ''' same order is repeated in each of the twelve branches, and only the file name and the target
    ''' arrays differ. Because the branches form an If/ElseIf chain, at most one file is touched per
    ''' click, chosen by the first True flag.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' The locals are late-bound Objects under Option Strict Off. K counts lines during the
        ' capacity check, ii is the array index used while reloading, and ReadMessage only
        ' receives lines that are thrown away.
        Dim FilePath As Object
        Dim ReadMessage As Object
        Dim K As Object
        Dim ii As Object

        '未入力確認
        If Text1.Text = "" Then
            ' The checks run top to bottom, so the first empty box gets the message and the focus.
            ' Only emptiness is tested here, because the TextChanged handlers already clear Text3
            ' and Text4 whenever they hold non-numeric text.
            MsgBox("新規に登録したい材料名称を入力してください。", 48, "LESCOM")
            Text1.Focus()
            Exit Sub
        End If
        If Text2.Text = "" Then
            MsgBox("材料名称を半角英数で入力してください。", 48, "LESCOM")
            Text2.Focus()
            Exit Sub
        End If
        If Text3.Text = "" Then
            MsgBox("熱容量を入力してください。", 48, "LESCOM")
            Text3.Focus()
            Exit Sub
        End If
        If Text4.Text = "" Then
            MsgBox("熱伝導率を入力してください。", 48, "LESCOM")
            Text4.Focus()
            Exit Sub
        End If

        ' 現在のドライブ、ディレクトリを変更
        ChDrive(My.Application.Info.DirectoryPath)
        ' This changes the process-wide current drive and folder to the application folder. Every
        ' FilePath below is built as an absolute path from the same folder anyway.
        ChDir(My.Application.Info.DirectoryPath)

        FilePath = ""
        K = 1
        ' The reload fills the arrays starting at index 1, so index 0 is never written by this
        ' method.
        ii = 1
        '金属用
        If OP1 = True Then
            ' InputTani 0 selects the kcal-unit file and 1 selects its "-SI" twin, matching the
            ' captions chosen in the Load handler.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\kinzoku-SI"
            End If

            ' This first pass only counts lines, so that the limit can be enforced before anything
            ' is written; the text of each line is discarded.
            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    ' File number 1 is closed before leaving so that the next FileOpen(1, ...) in
                    ' this form does not find the number still in use.
                    FileClose(1)
                    Exit Sub
                End If
            Loop
             FileClose(1)

            ' Append mode adds the record after the existing lines without rewriting the file. The
            ' file had to be closed after the counting pass so that number 1 could be reopened
            ' here.
            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            ' WriteLine writes five comma-separated fields with the strings in double quotes: the
            ' name, an empty second field, heat capacity, thermal conductivity, then the
            ' half-width name. Any double quote inside a name is turned into a single quote so it
            ' cannot end the quoted field early when Input reads it back.
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

             ' The list is cleared first, otherwise the reload below would add every name a second
             ' time after the old entries.
             frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' Each Input call reads one comma-delimited field, so these five calls consume
                ' exactly one record in the layout written above. The first field lands in
                ' Kinzoku1, the empty second field in Kinzoku2, and so on. Because ii restarts at
                ' 1, the arrays are overwritten in file order and now include the new record.
                Input(1, Kinzoku1(ii))
                Input(1, Kinzoku2(ii))
                Input(1, Kinzoku3(ii))
                Input(1, Kinzoku4(ii))
                Input(1, Kinzoku5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Kinzoku1(ii))
                ' When the loop ends, ii minus 1 equals the number of records loaded. For example,
                ' a file of 101 records leaves ii at 102.
                ii = ii + 1
            Loop
            FileClose(1)
            '砂利用
        ElseIf OP2 = True Then
            ' This branch repeats the steps of the OP1 branch, using the suna files and the Suna
            ' arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\suna-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
             FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The five fields of each record go into Suna1 to Suna5 at the same index, and
                ' Suna1 supplies the names shown in the list.
                Input(1, Suna1(ii))
                Input(1, Suna2(ii))
                Input(1, Suna3(ii))
                Input(1, Suna4(ii))
                Input(1, Suna5(ii))
                '熱物性値のデータもリストに表示／
                frmZairyo.List1.Items.Add(Suna1(ii))
                ii = ii + 1
            Loop
            FileClose(1)
            '自然面（コンクリート）用
        ElseIf OP3 = True Then
            ' This branch repeats the same steps, using the concrete files and the Concrete
            ' arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\concrete-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
             FileClose(1)
            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The record fields are stored in Concrete1 to Concrete5 at index ii, with
                ' Concrete1 holding the displayed name.
                Input(1, Concrete1(ii))
                Input(1, Concrete2(ii))
                Input(1, Concrete3(ii))
                Input(1, Concrete4(ii))
                Input(1, Concrete5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Concrete1(ii))
                ii = ii + 1
            Loop
            FileClose(1)
            '材料データを読み込む
        ElseIf OP4 = True Then
            ' This branch repeats the same steps, using the sakan files and the Sakan arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sakan-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
             FileClose(1)
            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
             FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields go into Sakan1 to Sakan5, so the arrays and the list stay in the
                ' file's line order.
                Input(1, Sakan1(ii))
                Input(1, Sakan2(ii))
                Input(1, Sakan3(ii))
                Input(1, Sakan4(ii))
                Input(1, Sakan5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Sakan1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

            '木・２００２．５
        ElseIf OP5 = True Then
            ' This branch repeats the same steps, using the wood files and the Wood arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\wood-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields are stored in Wood1 to Wood5, and Wood1 is the field added to the
                ' list.
                Input(1, Wood1(ii))
                Input(1, Wood2(ii))
                Input(1, Wood3(ii))
                Input(1, Wood4(ii))
                Input(1, Wood5(ii))
                frmZairyo.List1.Items.Add(Wood1(ii))
                ii = ii + 1
            Loop
            FileClose(1)
        ElseIf OP6 = True Then
            ' This branch repeats the same steps, using the sement files and the Sement arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sement-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields go into Sement1 to Sement5 at index ii, starting again from 1.
                Input(1, Sement1(ii))
                Input(1, Sement2(ii))
                Input(1, Sement3(ii))
                Input(1, Sement4(ii))
                Input(1, Sement5(ii))
                frmZairyo.List1.Items.Add(Sement1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

        ElseIf OP7 = True Then
            ' This branch repeats the same steps, using the yaki files and the Yaki arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\yaki-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
             FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields are stored in Yaki1 to Yaki5, and the name in Yaki1 is listed.
                Input(1, Yaki1(ii))
                Input(1, Yaki2(ii))
                Input(1, Yaki3(ii))
                Input(1, Yaki4(ii))
                Input(1, Yaki5(ii))
                frmZairyo.List1.Items.Add(Yaki1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

        ElseIf OP8 = True Then '２００４．３．３
            ' This branch repeats the same steps, using the asphalt files and the Asphalt arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\asphalt-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields go into Asphalt1 to Asphalt5, reloaded from index 1 so they match the
                ' file after the append.
                Input(1, Asphalt1(ii))
                Input(1, Asphalt2(ii))
                Input(1, Asphalt3(ii))
                Input(1, Asphalt4(ii))
                Input(1, Asphalt5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Asphalt1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

        ElseIf OP9 = True Then '２００５．８．３
            ' This branch repeats the same steps, using the FiberB files; note that the arrays
            ' filled are named SeniB.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\FiberB-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields are stored in SeniB1 to SeniB5, and SeniB1 supplies the list entries.
                Input(1, SeniB1(ii))
                Input(1, SeniB2(ii))
                Input(1, SeniB3(ii))
                Input(1, SeniB4(ii))
                Input(1, SeniB5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(SeniB1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

        ElseIf OP10 = True Then '２００５．９
            ' This branch repeats the same steps, using the seni files and the Seni arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\seni-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields go into Seni1 to Seni5 at index ii, and Seni1 holds the listed name.
                Input(1, Seni1(ii))
                Input(1, Seni2(ii))
                Input(1, Seni3(ii))
                Input(1, Seni4(ii))
                Input(1, Seni5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Seni1(ii))
                ii = ii + 1
            Loop
            FileClose(1)

        ElseIf OP11 = True Then '２００７．２
            ' This branch repeats the same steps, using the jyusi files and the Jyusi arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\jyusi-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields are stored in Jyusi1 to Jyusi5, reloaded in file order including the
                ' new record.
                Input(1, Jyusi1(ii))
                Input(1, Jyusi2(ii))
                Input(1, Jyusi3(ii))
                Input(1, Jyusi4(ii))
                Input(1, Jyusi5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Jyusi1(ii))
                ii = ii + 1
            Loop
            FileClose(1)
        ElseIf OP12 = True Then '20121.04.03 追加
            ' This last branch repeats the same steps, using the sonota files and the Sonota
            ' arrays.
            If InputTani = 0 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota"
            ElseIf InputTani = 1 Then
                FilePath = My.Application.Info.DirectoryPath & "\基礎データ（熱物性値、形状等）\sonota-SI"
            End If

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            Do Until EOF(1) '最終行に達してはいないとき
                ReadMessage = LineInput(1) '一行読み込む
                K = K + 1 '行を１行増やす
                If K > 101 Then
                    MsgBox("これ以上登録できません。", vbCritical + vbOKOnly, "LESCOM")
                    FileClose(1)
                    Exit Sub
                End If
            Loop
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Append) '計算条件ファイルを追記モードで開く
            WriteLine(1, Replace(Text1.Text, """", "'"), "", Text3.Text, Text4.Text, Replace(Text2.Text, """", "'")) '最終行に行を１行追記
            FileClose(1)

            frmZairyo.List1.Items.Clear()

            FileOpen(1, FilePath, OpenMode.Input) '計算条件ファイルを読み込みモードで開く
            '材料データを読み込む
            Do Until EOF(1) '最終行に達してはいないとき
                ' The fields go into Sonota1 to Sonota5, and Sonota1 supplies the names shown in
                ' frmZairyo.List1.
                Input(1, Sonota1(ii))
                Input(1, Sonota2(ii))
                Input(1, Sonota3(ii))
                Input(1, Sonota4(ii))
                Input(1, Sonota5(ii))
                '熱物性値のデータもリストに表示／２００２．４
                frmZairyo.List1.Items.Add(Sonota1(ii))
                ii = ii + 1
            Loop
            FileClose(1)
        End If

        ' The form also closes when none of OP1 to OP12 was True, and in that case no file is
        ' written and the list is left unchanged.
        Me.Close() '追記したところで終了（終わらないと他の操作をしてしまうから）
    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close() '終了する
    End Sub
    ''' <summary>
    ''' Sets the unit captions from InputTani so the user types values in the units of the file
    ''' variant that Command1 will choose. For any other InputTani value, the captions set in the
    ''' designer stay as they are.
    ''' </summary>
    Private Sub frmDataAppend_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '単位系によってラベル文の変更
        If InputTani = 0 Then ' 0.ｋｃａｌ単位系
            Frame3.Text = "熱容量 ： （kｃａｌ／ｍ３・ｄｅｇ）"
            Frame4.Text = "熱伝導率 ：（kｃａｌ／ｍ・ｈ・ｄｅｇ）"
        ElseIf InputTani = 1 Then ' 1.SI単位系
            Frame3.Text = "熱容量 ： （ｋＪ／ｍ３・Ｋ）"
            Frame4.Text = "熱伝導率 ：（Ｗ／ｍ・Ｋ）"
        End If
    End Sub
    ''' <summary>
    ''' This check runs on every change to the text, so an entry that is not yet numeric while it is
    ''' being typed clears the whole box. Clearing the box raises TextChanged again, but the
    ''' empty-text test exits at once, so the message is not repeated.
    ''' </summary>
    Private Sub Text3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.TextChanged

        If Text3.Text = "" Then Exit Sub
        If IsNumeric(Text3.Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", vbExclamation, "LESCOM")
            Text3.Text = ""
            Exit Sub
        End If
    End Sub
    Private Sub Text3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text3.KeyPress

        Dim KeyAscii As Short

        ' The key character is turned into its code so that it can be compared with 44, the comma.
        KeyAscii = Asc(eventArgs.KeyChar)
        If KeyAscii = 44 Then
            ' Setting the code to 0 marks the keystroke as rejected. The 0 is written back to
            ' KeyChar, and Handled = True below stops the character from reaching the box.
            KeyAscii = 0
            MsgBox("カンマキーが入力されました。ＬＥＳＣＯＭは、カンマを認識しません。", vbExclamation, "LESCOM")
        End If
        ' Any other key is written back unchanged through Chr, so ordinary typing is not affected.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This works the same way as the Text3 check. Together with the empty-field test in Command1,
    ''' it ensures that a thermal conductivity that is not numeric is never written.
    ''' </summary>
    Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged

        If Text4.Text = "" Then Exit Sub
        If IsNumeric(Text4.Text) = False Then
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", vbExclamation, "LESCOM")
            Text4.Text = ""
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' This is the same comma filter as Text3_KeyPress: code 44 is turned into 0 and the keystroke
    ''' is marked handled, so it is dropped before reaching the box.
    ''' </summary>
    Private Sub Text4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress

        Dim KeyAscii As Short

        KeyAscii = Asc(eventArgs.KeyChar)
        If KeyAscii = 44 Then
            KeyAscii = 0
            MsgBox("カンマキーが入力されました。ＬＥＳＣＯＭは、カンマを認識しません。", vbExclamation, "LESCOM")
        End If
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
