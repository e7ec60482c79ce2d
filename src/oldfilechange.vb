' Copies a chosen file into the application folder as "type" and runs check.exe through
' command.com, redirecting its output to tmpcheck2. It waits for the process to exit, reads that
' output's length, then shows the old-file check form. The remaining members are shared state
' (string arrays of 51 and 16 entries, Short arrays of 16) that OpenFile2 does not touch.
Option Strict Off
Option Explicit On

Module oldfilechange
	Public Filename2 As String
	Public Gaiyo1, Gaiyo2, Gaiyo3 As String
	Public Buzai1(50) As String
	Public Buzai2(50) As String
	Public Buzai3(50) As String
	Public Buzai4(50) As String
	Public Buzai5(50) As String
	Public Buzai6(50) As String
	Public BuzaiDataKazu As Short
	Public Sosu As Short
	Public Kage2(20) As String
	Public KageDataKazu As Short
	Public KageNumber As Short
	Public Space1(15) As String
	Public Space2(15) As String
	Public Space3(15) As String
	Public Space4(15) As String
	Public Space5(15) As String
	Public SpaceNumber1 As Short
	Public SpaceDataKazu As Short
	Public YaneKazu(15) As Short
	Public GKazu(15) As Short
	Public UGKazu(15) As Short
	Public GlassKazu(15) As Short
	Public TenjyoKazu(15) As Short
	Public YukaKazu(15) As Short
	Public DomaKazu(15) As Short
	Public MajiKazu(15) As Short
	Public UMajiKazu(15) As Short
	Public Sukima1Kazu(15) As Short
	Public Sukima2Kazu(15) As Short
	Public ShomeiKazu(15) As Short
	Public JintaiKazu(15) As Short
	Public KiguKazu(15) As Short

	Public Bui As String
	Public BuiNumber As Short

	''' <summary>
	''' The ByRef parameter shadows the module-level Filename2, so every Filename2 inside this Sub
	''' means the caller's argument and the module field keeps its value.
	''' </summary>
	Public Sub OpenFile2(ByRef Filename2 As String) ''旧ファイルチェックのサブ

        MsgBox("旧ＬＥＳＣＯＭファイルをチェックします。", MsgBoxStyle.Information, "LESCOM")
        ' MDIForm1 must have an active child form here, or reading ActiveMdiChild yields Nothing
        ' and setting Cursor throws.
        MDIForm1.ActiveMdiChild.Cursor = System.Windows.Forms.Cursors.WaitCursor '画面の待機状態
        ' Making the application folder current lets the relative Dir lookups for check.exe and
        ' tmpcheck2 below search there.
        ChDrive(My.Application.Info.DirectoryPath) '現行ディレクトリに変更
        ChDir(My.Application.Info.DirectoryPath) '現行ディレクトリに変更
        FileCopy(Filename2, My.Application.Info.DirectoryPath & "\type") 'ユーザーファイルを"\type"名にコピー

        Dim TMP, EXF As String
        TMP = My.Application.Info.DirectoryPath & "\tmpcheck2"
        ' Dir returns just the bare file name if check.exe exists, else an empty string. The
        ' command line below runs that name relative to the current directory set above.
        EXF = Dir("check.exe")
        Dim SHdata2 As String
        SHdata2 = "command.com /C " & EXF & ">""" & TMP & """" 'データチェック実行
        ' Removing the previous output first means the length read below reflects only this run.
        ' File.Delete does not throw when the file is absent.
        System.IO.File.Delete(TMP)

        ' With Wait set to True, Shell returns only once the check has ended, so its output is
        ' complete when the loop below reads it.
        Shell(SHdata2, 2, True) 'DOSプロンプトモードによるCHECK.EXE実行
        ' Stays 0 if tmpcheck2 was not produced, since the loop exits after its first pass either
        ' way.
        Dim Rec6 As Long
        ' Reads the length of tmpcheck2 once, after the check has ended.
        While Rec6 = 0
            Dim tmpfile2 As String
            tmpfile2 = Dir("tmpcheck2")
            If tmpfile2 <> "" Then
                Rec6 = FileLen(My.Application.Info.DirectoryPath & "\tmpcheck2")
            End If
            Exit While
        End While

        ' The path is appended straight after the fixed title text, with no separator between
        ' them.
        MDIForm1.Text = "LESCOM SIMULATER" & Filename2
        MDIForm1.ActiveMdiChild.Cursor = System.Windows.Forms.Cursors.Arrow

        frmOldFileCheck.Show() '旧ファイルチェック画面を表示

    End Sub

End Module
