''' <summary>
''' Stand-in for ChDrive where paths have no drive letter (Mono on Linux): the VB runtime's ChDrive
''' throws for a path like "/home/..." (its first character is no drive), so the program's
''' ChDrive(My.Application.Info.DirectoryPath) calls stopped their subs there. A path that starts
''' with a letter is passed on; any other has no drive to change to, and nothing is done.
''' </summary>
Module DriveCompat
    Public Sub ChDrive(ByVal Drive As String)
        If Drive Like "[A-Za-z]*" Then Microsoft.VisualBasic.FileSystem.ChDrive(Drive)
    End Sub
End Module
