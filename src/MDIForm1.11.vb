' Adds menu click handlers to part of the MDIForm1 form; Option Strict Off permits late binding
' and implicit narrowing conversions here.
Option Strict Off
Option Explicit On
Partial Friend Class MDIForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three handlers carry no Handles clause, so they run only if attached with AddHandler.
    ''' </summary>
    Private Sub _mnuFileItem_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _mnuFileItem_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub _mnuFileItem_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Handles runs this for a click on any item directly on MainMenu1; e.ClickedItem tells which.
    ''' </summary>
    Private Sub MainMenu1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

    End Sub
End Class
