' Reveals extra input rows on the form one at a time, each only after the user confirms a Yes/No
' prompt. Each ButtonN handler asks to add row N, then makes visible the number label, the _txt1
' and _txt5 to _txt8 text boxes and the cboHekitai combo at index N-1. It then shows ButtonN+1.
' The buttons form a chain from Button2 to Button12 in which each click exposes the next button,
' so rows can only be added in order. Button12 ends the chain: it reveals index 11 and shows no
' further button.
Partial Friend Class frmYane
    Inherits System.Windows.Forms.Form

    Private Sub _txt1_1_TextChanged(sender As Object, e As EventArgs) Handles _txt1_1.TextChanged

    End Sub
    ''' <summary>
    ''' Opens the chain by revealing the controls at index 1, which the prompt calls row 2, and then
    ''' exposing Button3.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Response
        Dim dd As Object, Msg As Object, Title As Object
        Dim first_time As Integer

        If first_time = 0 Then
            Msg = "2行目を追加します"
            ' The style sums MsgBoxStyle flags: 4 (Yes/No buttons) plus 256 (second button, No, is
            ' the default) gives 260, and adding 64 (information icon) gives 324. A stray Enter
            ' press therefore declines.
            dd = 64 + 260
            Title = "RENVETRO"

            ' MsgBox returns the button the user clicked, and only vbYes leads to any change on
            ' the form.
            Response = MsgBox(Msg, CInt(dd), Title)
            If Response = vbYes Then
                Me._lblNumber_1.Visible = True
                Me._txt1_1.Visible = True
                Me.cboHekitai(1).Visible = True
                Me._txt5_1.Visible = True
                Me._txt6_1.Visible = True
                Me._txt7_1.Visible = True
                Me._txt8_1.Visible = True
                ' Showing Button3 hands the chain to Button3_Click, so a row cannot be added
                ' before the previous one is visible.
                Me.Button3.Visible = True

                first_time = 1
            Else
                ' On No the handler returns before touching any control, and Button2 stays visible
                ' so the user can be asked again.
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same step one row further on: index 2 is the third row, and Button4 is exposed at the end.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Response, Msg, dd, Title
        Msg = "3行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_2.Visible = True
            Me._txt1_2.Visible = True
            ' cboHekitai is indexed like the numeric suffixes, so cboHekitai(2) belongs to the
            ' same row as _txt1_2 and _lblNumber_2.
            Me.cboHekitai(2).Visible = True
            Me._txt5_2.Visible = True
            Me._txt6_2.Visible = True
            Me._txt7_2.Visible = True
            Me._txt8_2.Visible = True
            Me.Button4.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Reached only after Button3_Click exposes Button4; it reveals index 3 and exposes Button5.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Response, Msg, dd, Title
        Msg = "4行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_3.Visible = True
            Me._txt1_3.Visible = True
            Me.cboHekitai(3).Visible = True
            Me._txt5_3.Visible = True
            Me._txt6_3.Visible = True
            Me._txt7_3.Visible = True
            Me._txt8_3.Visible = True
            Me.Button5.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Reveals index 4 and exposes Button6.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim Response, Msg, dd, Title
        Msg = "5行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_4.Visible = True
            Me._txt1_4.Visible = True
            Me.cboHekitai(4).Visible = True
            Me._txt5_4.Visible = True
            Me._txt6_4.Visible = True
            Me._txt7_4.Visible = True
            Me._txt8_4.Visible = True
            Me.Button6.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The handlers are not listed in numeric order, but the chain follows the button numbers.
    ''' Button10_Click exposes Button11, which reveals index 10 and exposes Button12.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim Response, Msg, dd, Title
        Msg = "11行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_10.Visible = True
            Me._txt1_10.Visible = True
            Me.cboHekitai(10).Visible = True
            Me._txt5_10.Visible = True
            Me._txt6_10.Visible = True
            Me._txt7_10.Visible = True
            Me._txt8_10.Visible = True
            Me.Button12.Visible = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Button7_Click exposes Button8, which reveals index 7 and exposes Button9.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim Response, Msg, dd, Title
        Msg = "8行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_7.Visible = True
            Me._txt1_7.Visible = True
            Me.cboHekitai(7).Visible = True
            Me._txt5_7.Visible = True
            Me._txt6_7.Visible = True
            Me._txt7_7.Visible = True
            Me._txt8_7.Visible = True
            Me.Button9.Visible = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Button6_Click exposes Button7, which reveals index 6 and exposes Button8.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim Response, Msg, dd, Title
        Msg = "7行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_6.Visible = True
            Me._txt1_6.Visible = True
            Me.cboHekitai(6).Visible = True
            Me._txt5_6.Visible = True
            Me._txt6_6.Visible = True
            Me._txt7_6.Visible = True
            Me._txt8_6.Visible = True
            Me.Button8.Visible = True
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Button5_Click exposes Button6, which reveals index 5 and exposes Button7.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim Response, Msg, dd, Title
        Msg = "6行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_5.Visible = True
            Me._txt1_5.Visible = True
            Me.cboHekitai(5).Visible = True
            Me._txt5_5.Visible = True
            Me._txt6_5.Visible = True
            Me._txt7_5.Visible = True
            Me._txt8_5.Visible = True
            Me.Button7.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Button8_Click exposes Button9, which reveals index 8 and exposes Button10.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim Response, Msg, dd, Title
        Msg = "9行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_8.Visible = True
            Me._txt1_8.Visible = True
            Me.cboHekitai(8).Visible = True
            Me._txt5_8.Visible = True
            Me._txt6_8.Visible = True
            Me._txt7_8.Visible = True
            Me._txt8_8.Visible = True
            Me.Button10.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Button9_Click exposes Button10, which reveals index 9 and exposes Button11.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim Response, Msg, dd, Title
        Msg = "10行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_9.Visible = True
            Me._txt1_9.Visible = True
            Me.cboHekitai(9).Visible = True
            Me._txt5_9.Visible = True
            Me._txt6_9.Visible = True
            Me._txt7_9.Visible = True
            Me._txt8_9.Visible = True
            Me.Button11.Visible = True
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Last link in the chain. It reveals index 11, the highest index any handler here touches, and
    ''' exposes no further button.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim Response, Msg, dd, Title
        Msg = "12行目を追加します"
        dd = 64 + 260
        Title = "RENVETRO"
        Response = MsgBox(Msg, CInt(dd), Title)
        If Response = vbYes Then
            Me._lblNumber_11.Visible = True
            Me._txt1_11.Visible = True
            Me.cboHekitai(11).Visible = True
            Me._txt5_11.Visible = True
            Me._txt6_11.Visible = True
            Me._txt7_11.Visible = True
            Me._txt8_11.Visible = True
        Else
            ' Declining here leaves index 11 hidden and Button12 visible, so the last row can
            ' still be added later.
            Exit Sub
        End If
    End Sub
End Class
