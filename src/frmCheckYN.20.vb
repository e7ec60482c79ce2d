' Saves the building data set named in TextBox1 as a type.txt text file and a matching .Les file,
' then loads the chosen weather data and writes weather.txt. One click runs the whole chain in
' order: refuse a name already in use, blank the 44 cells in DataTable, write the text file
' through a fixed series of Hozon routines with a per-record block repeated up to MaxRec1, open it
' in WordPad, and write the .Les file through the HozonIso routines. After that it clears scratch
' files, runs the comparison and copy steps, reads a weather file chosen from Syurui, Timei and a
' variant number, and asks which form to open next. Every file uses file number 1 in turn, so each
' must be closed before the next one opens.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmCheckYN
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Every step runs inline on this click, with no background work, so the steps below happen
	''' strictly in the order written.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Dougu As String
        ' tc holds, in turn, the .Les path, the weather.txt path and the message box title. It is
        ' Object, so it is late-bound when passed to FileOpen and MsgBox.
        Dim tc As Object
        Dim j As Object
        ' The brackets let the keyword Module serve as a variable name. It holds only the text of
        ' the closing prompts.
        Dim [Module] As Object
        Dim HikakuGaiyoDir As Object
        Dim RandomDir As String
        Dim SyuturyokuDir As Object
        Dim BuzaiDir As Object
        Dim KageHikakuDir As Object
        Dim SpaceDir As String
        ' Msg is never assigned in this handler, so it stays Nothing. Under Option Strict Off, 20
        ' + Msg therefore evaluates to 20 when the prompt style is built at the end.
        Dim Msg As Object
        Dim Nen3 As String
        ' Holds the complete WordPad command line, built once the text file has been written.
        Dim Dougufile As String

        ' ChDrive takes the drive letter from the start of the application path, and ChDir then
        ' makes that folder current. This is why the bare names passed to Kill further down
        ' resolve inside the application folder.
        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        Dim filename As String

        filename = TextBox1.Text
        ' An empty name saves nothing. The graph menu form is shown and this form is left as it
        ' is.
        If TextBox1.Text = "" Then
            frmGraphMenu1.Show()
        Else

            Dim ContCode As Integer
            ' ContCode grows by 10 for each record written and becomes the ProgressBar2 value
            ' after the text file is closed; for three records it reaches 30.
            ContCode = 0

            ProgressBar2.Value = 0
            ' Dougu is the output path: the application folder, the type folder, the typed name
            ' and the suffix type.txt, so a typed name of House1 gives House1type.txt. Later the
            ' same variable is reused to hold the message box style.
            Dougu = My.Application.Info.DirectoryPath + "\type(建物データ）\" + TextBox1.Text + "type.txt"

            ' Dir returns the file name when a file already exists at that path and an empty
            ' string otherwise. Dir honours wildcard characters typed into the name, so a name
            ' containing * is refused whenever any matching file exists.
            RandomDir = Dir(My.Application.Info.DirectoryPath + "\type(建物データ）\" + TextBox1.Text + "type.txt")


            ' Existing files are never overwritten. The user sees a critical message asking for
            ' another name, the box is cleared, and control falls through to Exit Sub without
            ' touching DataTable or any file.
            If RandomDir <> "" Then
                MsgBox("上書き保存はできません。名称を変更してください。", MsgBoxStyle.Critical, "LESCOM")
                TextBox1.Text = ""
            Else

                Dim j2 As Integer
                Dim i As Integer
                ' Before anything is written, every DataTable cell in columns 1 to 15 and rows 146
                ' to 4000 that holds the text 44 is blanked, so that value never reaches the saved
                ' files. The pass checks 15 × 3855 = 57,825 cells, and the blanked cells stay
                ' blank in DataTable after the save.
                For j2 = 1 To 15
                    For i = 146 To 4000
                        If DataTable(i, j2) = "44" Then DataTable(i, j2) = ""
                    Next i
                Next j2


                ' OpenMode.Output creates the file, and the Dir check above ensures it did not
                ' exist before. File number 1 stays open until the FileClose after the record
                ' loop, so every Hozon routine called in between runs while it is open. Opening
                ' number 1 again before that close would raise an error.
                FileOpen(1, Dougu, OpenMode.Output)
                ' These three calls run once per save, before the record loop, so their work comes
                ' ahead of all per-record work.
                Hozon()
                HozonKaiko()
                HozonShadow()

                ' If MaxRec1 is Nothing, the warning is shown but the sub carries on. The text
                ' file still gets the blank closing line, and the .Les file and weather steps
                ' still run.
                If IsNothing(MaxRec1) Then
                    MsgBox("スペースデータが入力されていません！！", MsgBoxStyle.Critical, "LESCOM")
                Else

                    ' BCHG is not declared in this handler, so it is shared state, and during each
                    ' pass it holds the record index from 1 to MaxRec1. CShort raises an overflow
                    ' for a MaxRec1 above 32767, and a value of 0 skips the loop entirely.
                    For BCHG = 1 To CShort(MaxRec1)
                        ContCode += 10
                        Hozon2()
                        Hozon2A()
                        Hozon3()
                        Hozon4()
                        ' The three If tests in this loop read DataTable rows 1069, 1076 and 1082
                        ' for the current record. A cell holding exactly the text 0 skips the
                        ' guarded calls through the empty Then branch; any other value, including
                        ' an empty cell, runs them.
                        If DataTable(1069, BCHG) = "0" Then
                        Else
                            Hozon5()
                            Hozon5A()
                        End If
                        Hozon7()
                        Hozon9()
                        Hozon10()
                        If DataTable(1076, BCHG) = "0" Then
                        Else
                            Hozon12()
                            Hozon12A()
                        End If

                        ' The calls outside the three If blocks run for every record, regardless
                        ' of the flags, and always in this order.
                        Hozon13()
                        Hozon13A()
                        Hozon14()
                        Hozon15()
                        ' The ten TypeSukima calls run in two groups of five, the 2 group before
                        ' the 3 group, and within each group the plain name first and then A to D.
                        TypeSukima2Hozon15()
                        TypeSukima2Hozon15A()
                        TypeSukima2Hozon15B()
                        TypeSukima2Hozon15C()
                        TypeSukima2Hozon15D()
                        TypeSukima3Hozon15()
                        TypeSukima3Hozon15A()
                        TypeSukima3Hozon15B()
                        TypeSukima3Hozon15C()
                        TypeSukima3Hozon15D()
                        Hozon16()
                        ' Six routines depend on row 1082, more than on either of the other two
                        ' flags, so a 0 there drops the largest block of per-record work.
                        If DataTable(1082, BCHG) = "0" Then
                        Else
                            Hozon17()
                            ' Within this group the calls run C, then B, then A, as written and
                            ' not in alphabetical order.
                            Hozon17C()
                            Hozon17B()
                            Hozon17A()
                            TypeJintaiHozon()
                            TypeJintaiHozon2()
                        End If
                        ' The Hozon18 group likewise runs C, C2, A and then TypeHozon18A2; the
                        ' same order holds for every record.
                        Hozon18()
                        Hozon18C()
                        Hozon18C2()
                        Hozon18A()
                        TypeHozon18A2()
                        Hozon19()
                        Hozon20()
                        Hozon20A()
                        Hozon20B()
                        Hozon21()
                        Hozon21A()
                        Hozon22()
                        Hozon22A()
                        Hozon23()
                        Hozon23A()
                        Hozon24()
                        Hozon24A()
                        Hozon25()
                        Hozon26()
                        ' The three HozonFilm calls and the three YKKAP calls close each pass, so
                        ' they run after everything else for a record and before work on the next
                        ' record starts.
                        HozonFilm()
                        HozonFilm2()
                        HozonFilm3()
                        HozonYKKAP()
                        TypeYKKAP()
                        TypeYKKAP2()

                    Next BCHG
                End If
                ' PrintLine with only a file number writes an empty line, so the file always ends
                ' with a blank line, even when the loop was skipped.
                PrintLine(1)
                ' Closing here frees file number 1 for the .Les file and flushes the text to disk
                ' before WordPad opens it.
                FileClose(1)


                Dim Wordpad As String
                Dim Dougufile2 As String

                ' Environ reads the Program Files folder from the environment of the running
                ' process, and the WordPad path is built from it rather than found through a PATH
                ' search.
                Wordpad = Environ("ProgramFiles")
                Dougufile2 = Dougu
                ' The program path and the document path are each wrapped in double quotes, so
                ' spaces in either one do not split the command line. The result is the quoted
                ' wordpad.exe path, a space, then the quoted output path.
                Dougufile = """" + Wordpad + "\Windows NT\Accessories\wordpad.exe" + """ """ + Dougufile2 + """"
                ' Shell starts WordPad and returns at once without waiting for it, so the .Les
                ' file below is written while the text file is on screen. Any error raised here
                ' comes before errorhandler3 is armed and leaves the handler.
                Call Shell(Dougufile, AppWinStyle.NormalFocus)


                ' A ProgressBar Value must lie between the bar's Minimum and Maximum, so ContCode
                ' at this point (10 per record) has to fit the configured range.
                ProgressBar2.Value = ContCode

                ' The .Les file uses the same typed name with type.Les in the intermediate-file
                ' folder. Unlike the text file it is not checked with Dir first, so
                ' OpenMode.Output replaces any existing file of that name.
                tc = My.Application.Info.DirectoryPath + "\中間ファイル(LESassistファイル）\" + TextBox1.Text + "type.Les"
                FileOpen(1, tc, OpenMode.Output)
                ' WriteLine puts string values in quotes and ends each call with a line break, so
                ' the first line of the file is the quoted marker LESCOMDATA07.
                WriteLine(1, "LESCOMDATA07")

                ' Each value's position in the .Les file comes only from this call order. The
                ' order is six HozonIso routines, then the InputTani, OutputTani and ElseSyuruiA
                ' lines, then the three HozonYKKIso routines, then HozonIso7 to HozonIso17.
                ' Inserting or moving a write shifts every value after it.
                HozonIso()
                HozonIso2()
                HozonIso3()
                HozonIso4()
                HozonIso5()
                HozonIso6()
                ' These three shared values are written directly between the routine groups.
                ' ElseSyuruiA is the same variant number that later picks the weather file for
                ' every station except Tokyo.
                WriteLine(1, InputTani)
                WriteLine(1, OutputTani)
                WriteLine(1, ElseSyuruiA)
                HozonYKKIso1()
                HozonYKKIso2()
                HozonYKKIso3()

                ProgressBar2.Value = ContCode
                HozonIso7()
                HozonIso8()
                HozonIso9()
                HozonIso10()
                HozonIso11()
                HozonIso12()
                HozonIso13()
                HozonIso14()
                HozonIso15()
                HozonIso16()
                HozonIso17()

                ' This close is required before the weather step, which opens file number 1 again
                ' for reading.
                FileClose(1)
                ' The caption and the full bar are set before the error handler is armed, so both
                ' show even if a later step fails.
                Me.Text = "建物データ作成終了"

                ' This assignment also requires ProgressBar2's Maximum to be at least 10000000, or
                ' setting Value raises an error.
                ProgressBar2.Value = 10000000

                ' The list collects the path of each text file saved while this form is open, so
                ' each successful click adds another entry.
                ListBox1.Items.Add(Dougu)
                ' From here on a failure no longer leaves the sub. It jumps to errorhandler3,
                ' which closes file number 1 and asks whether to keep editing. Code added below
                ' this line gets the same treatment, and any later step that was not reached is
                ' skipped.
                On Error GoTo errorhandler3
                ' Dir gets a full path here while Kill below gets only the bare name. Both reach
                ' the same item because the current folder was set to the application folder at
                ' the start.
                HikakuGaiyoDir = Dir(My.Application.Info.DirectoryPath + "\HikakuGaiyo")


                SyuturyokuDir = Dir(My.Application.Info.DirectoryPath + "\Syuturyoku")


                BuzaiDir = Dir(My.Application.Info.DirectoryPath + "\BuzaidataHikaku")

                KageHikakuDir = Dir(My.Application.Info.DirectoryPath + "\KageHikaku")

                SpaceDir = Dir(My.Application.Info.DirectoryPath + "\SpaceFile")

                ' Each name is removed only when Dir found it. A Kill that fails, for example on a
                ' file in use, sends control to errorhandler3.
                If HikakuGaiyoDir <> "" Then Kill("HikakuGaiyo")
                If SyuturyokuDir <> "" Then Kill("Syuturyoku")
                If BuzaiDir <> "" Then Kill("BuzaidataHikaku")
                If KageHikakuDir <> "" Then Kill("KageHikaku")
                If SpaceDir <> "" Then Kill("SpaceFile")

                ' When HikakuNumber is 0 only Fukusya runs; any other value runs Hikaku first, so
                ' Fukusya runs on both paths and always last.
                If HikakuNumber = 0 Then
                    Fukusya()
                Else
                    Hikaku()
                    Fukusya()
                End If

                ' Command2 and Command3 become usable only once both saves and the comparison and
                ' copy step have finished without error.
                Command3.Enabled = True
                Command2.Enabled = True

                ' The window is restored to normal size before the weather files are read and the
                ' final prompt appears.
                Me.WindowState = FormWindowState.Normal


                ' Syurui picks the weather source. A value of 1 reads one of the fixed variant
                ' files below, 2 reads a per-year file, and any other value reads nothing, which
                ' leaves weather.WeatherName as it was before this click.
                If Syurui = 1 Then
                    ' Station names are compared exactly, case included, so Timei must match the
                    ' spelling used here, such as Tokyo with a capital and nemuro in lower case.
                    ' If Timei matches no branch, or the variant number matches no branch, file 1
                    ' is never opened. LineInput below then fails and control goes to
                    ' errorhandler3.
                    If Timei = "Tokyo" Then
                        ' Tokyo alone is keyed on SyuruiA, which takes seven values from 0 to 6;
                        ' every other station is keyed on ElseSyuruiA.
                        If SyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandard2010.txt", OpenMode.Input)
                        ElseIf SyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandard2005.txt", OpenMode.Input)
                        ElseIf SyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandard2000.txt", OpenMode.Input)
                        ElseIf SyuruiA = 3 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandard1990.txt", OpenMode.Input)
                        ElseIf SyuruiA = 4 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandrd1980.txt", OpenMode.Input)
                        ElseIf SyuruiA = 5 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandrd1970.txt", OpenMode.Input)
                        ElseIf SyuruiA = 6 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\東京\TOKYOstandrd1970.txt", OpenMode.Input)
                        End If
                    ElseIf Timei = "nemuro" Then
                        ' For most stations, ElseSyuruiA 0 opens the file whose name ends in 2000
                        ' and 1 opens the one without a year. Any other value reaches the empty
                        ' Else and opens nothing.
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\根室\NEMUROHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\根室\NEMUROHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "asahikawa" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\旭川\ASAHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\旭川\ASAHIHYOJYUN", OpenMode.Input)
                        End If
                    ElseIf Timei = "sapporo" Then
                        ' Sapporo, like Nagoya, Osaka, Fukuoka and Naha, accepts three variants
                        ' from 0 to 2, each mapped to a different year in the file name.
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\札幌\SAPPOROstandard2005.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\札幌\SAPPOROstandrd2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\札幌\SAPPOROstandrd1990.txt", OpenMode.Input)
                        End If
                    ElseIf Timei = "muroran" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\室蘭\MURORANHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\室蘭\MURORANHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "aomori" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\青森\AOMORIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\青森\AOMORIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "hachinohe" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\八戸\HATINOHEHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\八戸\HATINOHEHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "morioka" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\盛岡\MORIOKAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\盛岡\MORIOKAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "akita" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\秋田\AKITAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\秋田\AKITAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "yamagata" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\山形\YAMAGATAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\山形\YAMAGATAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "sendai" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\仙台\SENDAIstandard2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\仙台\SENDAIstandard1990.txt", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "fukushima" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\福島\FUKUSHIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\福島\FUKUSHIMAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "niigata" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\新潟\NIIGATAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\新潟\NIIGATAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "utunomiya" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\宇都宮\UTUHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\宇都宮\UTUHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "maebashi" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\前橋\MAEBASHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\前橋\MAEBASHIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "toyama" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\富山\TOYAMAHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\富山\TOYAMAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "matumoto" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\松本\MATUMOTOHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\松本\MATUMOTOHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "shizuoka" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\静岡\SIZUOKAHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\静岡\SIZUOKAHYOJYUN", OpenMode.Input)

                        Else
                        End If

                    ElseIf Timei = "nagoya" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\名古屋\NAGOYAstandard2005.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\名古屋\NAGOYAstandrd2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\名古屋\NAGOYAstandrd1990.txt", OpenMode.Input)
                        End If
                    ElseIf Timei = "osaka" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\大阪\OSAKAstandard2005.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\大阪\OSAKAstandrd2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\大阪\OSAKAstandrd1990.txt", OpenMode.Input)
                        End If

                    ElseIf Timei = "yonago" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\米子\YONAGOHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\米子\YONAGOHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "hiroshima" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\広島\HIROSIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\広島\HIROSIMAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "takamatu" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\高松\TAKAMATUHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\高松\TAKAMATUHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "kochi" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\高知\KOCHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\高知\KOCHIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "fukuoka" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\福岡\FUKUOKAstandard2005.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\福岡\FUKUOKAstandrd2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\福岡\FUKUOKAstandrd1990.txt", OpenMode.Input)


                        End If

                    ElseIf Timei = "kumamoto" Then

                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\熊本\KUMAMOTOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\熊本\KUMAMOTOHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "kagoshima" Then

                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\鹿児島\KAGOSHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\鹿児島\KAGOSHIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "naha" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\那覇\NAHAstandard2005.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\那覇\NAHAstandrd2000.txt", OpenMode.Input)
                        ElseIf ElseSyuruiA = 2 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\那覇\NAHAstandrd1990.txt", OpenMode.Input)
                        End If

                    ElseIf Timei = "Wakkanai" Then
                        ' From Wakkanai to Oita the variant files are opened directly from the
                        ' weatherdata folder, not from a per-station subfolder.
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\WAKKANAIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\WAKKANAIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Rumoi" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\RUMOIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\RUMOIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Suttu" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SUTTUHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SUTTUHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Hakodate" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HAKODATEHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HAKODATEHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Urakawa" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\URAKAWAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\URAKAWAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Obihiro" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OBIHIROHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OBIHIROHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Abashiri" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ABASHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ABASHIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Kitami" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\KITAMIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\KITAMIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Miyako" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MIYAKOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MIYAKOHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Sakata" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SAKATAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SAKATAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Onahama" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ONAHAMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ONAHAMAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Takada" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TAKADAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TAKADAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Wajima" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\WAJIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\WAJIMAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Tateno" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TATENOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TATENOHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Tyoshi" Then
                        If ElseSyuruiA = 0 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TYOSHIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then

                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\TYOSHIHYOJYUN", OpenMode.Input)
                        Else
                        End If


                    ElseIf Timei = "Oshima" Then

                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OSHIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OSHIMAHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Hatijyojima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HATIJYOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HATIJYOHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Omaezaki" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OMAEHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OMAEHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Kofu" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\KOFUHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\KOFUHYOJYUN", OpenMode.Input)
                        Else
                        End If

                    ElseIf Timei = "Fukui" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\FUKUIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\FUKUIHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Maizuru" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MAIZURUHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MAIZURUHYOJYUN", OpenMode.Input)
                        Else
                        End If
                    ElseIf Timei = "Hikone" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HIKONEHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HIKONEHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Nara" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\NARAHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\NARAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Shionomisaki" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SHIONOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SHIONOHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Hamada" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HAMADAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\HAMADAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Matuyama" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MATUYAMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\MATUYAMAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Ashizuri" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ASHIZURIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\ASHIZURIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Izuhara" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\IZUHARAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\IZUHARAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Shimonoseki" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SIMONOHYOJYUN2000", OpenMode.Input)

                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\SIMONOHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Oita" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OITAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\weatherdata\OITAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Saga" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\SAGAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\SAGAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Nagasaki" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\NAGASAKIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\NAGASAKIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Miyazaki" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAZAKIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAZAKIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "MinamiDaitojima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMIDAITOHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMIDAITOHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Titijima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\TITIJIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\TITIJIMAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Minamitorishima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMITORIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMITORIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Naze" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\NAZEHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\NAZEHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Ishigakijima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\ISIGAKIHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\ISIGAKIHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    ElseIf Timei = "Miyakojima" Then
                        If ElseSyuruiA = 0 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAKOJIMAHYOJYUN2000", OpenMode.Input)
                        ElseIf ElseSyuruiA = 1 Then
                            FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAKOJIMAHYOJYUN", OpenMode.Input)

                        Else
                        End If
                    End If
                    ' The first line of the chosen file becomes weather.WeatherName. The twelve
                    ' Weather routines are then called in order while file 1 is still open and
                    ' positioned just after that line, and only after them is the file closed.
                    weather.WeatherName = LineInput(1)


                    weather.Weather1()
                    weather.Weather2()
                    weather.Weather3()
                    weather.Weather4()
                    weather.Weather5()
                    weather.Weather6()
                    weather.Weather7()
                    weather.Weather8()
                    weather.Weather9()
                    weather.Weather10()
                    weather.Weather11()
                    weather.Weather12()
                    ' Closing here frees file number 1 for weather.txt below.
                    FileClose(1)
                ElseIf Syurui = 2 Then
                    ' Nen2 is adjusted before use: a SyuruiA of 55 or more adds 10 and anything
                    ' lower adds 12, so with Nen2 at 1998 and SyuruiA 60 the year becomes 2008.
                    ' Nen2 is not local, so the increase persists, and a second pass through this
                    ' branch adds again.
                    If SyuruiA >= 55 Then
                        Nen2 = Nen2 + 10

                    ElseIf SyuruiA < 55 Then
                        Nen2 = Nen2 + 12
                    Else
                    End If

                    ' Right keeps the last four characters of Nen2 as text, so 2008 gives 2008 and
                    ' a longer value such as 12008 also gives 2008.
                    Nen3 = VB.Right(Nen2, 4)

                    ' Tokyo, sapporo, sendai, nagoya, osaka, fukuoka and naha read a .txt file
                    ' from a per-city subfolder. The other stations read a file with no extension,
                    ' named from the station plus the year, so nemuro with the year from the
                    ' example above opens NEMUROKAKU2008.
                    If Timei = "Tokyo" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\東京\TOKYO" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "nemuro" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\NEMUROKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "asahikawa" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\ASAHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "sapporo" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\札幌\SAPPORO" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "muroran" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MURORANKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "aomori" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\AOMORIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "hachinohe" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HATINOHEKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "morioka" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MORIOKAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "akita" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\AKITAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "yamagata" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\YAMAGATAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "sendai" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\仙台\SENDAI" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "fukushima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\FUKUSHIMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "niigata" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\NIIGATAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "utunomiya" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\UTUKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "maebashi" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MAEBASHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "toyama" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TOYAMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "matumoto" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MATUMOTOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "shizuoka" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SIZUOKAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "nagoya" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\名古屋\NAGOYA" + Nen3 + ".txt", OpenMode.Input)

                    ElseIf Timei = "osaka" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\大阪\OSAKA" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "yonago" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\YONAGOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "hiroshima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HIROSIMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "takamatu" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TAKAMATUKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "kochi" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\KOCHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "fukuoka" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\福岡\FUKUOKA" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "kumamoto" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\KUMAMOTOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "kagoshima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\KAGOSHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "naha" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\那覇\NAHA" + Nen3 + ".txt", OpenMode.Input)
                    ElseIf Timei = "Wakkanai" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\WAKKANAIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Rumoi" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\RUMOIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Suttu" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SUTTUKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Hakodate" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HAKODATEKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Urakawa" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\URAKAWAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Obihiro" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\OBIHIROKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Abashiri" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\ABASHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Kitami" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\KITAMIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Miyako" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAKOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Sakata" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SAKATAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Onahama" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\ONAHAMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Takada" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TAKADAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Wajima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\WAJIMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Tateno" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TATENOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Tyoshi" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TYOSHIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Oshima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\OSHIMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Hatijyojima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HATIJYOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Omaezaki" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\OMAEKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Kofu" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\KOFUKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Fukui" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\FUKUIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Maizuru" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MAIZURUKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Hikone" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HIKONEKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Nara" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\NARAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Shionomisaki" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SHIONOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Hamada" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\HAMADAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Matuyama" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MATUYAMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Ashizuri" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\ASHIZURIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Izuhara" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\IZUHARAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Shimonoseki" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SIMONOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Oita" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\OITAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Saga" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\SAGAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Nagasaki" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\NAGASAKIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Miyazaki" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAZAKIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "MinamiDaitojima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMIDAITOKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Titijima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\TITIJIMAKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Minamitorishima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MINAMITORIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Naze" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\NAZEKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Ishigakijima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\ISIGAKIKAKU" + Nen3, OpenMode.Input)
                    ElseIf Timei = "Miyakojima" Then
                        FileOpen(1, My.Application.Info.DirectoryPath + "\MIYAKOJIMAKAKU" + Nen3, OpenMode.Input)
                    Else
                    End If
                    ' As in the Syurui 1 branch, the first line names the data and the twelve
                    ' routines follow while the file is open. If no station matched, file 1 is not
                    ' open, LineInput fails and errorhandler3 runs.
                    weather.WeatherName = LineInput(1)


                    weather.Weather1()
                    weather.Weather2()
                    weather.Weather3()
                    weather.Weather4()
                    weather.Weather5()
                    weather.Weather6()

                    weather.Weather7()
                    weather.Weather8()
                    weather.Weather9()
                    weather.Weather10()
                    weather.Weather11()
                    weather.Weather12()
                    FileClose(1)
                End If

                ' weather.txt in the application folder is recreated on each run that reaches this
                ' point. The station name goes on the first line, then ChangeWeather2 runs while
                ' the file is open for output.
                tc = My.Application.Info.DirectoryPath + "\weather.txt"
                FileOpen(1, tc, OpenMode.Output)
                PrintLine(1, weather.WeatherName)
                weather.ChangeWeather2()
                FileClose(1)

                ' ResultCounter is shared and counts the runs that got this far; a run that fell
                ' into errorhandler3 does not increase it.
                ResultCounter = ResultCounter + 1


                [Module] = "建物データを修正を終了しますか？"
                ' Dougu now holds the message style. Msg is Nothing, so 20 + Msg is 20; it is
                ' stored as the text 20 in this String variable and turned back into 20 by CInt,
                ' which is Critical (16) plus YesNo (4).
                Dougu = 20 + Msg
                tc = "LESCOM"


                ' j receives the button pressed. A YesNo box can only return Yes or No, so the
                ' empty Else has no other case to catch.
                j = MsgBox([Module], CInt(Dougu), tc)

                ' No closes this form and shows frmMenu, while Yes closes it and shows frmstart2.
                ' In both cases Close is called before Show.
                If j = vbNo Then
                    Me.Close()
                    frmMenu.Show()
                ElseIf j = vbYes Then
                    Me.Close()
                    frmstart2.Show()
                Else
                End If

            End If
            ' Exit Sub stops both the normal path and the refused-name path from running into the
            ' handler code below.
            Exit Sub
' This handler is reached only after On Error GoTo was armed, which is after the text file and the
' .Les file were written and closed.
errorhandler3:
            FileClose(1)
            [Module] = "建物データをまだ修正しますか？"
            ' The style is computed the same way as for the final prompt and comes to 20, a
            ' critical Yes/No box.
            Dougu = 20 + Msg
            tc = "LESCOM"


            j = MsgBox([Module], CInt(Dougu), tc)

            ' No returns and leaves this form open, so the user can change the data and click
            ' again. Yes closes this form and opens frmTani.
            If j = vbNo Then
                Exit Sub
            ElseIf j = vbYes Then
                Me.Close()
                frmTani.Show()
            Else
            End If
        End If
    End Sub
End Class
