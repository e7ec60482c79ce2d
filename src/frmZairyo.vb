' Form code that shows the data-append dialog modally and writes a fixed three-record file named
' sonota in the application folder.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmZairyo
    Inherits System.Windows.Forms.Form

    Friend WithEvents Option13 As System.Windows.Forms.RadioButton

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        frmDataAppend.ShowDialog()

    End Sub

    Private Sub Command2_Click()

        ChDrive(My.Application.Info.DirectoryPath)
        ChDir(My.Application.Info.DirectoryPath)

        Dim fname As Object = My.Application.Info.DirectoryPath & "\sonota"

		' File number 1 is used directly, and Output mode replaces any existing sonota content.
		FileOpen(1, CStr(fname), OpenMode.Output)
		' Each WriteLine call writes one comma-separated record, with the strings quoted.
		WriteLine(1, "中空層（密閉）", 1000, 0, 5.0, "AIR")
		WriteLine(1, "中空層（半密閉）", 1000, 0, 6.667, "AIR")
		WriteLine(1, "中空層（開放）", 1000, 0, 10, "AIR")
		FileClose(1)

	End Sub

End Class
