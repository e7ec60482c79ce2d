' Lists the files in the application's intermediate-file folder and, when one is picked and the
' user confirms, opens it through OpenFile and shows the matching building-data text file in
' WordPad. Load fills ListBox1 and the shared SFilename array in the same pass, so list index n
' matches SFilename(n + 1). The selection handler sets the shared Filename and SSFilename values
' before calling OpenFile. The radio-button handlers do nothing beyond debug tracing.
Partial Friend Class frmTani
    Inherits System.Windows.Forms.Form
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

    Private Sub frmTani_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim tic As Integer
        Debug.Print("←frmTani_Load")
        Me.Visible = True

        tic = 1
        ListBox1.Items.Clear()

        ' Every entry in the folder is added with its full path; slot 0 of SFilename is left
        ' unused, so the array must hold one more than the file count.
        For Each Item As String In System.IO.Directory.GetFiles(My.Application.Info.DirectoryPath & "\中間ファイル(LESassistファイル）\", "*")
            ListBox1.Items.Add(Item)
            SFilename(tic) = Item
            tic = tic + 1
        Next Item
        tic = 1

        Debug.Print("END frmTani_Load →") 'デバッグ
    End Sub 'frmTani_Load

    Private Sub optSI_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Debug.Print("←optSI_CheckedChanged")
        Debug.Print("END optSI_CheckedChanged →")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim SFile, Word_files As String, answer, bResult As Object
        Dim Path_ As String
        Debug.Print("←ListBox1_SelectedIndexChanged")

        answer = "選択した建物データをワードパッドで確認し修正しますか？"
        ' DefaultButton2 makes No the default answer, so pressing Enter cancels.
        bResult = MsgBox(answer, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "LESCOM")

        If bResult = vbYes Then

            SFile = ListBox1.SelectedItem.ToString

            'ファイルを開く
            Filename = SFile
            ''ＯＰＥＮ文をOPENFILEプロシージャにユーザー設定関数化
            SSFilename = SFile

            '中間ファイルから建物データに名称変換
            Path_ = Strings.Left(SFile, Len(SFile) - 4)

            ' Example: ...\中間ファイル(LESassistファイル）\B1.csv loses its last four characters to become
            ' ...\B1, the folder name is swapped to give ...\type(建物データ）\B1, and .txt is appended
            ' below.
            Path_ = Path_.Replace("中間ファイル(LESassistファイル）", "type(建物データ）")

            OpenFile((Filename))

            ' The working drive and folder are set to the application folder before WordPad is
            ' launched, so the started process inherits them.
            ChDrive(My.Application.Info.DirectoryPath)
            ChDir(My.Application.Info.DirectoryPath)

            ' The executable path and the file path are each wrapped in quotes because the Program
            ' Files path and the data paths can contain spaces.
            Word_files = """" & Environ("ProgramFiles") & "\Windows NT\Accessories\wordpad.exe"""

            Word_files = Word_files & " """ & Path_ & ".txt" & """"

            'ワードパッドを起動し建物データを表示
            Call Shell(Word_files, AppWinStyle.NormalFocus)
        Else
            ' Answering No leaves without opening anything or writing the end trace.
            Exit Sub
        End If

        Debug.Print("END ListBox1_SelectedIndexChanged →")
    End Sub 'ListBox1_SelectedIndexChanged

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Debug.Print("←RadioButton1_CheckedChanged")
        Debug.Print("END RadioButton1_CheckedChanged →")
    End Sub 'RadioButton1_CheckedChanged

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Debug.Print("←RadioButton6_CheckedChanged")
        Debug.Print("END RadioButton6_CheckedChanged →")
    End Sub 'RadioButton6_CheckedChanged

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Debug.Print("←RadioButton7_CheckedChanged")
        Debug.Print("END RadioButton7_CheckedChanged →")
    End Sub


    ''' <summary>
    ''' This handler is attached to RadioButton7 by its Handles clause; RadioButton7_CheckedChanged
    ''' and optSI_CheckedChanged above have none.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged_1(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton7.CheckedChanged

    End Sub
End Class
