Option Strict Off
Option Explicit On
Partial Friend Class frmSpaceName
    ''' <summary>
    ''' Lists the registered rooms by name; item n - 1 is record n.
    ''' </summary>
    Private Sub frmSpaceName_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Short
        List1.Items.Clear()
        For I = 1 To Val(MaxRec1)
            List1.Items.Add(DataTable(3, I))
        Next I
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        'キャンセル
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves frmSpace to the picked room. Typed data of a new room is dropped only after the user
    ''' agrees; a changed registered room must be registered first.
    ''' </summary>
    Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
        If List1.SelectedIndex < 0 Then Exit Sub
        If frmSpace.Henkou() Then
            If TargetRec1 > MaxRec1 Then
                If MsgBox("今入力中の新規スペースデータが失われます。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "LESCOM") = MsgBoxResult.No Then
                    Me.Close()
                    Exit Sub
                End If
            Else
                MsgBox(TargetRec1 & "番目に登録されたスペースデータが変更されています。" & vbCrLf & "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
                Me.Close()
                Exit Sub
            End If
        End If
        TargetRec1 = List1.SelectedIndex + 1
        Rec = TargetRec1
        SpaceClear()
        SpaceGetFirstData()
        frmSpace.lblRec.Text = Trim(Str(TargetRec1)) & "/" & Trim(Str(MaxRec1))
        Me.Close()
        frmSpace.txtNumber.Focus()
    End Sub
End Class
