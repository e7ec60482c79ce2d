' Registers a new sash frame record for whichever window type is flagged. It appends the record to
' that type's list file in the application folder, then refreshes the shared list arrays and the
' list form. On load, the title label names the type, and for the first three types the e to g
' boxes and their labels are hidden, because only a to d are stored. Command1 checks the name and
' every stored field, refuses when the file already holds 101 lines, writes one comma-separated
' line, reloads the file into SasssiList and List1, resets the type flags and reopens the list
' form. Each numeric box blocks commas as they are typed and empties itself when its text stops
' being numeric.
Option Strict Off
Option Explicit On
''' <summary>
''' Shares state with two other places, writing to both directly from here: SasssiList holds the
''' type flags and the per-record arrays, filled from index 1; frmSassiList holds List1 and the
''' detail boxes.
''' </summary>
Friend Class frmSassiTuika
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The flags are tested in order and the first true one decides. If none is set, Label1 keeps
    ''' its designer text and every field stays visible.
    ''' </summary>
    Private Sub frmSassiTuika_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The FIX, inward-tilt and vertical projecting branches hide the same twelve labels and
        ' nine boxes, leaving only columns a to d in each of the three groups.
        If SasssiList.Mado1 = True Then
            Label1.Text = "FIX窓"

            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False

            Label13.Visible = False
            Label14.Visible = False
            Label15.Visible = False

            Label21.Visible = False
            Label22.Visible = False
            Label23.Visible = False

            ' Hiding matters because Command1 never checks or writes the e to g boxes for any
            ' type, so anything typed there would be dropped silently.
            txtE.Visible = False
            txtF.Visible = False
            txtG.Visible = False

            txtGE.Visible = False
            txtGF.Visible = False
            txtGG.Visible = False

            txtUE.Visible = False
            txtUF.Visible = False
            txtUG.Visible = False

        ElseIf SasssiList.Mado2 = True Then
            ' The Label1 text set here for each type matches the MadoSyurui value that Command1
            ' assigns after a save for that type.
            Label1.Text = "内倒し窓"

            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False

            Label13.Visible = False
            Label14.Visible = False
            Label15.Visible = False

            Label21.Visible = False
            Label22.Visible = False
            Label23.Visible = False

            txtE.Visible = False
            txtF.Visible = False
            txtG.Visible = False

            txtGE.Visible = False
            txtGF.Visible = False
            txtGG.Visible = False

            txtUE.Visible = False
            txtUF.Visible = False
            txtUG.Visible = False

        ElseIf SasssiList.Mado3 = True Then
            Label1.Text = "たてすべり出し窓"

            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False

            Label13.Visible = False
            Label14.Visible = False
            Label15.Visible = False

            Label21.Visible = False
            Label22.Visible = False
            Label23.Visible = False

            txtE.Visible = False
            txtF.Visible = False
            txtG.Visible = False

            txtGE.Visible = False
            txtGF.Visible = False
            txtGG.Visible = False

            txtUE.Visible = False
            txtUF.Visible = False
            txtUG.Visible = False

        ElseIf SasssiList.Mado4 = True Then
            ' The sliding and double window types keep all seven columns visible, but Command1
            ' saves nothing for them and only shows a notice.
            Label1.Text = "引き違い窓"
        ElseIf SasssiList.Mado5 = True Then
            Label1.Text = "二重窓"
        End If
    End Sub

    ''' <summary>
    ''' The steps run in this order: validate, check capacity, append, read back, reset the flags,
    ''' clear the list form, read back again, then close and show the list. Any failed check exits
    ''' before the file is touched, leaving this form open with focus on the offending box.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Both are late-bound Objects under Option Strict Off. MojiData holds the bare file name
        ' that Dir returns and is used for the count, the append and the first read-back.
        Dim LineData As Object
        Dim MojiData As Object
        ' FileKazu counts lines during the capacity check and later indexes records in the second
        ' read-back; ListSU indexes records in the first read-back.
        Dim FileKazu As Short
        Dim ListSU As Short

        ' Only an exactly empty name is refused. The name is not compared with existing entries,
        ' so a duplicate name is appended as a further line.
        If Text1.Text = "" Then
            MsgBox("新規に登録したいサッシフレーム名称を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
            Text1.Focus()
            Exit Sub
        End If

        ' Each saving branch checks thirteen boxes in a fixed order: a to d, Ga to Gd, Ua to Ud,
        ' then the solar absorption box. It stops at the first empty one. The TextChanged handlers
        ' already clear non-numeric text, so an empty box is the only bad state left to catch.
        If Mado1 = True Then
            If txtA.Text = "" Then
                MsgBox("見付け寸法 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtA.Focus()
                Exit Sub
            ElseIf txtB.Text = "" Then
                MsgBox("見付け寸法 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtB.Focus()
                Exit Sub
            ElseIf txtC.Text = "" Then
                MsgBox("見付け寸法 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtC.Focus()
                Exit Sub
            ElseIf txtD.Text = "" Then
                MsgBox("見付け寸法 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtD.Focus()
                Exit Sub

            ElseIf txtGA.Text = "" Then
                MsgBox("外部露出長さ aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGA.Focus()
                Exit Sub
            ElseIf txtGB.Text = "" Then
                MsgBox("外部露出長さ bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGB.Focus()
                Exit Sub
            ElseIf txtGC.Text = "" Then
                MsgBox("外部露出長さ cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGC.Focus()
                Exit Sub
            ElseIf txtGD.Text = "" Then
                MsgBox("外部露出長さ dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGD.Focus()
                Exit Sub

            ElseIf txtUA.Text = "" Then
                MsgBox("フレームＵ値 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUA.Focus()
                Exit Sub
            ElseIf txtUB.Text = "" Then
                MsgBox("フレームＵ値 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUB.Focus()
                Exit Sub
            ElseIf txtUC.Text = "" Then
                MsgBox("フレームＵ値 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUC.Focus()
                Exit Sub
            ElseIf txtUD.Text = "" Then
                MsgBox("フレームＵ値 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUD.Focus()
                Exit Sub
            ElseIf txtFrameNisya.Text = "" Then
                MsgBox("フレーム日射吸収率を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtFrameNisya.Focus()
                Exit Sub
            End If

            ' Dir with a bare name searches the current directory, so the drive and directory are
            ' switched to the application folder first. The following FileOpen calls with that
            ' same bare name also resolve there.
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            MojiData = ""
            FileKazu = 1
            ListSU = 1
            ' On a match, Dir returns just the file name without a path, and that name is reused
            ' for each open in this branch.
            MojiData = Dir("sassiFixList", FileAttribute.Normal)

            FileOpen(1, MojiData, OpenMode.Input)

            ' Counts the lines already in the file. FileKazu starts at 1 and gains one per line.
            ' With 100 lines it ends at 101, the save goes ahead and the file reaches 101 lines.
            ' With 101 lines it hits 102 on the last line and the save is refused.
            Do While Not EOF(1)
                LineData = LineInput(1)
                FileKazu = FileKazu + 1
                ' The refusal closes file 1 before leaving, so the number is free the next time
                ' the button is pressed.
                If FileKazu > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM")
                    FileClose(1)
                    Exit Sub

                End If
            Loop

            ' Every open in this method uses file number 1, so each must be closed before the next
            ' one opens it.
            FileClose(1)

            ' Append mode adds the new line after the existing ones, so the new record becomes the
            ' last entry and gets the highest index on read-back.
            FileOpen(1, MojiData, OpenMode.Append)
            ' WriteLine puts the fourteen values on one comma-separated line, with the name in
            ' double quotes and the numbers unquoted, so a comma in the name stays inside one
            ' field when Input reads it back; a double quote in the name is written as ' so it
            ' cannot end that field. Val always takes '.' as the decimal point, so "0.85"
            ' is stored as 0.85. Fields e to g are never written for this type.
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtA.Text), Val(txtB.Text), Val(txtC.Text), Val(txtD.Text), Val(txtGA.Text), Val(txtGB.Text), Val(txtGC.Text), Val(txtGD.Text), Val(txtUA.Text), Val(txtUB.Text), Val(txtUC.Text), Val(txtUD.Text), Val(txtFrameNisya.Text))
            FileClose(1)

            ' First read-back: the SasssiList arrays are refilled from slot 1 in file order, so
            ' each record's index equals its line number.
            frmSassiList.List1.Items.Clear()
            ListSU = 1
            FileOpen(1, MojiData, OpenMode.Input)
            Do While Not EOF(1)
                ' These fourteen Input calls must stay in step with the fourteen values WriteLine
                ' writes. Input splits on commas and returns the quoted name without its quotes,
                ' so adding or moving a field means changing the writer and every reader together.
                Input(1, SasssiList.SassiName(ListSU))
                Input(1, SasssiList.SassiMitukeA(ListSU))
                Input(1, SasssiList.SassiMitukeB(ListSU))
                Input(1, SasssiList.SassiMitukeC(ListSU))
                Input(1, SasssiList.SassiMitukeD(ListSU))
                Input(1, SasssiList.SassiRosyutuA(ListSU))
                Input(1, SasssiList.SassiRosyutuB(ListSU))
                Input(1, SasssiList.SassiRosyutuC(ListSU))
                Input(1, SasssiList.SassiRosyutuD(ListSU))
                Input(1, SasssiList.SassiUA(ListSU))
                Input(1, SasssiList.SassiUB(ListSU))
                Input(1, SasssiList.SassiUC(ListSU))
                Input(1, SasssiList.SassiUD(ListSU))
                ' The fourteenth field comes from txtFrameNisya and lands in SassiNisyaKyusyu.
                Input(1, SasssiList.SassiNisyaKyusyu(ListSU))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(ListSU))
                ListSU = ListSU + 1
            Loop
            FileClose(1)

            ' Exactly one of the eight flags is left true, and MadoSyurui gets the same text that
            ' Load puts in Label1 for this type.
            Mado1 = True
            Mado2 = False
            Mado3 = False
            Mado4 = False
            Mado5 = False
            Mado6 = False
            Mado7 = False
            Mado8 = False
            MadoSyurui = "FIX窓"
            ' All three saving branches set MadoType to 1.
            MadoType = 1

            ' This Clear discards the names added by the first read-back, so List1 ends up holding
            ' only the names from the second read below.
            frmSassiList.List1.Items.Clear()
            ' The detail boxes are emptied because the rebuilt List1 has no selected item, so no
            ' values from an earlier selection remain beside it.
            frmSassiList.txtA.Text = ""
            frmSassiList.txtB.Text = ""
            frmSassiList.txtC.Text = ""
            frmSassiList.txtD.Text = ""
            frmSassiList.txtE.Text = ""
            frmSassiList.txtF.Text = ""
            frmSassiList.txtG.Text = ""
            frmSassiList.txtGA.Text = ""
            frmSassiList.txtGB.Text = ""
            frmSassiList.txtGC.Text = ""
            frmSassiList.txtGD.Text = ""
            frmSassiList.txtGE.Text = ""
            frmSassiList.txtGF.Text = ""
            frmSassiList.txtGG.Text = ""
            frmSassiList.txtUA.Text = ""
            frmSassiList.txtUB.Text = ""
            frmSassiList.txtUC.Text = ""
            frmSassiList.txtUD.Text = ""
            frmSassiList.txtUE.Text = ""
            frmSassiList.txtUF.Text = ""
            frmSassiList.txtUG.Text = ""
            frmSassiList.txtFrameNisya.Text = ""

            ' The second read builds a full path from the application folder instead of using the
            ' Dir result. FileKazu restarts at 1, so the arrays are overwritten from the first
            ' slot again.
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            FileKazu = 1
            FileOpen(1, My.Application.Info.DirectoryPath & "\sassiFixList", OpenMode.Input)
            ' This method never clears array slots beyond the last line read. Only the number of
            ' items in List1 shows how many slots hold records from this file.
            Do While Not EOF(1)
                Input(1, SasssiList.SassiName(FileKazu))
                Input(1, SasssiList.SassiMitukeA(FileKazu))
                Input(1, SasssiList.SassiMitukeB(FileKazu))
                Input(1, SasssiList.SassiMitukeC(FileKazu))
                Input(1, SasssiList.SassiMitukeD(FileKazu))
                Input(1, SasssiList.SassiRosyutuA(FileKazu))
                Input(1, SasssiList.SassiRosyutuB(FileKazu))
                Input(1, SasssiList.SassiRosyutuC(FileKazu))
                Input(1, SasssiList.SassiRosyutuD(FileKazu))
                Input(1, SasssiList.SassiUA(FileKazu))
                Input(1, SasssiList.SassiUB(FileKazu))
                Input(1, SasssiList.SassiUC(FileKazu))
                Input(1, SasssiList.SassiUD(FileKazu))
                Input(1, SasssiList.SassiNisyaKyusyu(FileKazu))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(FileKazu))
                FileKazu = FileKazu + 1
            Loop
            FileClose(1)

        ElseIf Mado2 = True Then
            ' Same checks and sequence as the FIX branch, but against the sassiUtidaoshiList file,
            ' ending with only Mado2 set.
            If txtA.Text = "" Then
                MsgBox("見付け寸法 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtA.Focus()
                Exit Sub
            ElseIf txtB.Text = "" Then
                MsgBox("見付け寸法 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtB.Focus()
                Exit Sub
            ElseIf txtC.Text = "" Then
                MsgBox("見付け寸法 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtC.Focus()
                Exit Sub
            ElseIf txtD.Text = "" Then
                MsgBox("見付け寸法 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtD.Focus()
                Exit Sub

            ElseIf txtGA.Text = "" Then
                MsgBox("外部露出長さ aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGA.Focus()
                Exit Sub
            ElseIf txtGB.Text = "" Then
                MsgBox("外部露出長さ bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGB.Focus()
                Exit Sub
            ElseIf txtGC.Text = "" Then
                MsgBox("外部露出長さ cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGC.Focus()
                Exit Sub
            ElseIf txtGD.Text = "" Then
                MsgBox("外部露出長さ dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGD.Focus()
                Exit Sub

            ElseIf txtUA.Text = "" Then
                MsgBox("フレームＵ値 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUA.Focus()
                Exit Sub
            ElseIf txtUB.Text = "" Then
                MsgBox("フレームＵ値 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUB.Focus()
                Exit Sub
            ElseIf txtUC.Text = "" Then
                MsgBox("フレームＵ値 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUC.Focus()
                Exit Sub
            ElseIf txtUD.Text = "" Then
                MsgBox("フレームＵ値 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUD.Focus()
                Exit Sub
            ElseIf txtFrameNisya.Text = "" Then
                MsgBox("フレーム日射吸収率を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtFrameNisya.Focus()
                Exit Sub
            End If

            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            MojiData = ""
            FileKazu = 1
            ListSU = 1
            ' This type's records have their own file, so the 101-line cap counts this file alone.
            MojiData = Dir("sassiUtidaoshiList", FileAttribute.Normal)

            FileOpen(1, MojiData, OpenMode.Input)

            Do While Not EOF(1)
                LineData = LineInput(1)
                FileKazu = FileKazu + 1
                ' As in the FIX branch, FileKazu passes 101 only once the file already holds 101
                ' lines, and the file is closed before leaving.
                If FileKazu > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM")
                    FileClose(1)
                    Exit Sub

                End If
            Loop

            FileClose(1)

            FileOpen(1, MojiData, OpenMode.Append)
            ' Val reads each box only up to the first character it cannot parse. For example,
            ' Val("1,5") gives 1, which is why the KeyPress handlers stop commas from being typed.
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtA.Text), Val(txtB.Text), Val(txtC.Text), Val(txtD.Text), Val(txtGA.Text), Val(txtGB.Text), Val(txtGC.Text), Val(txtGD.Text), Val(txtUA.Text), Val(txtUB.Text), Val(txtUC.Text), Val(txtUD.Text), Val(txtFrameNisya.Text))
            FileClose(1)

            frmSassiList.List1.Items.Clear()
            ListSU = 1
            ' The list filled by this first read-back is cleared again after the flags are reset.
            FileOpen(1, MojiData, OpenMode.Input)
            Do While Not EOF(1)
                Input(1, SasssiList.SassiName(ListSU))
                Input(1, SasssiList.SassiMitukeA(ListSU))
                Input(1, SasssiList.SassiMitukeB(ListSU))
                Input(1, SasssiList.SassiMitukeC(ListSU))
                Input(1, SasssiList.SassiMitukeD(ListSU))
                Input(1, SasssiList.SassiRosyutuA(ListSU))
                Input(1, SasssiList.SassiRosyutuB(ListSU))
                Input(1, SasssiList.SassiRosyutuC(ListSU))
                Input(1, SasssiList.SassiRosyutuD(ListSU))
                Input(1, SasssiList.SassiUA(ListSU))
                Input(1, SasssiList.SassiUB(ListSU))
                Input(1, SasssiList.SassiUC(ListSU))
                Input(1, SasssiList.SassiUD(ListSU))
                Input(1, SasssiList.SassiNisyaKyusyu(ListSU))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(ListSU))
                ListSU = ListSU + 1
            Loop
            FileClose(1)

            ' Only Mado2 is left true, and MadoSyurui is set to this type's Label1 text.
            Mado1 = False
            Mado2 = True
            Mado3 = False
            Mado4 = False
            Mado5 = False
            Mado6 = False
            Mado7 = False
            Mado8 = False
            MadoSyurui = "内倒し窓"
            MadoType = 1

            ' As in the FIX branch, the list and every detail box on frmSassiList are emptied
            ' before the final read.
            frmSassiList.List1.Items.Clear()
            frmSassiList.txtA.Text = ""
            frmSassiList.txtB.Text = ""
            frmSassiList.txtC.Text = ""
            frmSassiList.txtD.Text = ""
            frmSassiList.txtE.Text = ""
            frmSassiList.txtF.Text = ""
            frmSassiList.txtG.Text = ""
            frmSassiList.txtGA.Text = ""
            frmSassiList.txtGB.Text = ""
            frmSassiList.txtGC.Text = ""
            frmSassiList.txtGD.Text = ""
            frmSassiList.txtGE.Text = ""
            frmSassiList.txtGF.Text = ""
            frmSassiList.txtGG.Text = ""
            frmSassiList.txtUA.Text = ""
            frmSassiList.txtUB.Text = ""
            frmSassiList.txtUC.Text = ""
            frmSassiList.txtUD.Text = ""
            frmSassiList.txtUE.Text = ""
            frmSassiList.txtUF.Text = ""
            frmSassiList.txtUG.Text = ""
            frmSassiList.txtFrameNisya.Text = ""

            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            FileKazu = 1
            ' This full-path read fills List1 and the arrays that remain after this form closes.
            FileOpen(1, My.Application.Info.DirectoryPath & "\sassiUtidaoshiList", OpenMode.Input)
            Do While Not EOF(1)
                Input(1, SasssiList.SassiName(FileKazu))
                Input(1, SasssiList.SassiMitukeA(FileKazu))
                Input(1, SasssiList.SassiMitukeB(FileKazu))
                Input(1, SasssiList.SassiMitukeC(FileKazu))
                Input(1, SasssiList.SassiMitukeD(FileKazu))
                Input(1, SasssiList.SassiRosyutuA(FileKazu))
                Input(1, SasssiList.SassiRosyutuB(FileKazu))
                Input(1, SasssiList.SassiRosyutuC(FileKazu))
                Input(1, SasssiList.SassiRosyutuD(FileKazu))
                Input(1, SasssiList.SassiUA(FileKazu))
                Input(1, SasssiList.SassiUB(FileKazu))
                Input(1, SasssiList.SassiUC(FileKazu))
                Input(1, SasssiList.SassiUD(FileKazu))
                Input(1, SasssiList.SassiNisyaKyusyu(FileKazu))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(FileKazu))
                FileKazu = FileKazu + 1
            Loop
            FileClose(1)
        ElseIf Mado3 = True Then
            ' Same checks and sequence as the other saving branches, for the vertical projecting
            ' type.
            If txtA.Text = "" Then
                MsgBox("見付け寸法 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtA.Focus()
                Exit Sub
            ElseIf txtB.Text = "" Then
                MsgBox("見付け寸法 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtB.Focus()
                Exit Sub
            ElseIf txtC.Text = "" Then
                MsgBox("見付け寸法 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtC.Focus()
                Exit Sub
            ElseIf txtD.Text = "" Then
                MsgBox("見付け寸法 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtD.Focus()
                Exit Sub

            ElseIf txtGA.Text = "" Then
                MsgBox("外部露出長さ aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGA.Focus()
                Exit Sub
            ElseIf txtGB.Text = "" Then
                MsgBox("外部露出長さ bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGB.Focus()
                Exit Sub
            ElseIf txtGC.Text = "" Then
                MsgBox("外部露出長さ cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGC.Focus()
                Exit Sub
            ElseIf txtGD.Text = "" Then
                MsgBox("外部露出長さ dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtGD.Focus()
                Exit Sub

            ElseIf txtUA.Text = "" Then
                MsgBox("フレームＵ値 aを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUA.Focus()
                Exit Sub
            ElseIf txtUB.Text = "" Then
                MsgBox("フレームＵ値 bを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUB.Focus()
                Exit Sub
            ElseIf txtUC.Text = "" Then
                MsgBox("フレームＵ値 cを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUC.Focus()
                Exit Sub
            ElseIf txtUD.Text = "" Then
                MsgBox("フレームＵ値 dを入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtUD.Focus()
                Exit Sub
            ElseIf txtFrameNisya.Text = "" Then
                MsgBox("フレーム日射吸収率を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                txtFrameNisya.Focus()
                Exit Sub
            End If

            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            MojiData = ""
            FileKazu = 1
            ListSU = 1
            ' Records of this type are stored in sassiTatesuberiList, with their own 101-line cap.
            MojiData = Dir("sassiTatesuberiList", FileAttribute.Normal)

            FileOpen(1, MojiData, OpenMode.Input)

            Do While Not EOF(1)
                LineData = LineInput(1)
                FileKazu = FileKazu + 1
                ' Refused once the file already holds 101 lines; file 1 is closed before leaving.
                If FileKazu > 101 Then
                    MsgBox("これ以上登録できません。", MsgBoxStyle.Critical, "LESCOM")
                    FileClose(1)
                    Exit Sub

                End If
            Loop

            FileClose(1)

            FileOpen(1, MojiData, OpenMode.Append)
            ' Writes the same fourteen fields in the same order as the other two types, so one
            ' reader layout fits all three files.
            WriteLine(1, Replace(Text1.Text, """", "'"), Val(txtA.Text), Val(txtB.Text), Val(txtC.Text), Val(txtD.Text), Val(txtGA.Text), Val(txtGB.Text), Val(txtGC.Text), Val(txtGD.Text), Val(txtUA.Text), Val(txtUB.Text), Val(txtUC.Text), Val(txtUD.Text), Val(txtFrameNisya.Text))
            FileClose(1)

            frmSassiList.List1.Items.Clear()
            ListSU = 1
            FileOpen(1, MojiData, OpenMode.Input)
            Do While Not EOF(1)
                Input(1, SasssiList.SassiName(ListSU))
                Input(1, SasssiList.SassiMitukeA(ListSU))
                Input(1, SasssiList.SassiMitukeB(ListSU))
                Input(1, SasssiList.SassiMitukeC(ListSU))
                Input(1, SasssiList.SassiMitukeD(ListSU))
                Input(1, SasssiList.SassiRosyutuA(ListSU))
                Input(1, SasssiList.SassiRosyutuB(ListSU))
                Input(1, SasssiList.SassiRosyutuC(ListSU))
                Input(1, SasssiList.SassiRosyutuD(ListSU))
                Input(1, SasssiList.SassiUA(ListSU))
                Input(1, SasssiList.SassiUB(ListSU))
                Input(1, SasssiList.SassiUC(ListSU))
                Input(1, SasssiList.SassiUD(ListSU))
                Input(1, SasssiList.SassiNisyaKyusyu(ListSU))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(ListSU))
                ListSU = ListSU + 1
            Loop
            FileClose(1)

            ' Only Mado3 is left true, and MadoSyurui matches this type's Label1 text.
            Mado1 = False
            Mado2 = False
            Mado3 = True
            Mado4 = False
            Mado5 = False
            Mado6 = False
            Mado7 = False
            Mado8 = False
            MadoSyurui = "たてすべり出し窓"
            MadoType = 1

            frmSassiList.List1.Items.Clear()
            frmSassiList.txtA.Text = ""
            frmSassiList.txtB.Text = ""
            frmSassiList.txtC.Text = ""
            frmSassiList.txtD.Text = ""
            frmSassiList.txtE.Text = ""
            frmSassiList.txtF.Text = ""
            frmSassiList.txtG.Text = ""
            frmSassiList.txtGA.Text = ""
            frmSassiList.txtGB.Text = ""
            frmSassiList.txtGC.Text = ""
            frmSassiList.txtGD.Text = ""
            frmSassiList.txtGE.Text = ""
            frmSassiList.txtGF.Text = ""
            frmSassiList.txtGG.Text = ""
            frmSassiList.txtUA.Text = ""
            frmSassiList.txtUB.Text = ""
            frmSassiList.txtUC.Text = ""
            frmSassiList.txtUD.Text = ""
            frmSassiList.txtUE.Text = ""
            frmSassiList.txtUF.Text = ""
            frmSassiList.txtUG.Text = ""
            frmSassiList.txtFrameNisya.Text = ""

            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)
            FileKazu = 1
            ' This final read, with the list cleared beforehand, decides what List1 shows once
            ' this form closes.
            FileOpen(1, My.Application.Info.DirectoryPath & "\sassiTatesuberiList", OpenMode.Input)
            Do While Not EOF(1)
                Input(1, SasssiList.SassiName(FileKazu))
                Input(1, SasssiList.SassiMitukeA(FileKazu))
                Input(1, SasssiList.SassiMitukeB(FileKazu))
                Input(1, SasssiList.SassiMitukeC(FileKazu))
                Input(1, SasssiList.SassiMitukeD(FileKazu))
                Input(1, SasssiList.SassiRosyutuA(FileKazu))
                Input(1, SasssiList.SassiRosyutuB(FileKazu))
                Input(1, SasssiList.SassiRosyutuC(FileKazu))
                Input(1, SasssiList.SassiRosyutuD(FileKazu))
                Input(1, SasssiList.SassiUA(FileKazu))
                Input(1, SasssiList.SassiUB(FileKazu))
                Input(1, SasssiList.SassiUC(FileKazu))
                Input(1, SasssiList.SassiUD(FileKazu))
                Input(1, SasssiList.SassiNisyaKyusyu(FileKazu))
                frmSassiList.List1.Items.Add(SasssiList.SassiName(FileKazu))
                FileKazu = FileKazu + 1
            Loop
            FileClose(1)
        ElseIf Mado4 = True Then
            ' Nothing is validated or written for the sliding type. The message says the feature
            ' is in preparation, and the form still closes below.
            MsgBox("準備中です。", MsgBoxStyle.Information, "LESCOM")
        ElseIf Mado5 = True Then
            ' The double window type behaves the same way: a notice only, with no file access.
            MsgBox("準備中です。", MsgBoxStyle.Information, "LESCOM")
        End If
        ' Reached by every path that did not exit early, including when no type flag is set. This
        ' form closes and the list form is shown, so after a save the user is back at the
        ' refreshed list.
        Me.Close()
        frmSassiList.Show()
    End Sub

    ''' <summary>
    ''' Closes without validating or writing anything. The list form is not re-shown from here.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every change, typed or pasted. IsNumeric checks the whole text each time, so every
    ''' intermediate state must be numeric. Typing "0.5" passes through "0" and "0.", but text that
    ''' begins with "." or "-" fails at once and the box is emptied.
    ''' </summary>
    Private Sub txtA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtA.TextChanged

        ' Accepting empty text lets the user clear the box, and stops the clearing below from
        ' raising the error a second time.
        If txtA.Text = "" Then Exit Sub

        If IsNumeric(txtA.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            ' Setting Text to "" raises TextChanged again, which then leaves at the empty check.
            txtA.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' txtA is the first dimension value, saved as the second field of the line and read back into
    ''' SassiMitukeA.
    ''' </summary>
    Private Sub txtA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtA.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' 44 is the ASCII comma. IsNumeric can accept a grouping comma such as "1,200", but Val
        ' would write that as 1, so commas are stopped as they are typed.
        If KeyAscii = 44 Then
            KeyAscii = 0

            Beep()
            ' ShowDialog blocks until frmError1 closes. The keystroke is still dropped afterwards,
            ' because KeyAscii was zeroed first.
            frmError1.ShowDialog()
        End If

        ' Replacing KeyChar with Chr(0) and setting Handled keeps the TextBox from inserting
        ' anything. Any other key is passed on as typed.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' txtB is saved as the third field of the line and read back into SassiMitukeB.
    ''' </summary>
    Private Sub txtB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtB.TextChanged

        If txtB.Text = "" Then Exit Sub

        If IsNumeric(txtB.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Commas are blocked here the same way as for txtA.
    ''' </summary>
    Private Sub txtB_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtB.KeyPress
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
    ''' txtC is saved as the fourth field and read back into SassiMitukeC.
    ''' </summary>
    Private Sub txtC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtC.TextChanged

        If txtC.Text = "" Then Exit Sub

        If IsNumeric(txtC.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtC.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas so Val sees the whole number at save time.
    ''' </summary>
    Private Sub txtC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtC.KeyPress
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
    ''' txtD is saved as the fifth field and read back into SassiMitukeD, the last dimension value
    ''' written.
    ''' </summary>
    Private Sub txtD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtD.TextChanged

        If txtD.Text = "" Then Exit Sub

        If IsNumeric(txtD.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtD.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas the same way as the other dimension boxes.
    ''' </summary>
    Private Sub txtD_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtD.KeyPress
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
    ''' txtE is validated while visible, but Command1 never reads it, so its value is not saved for
    ''' any type.
    ''' </summary>
    Private Sub txtE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtE.TextChanged

        If txtE.Text = "" Then Exit Sub

        If IsNumeric(txtE.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtE.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas like the other boxes, even though txtE is hidden for the first three types.
    ''' </summary>
    Private Sub txtE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtE.KeyPress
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
    ''' txtF is hidden for the first three types and never read by Command1.
    ''' </summary>
    Private Sub txtF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtF.TextChanged

        If txtF.Text = "" Then Exit Sub

        If IsNumeric(txtF.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtF.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtF.
    ''' </summary>
    Private Sub txtF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtF.KeyPress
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
    ''' The solar absorption value is saved as the fourteenth and last field of the line and read
    ''' back into SassiNisyaKyusyu.
    ''' </summary>
    Private Sub txtFrameNisya_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFrameNisya.TextChanged

        If txtFrameNisya.Text = "" Then Exit Sub

        If IsNumeric(txtFrameNisya.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtFrameNisya.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in the solar absorption value before it reaches Val.
    ''' </summary>
    Private Sub txtFrameNisya_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameNisya.KeyPress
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
    ''' txtG is hidden for the first three types and never saved.
    ''' </summary>
    Private Sub txtG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtG.TextChanged

        If txtG.Text = "" Then Exit Sub

        If IsNumeric(txtG.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtG.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtG.
    ''' </summary>
    Private Sub txtG_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtG.KeyPress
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
    ''' txtGA, the first exposed length, is saved as the sixth field and read back into
    ''' SassiRosyutuA.
    ''' </summary>
    Private Sub txtGA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGA.TextChanged

        If txtGA.Text = "" Then Exit Sub

        If IsNumeric(txtGA.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGA.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in the first exposed length.
    ''' </summary>
    Private Sub txtGA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGA.KeyPress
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
    ''' txtGB is saved as the seventh field and read back into SassiRosyutuB.
    ''' </summary>
    Private Sub txtGB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGB.TextChanged

        If txtGB.Text = "" Then Exit Sub

        If IsNumeric(txtGB.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGB.
    ''' </summary>
    Private Sub txtGB_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGB.KeyPress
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
    ''' txtGC is saved as the eighth field and read back into SassiRosyutuC.
    ''' </summary>
    Private Sub txtGC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGC.TextChanged

        If txtGC.Text = "" Then Exit Sub

        If IsNumeric(txtGC.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGC.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGC.
    ''' </summary>
    Private Sub txtGC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGC.KeyPress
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
    ''' txtGD is saved as the ninth field and read back into SassiRosyutuD.
    ''' </summary>
    Private Sub txtGD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGD.TextChanged

        If txtGD.Text = "" Then Exit Sub

        If IsNumeric(txtGD.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGD.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGD.
    ''' </summary>
    Private Sub txtGD_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGD.KeyPress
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
    ''' txtGE belongs to the hidden e to g columns and is never written by Command1.
    ''' </summary>
    Private Sub txtGE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGE.TextChanged

        If txtGE.Text = "" Then Exit Sub

        If IsNumeric(txtGE.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGE.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGE.
    ''' </summary>
    Private Sub txtGE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGE.KeyPress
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
    ''' txtGF is hidden for the first three types and is not saved.
    ''' </summary>
    Private Sub txtGF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGF.TextChanged

        If txtGF.Text = "" Then Exit Sub

        If IsNumeric(txtGF.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGF.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGF.
    ''' </summary>
    Private Sub txtGF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGF.KeyPress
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
    ''' txtGG is hidden for the first three types and is not saved.
    ''' </summary>
    Private Sub txtGG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtGG.TextChanged

        If txtGG.Text = "" Then Exit Sub

        If IsNumeric(txtGG.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtGG.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtGG.
    ''' </summary>
    Private Sub txtGG_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtGG.KeyPress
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
    ''' txtUA, the first frame U value, is saved as the tenth field and read back into SassiUA.
    ''' </summary>
    Private Sub txtUA_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUA.TextChanged

        If txtUA.Text = "" Then Exit Sub

        If IsNumeric(txtUA.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUA.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUA.
    ''' </summary>
    Private Sub txtUA_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUA.KeyPress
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
    ''' txtUB is saved as the eleventh field and read back into SassiUB.
    ''' </summary>
    Private Sub txtUB_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUB.TextChanged

        If txtUB.Text = "" Then Exit Sub

        If IsNumeric(txtUB.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUB.
    ''' </summary>
    Private Sub txtUB_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUB.KeyPress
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
    ''' txtUC is saved as the twelfth field and read back into SassiUC.
    ''' </summary>
    Private Sub txtUC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUC.TextChanged

        If txtUC.Text = "" Then Exit Sub

        If IsNumeric(txtUC.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUC.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUC.
    ''' </summary>
    Private Sub txtUC_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUC.KeyPress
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
    ''' txtUD is saved as the thirteenth field and read back into SassiUD, just before the solar
    ''' absorption value.
    ''' </summary>
    Private Sub txtUD_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUD.TextChanged

        If txtUD.Text = "" Then Exit Sub

        If IsNumeric(txtUD.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUD.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUD.
    ''' </summary>
    Private Sub txtUD_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUD.KeyPress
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
    ''' txtUE belongs to the hidden e to g columns and is never written by Command1.
    ''' </summary>
    Private Sub txtUE_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUE.TextChanged

        If txtUE.Text = "" Then Exit Sub

        If IsNumeric(txtUE.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUE.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUE.
    ''' </summary>
    Private Sub txtUE_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUE.KeyPress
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
    ''' txtUF is hidden for the first three types and is not saved.
    ''' </summary>
    Private Sub txtUF_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUF.TextChanged

        If txtUF.Text = "" Then Exit Sub

        If IsNumeric(txtUF.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUF.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUF.
    ''' </summary>
    Private Sub txtUF_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUF.KeyPress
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
    ''' txtUG is hidden for the first three types and is not saved.
    ''' </summary>
    Private Sub txtUG_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtUG.TextChanged

        If txtUG.Text = "" Then Exit Sub

        If IsNumeric(txtUG.Text) Then
        Else
            MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
            txtUG.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Blocks commas in txtUG, the last of the numeric boxes on this form.
    ''' </summary>
    Private Sub txtUG_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtUG.KeyPress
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
