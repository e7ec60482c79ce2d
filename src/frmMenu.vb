Partial Friend Class frmMenu
    ' Each button opens one screen.

    ' The screens come back here with frmMenu.Show(); the menu must then come to the front even when
    ' it is already open behind them (Mono brings up another child when one closes).
    Public Shadows Sub Show()
        MyBase.Show()
        Activate()
    End Sub

    ' The step markers follow the step flags, so they survive the menu being closed and opened again.
    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox2.Visible = (Pic2 = 1)
        PictureBox3.Visible = (Pic3 = 1)
    End Sub

    Private Sub cmdForm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForm1.Click
        Form1.Show()
    End Sub

    Private Sub cmdTosoTiiki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTosoTiiki.Click
        frmTosoTiiki.Show()
    End Sub

    Private Sub cmdTani2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTani2.Click
        frmTani2.Show()
    End Sub

    Private Sub cmdForm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForm2.Click
        Form2.Show()
    End Sub

    Private Sub cmdForm4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForm4.Click
        Form4.Show()
    End Sub

    Private Sub cmdKaikoubu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKaikoubu.Click
        frmKaikoubu.Show()
    End Sub

    Private Sub cmdKage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdKage1.Click
        frmKage1.Show()
    End Sub

    Private Sub cmdSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpace.Click
        frmSpace.Show()
    End Sub

    Private Sub cmdCheckYN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckYN.Click
        frmCheckYN.Show()
    End Sub
End Class
