' Lets the user jump to another shadow record by name. The list holds field 1 of each stored Kage
' record. Picking one copies that record into frmKage1's text boxes, redraws, updates the record
' counter and closes this form. Before switching, it checks whether frmKage1 holds unsaved input,
' using the shared Kage, HG, K, Target, R and Max state.
Option Strict Off
Option Explicit On
Friend Class frmKageName
	Inherits System.Windows.Forms.Form
	
	
	Sub  GetKageData()  
		
        ' Kage fields 1 to 11 of record Target map in order to name, number and the nine length
        ' boxes; field 12 is not read here.
        frmKage1.txtKageName.Text = Kage(1, Target)
        frmKage1.txtKageNumber.Text = Kage(2, Target)
        frmKage1.txtL1.Text = Kage(3, Target)
        frmKage1.txtL2.Text = Kage(4, Target)
        frmKage1.txtL3.Text = Kage(5, Target)
        frmKage1.txtL4.Text = Kage(6, Target)
        frmKage1.txtL5.Text = Kage(7, Target)
        frmKage1.txtL6.Text = Kage(8, Target)
        frmKage1.txtL7.Text = Kage(9, Target)
        frmKage1.txtL8.Text = Kage(10, Target)
        frmKage1.txtL9.Text = Kage(11, Target)

        frmKage1.txtHougaku.Text = HG(R)
        ' An empty field 13 defaults the K entry to 1; the changed-data check below expects this
        ' same default.
        If CStr(Kage(13, Target)) = "" Then
            K(R) = 1
        Else
            K(R) = Kage(13, Target)
        End If


		
	End Sub
	
	Sub  Grafic()  
		frmKage1.Grafic()
	End Sub
	
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        'キャンセル
        Me.Close()
    End Sub
	
    Private Sub frmKageName_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim I As Short

        List1.Items.Clear()
        ' List row i holds record i+1, because Kage records are numbered from 1 to Max.
        For I = 1 To Max
            List1.Items.Add(Kage(1, I))
        Next I

    End Sub

    Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
        Dim Answer
        Dim MyTitle, MyMessage, MyButtons

        MyMessage = "今入力中の新規影データが失われます。よろしいですか？"
        ' 20 is Critical (16) plus YesNo (4).
        MyButtons = 20
        MyTitle = "LESCOM"      ' Set title.

        ' True when the current Target slot has nothing stored, which means frmKage1 is showing a
        ' new record that was never registered.
        If IsNothing(Kage(1, Target)) And _
        IsNothing(Kage(2, Target)) And _
        IsNothing(Kage(3, Target)) And _
        IsNothing(Kage(4, Target)) And _
        IsNothing(Kage(5, Target)) And _
        IsNothing(Kage(6, Target)) And _
        IsNothing(Kage(7, Target)) And _
        IsNothing(Kage(8, Target)) And _
        IsNothing(Kage(9, Target)) And _
        IsNothing(Kage(10, Target)) And _
        IsNothing(Kage(11, Target)) And _
        IsNothing(HG(R)) And _
        IsNothing(Kage(13, Target)) Then


            ' Asks only if some box has text, so an untouched new record is replaced without a
            ' prompt.
            If Not (
            frmKage1.txtKageName.Text = "" And
            frmKage1.txtL1.Text = "" And
            frmKage1.txtL2.Text = "" And
            frmKage1.txtL3.Text = "" And
            frmKage1.txtL4.Text = "" And
            frmKage1.txtL5.Text = "" And
            frmKage1.txtL6.Text = "" And
            frmKage1.txtL7.Text = "" And
            frmKage1.txtL8.Text = "" And
            frmKage1.txtL9.Text = "" And
            frmKage1.txtHougaku.Text = ""
            ) Then
                Answer = MsgBox(MyMessage, MyButtons, MyTitle)   ' Get
                ' user
                ' response.
                If Answer = MsgBoxResult.Yes Then   ' Evaluate response.
                    ' Target and R both take the chosen record number, e.g. SelectedIndex 2 gives
                    ' record 3.
                    Target = List1.SelectedIndex + 1

                    R = List1.SelectedIndex + 1
                    GetKageData()

                    Grafic()

                    ' Shows the position as "Target/Max", e.g. "3/10".
                    frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))

                    Me.Close()

                    Exit Sub
                Else    ' User chose No.
                    ' Choosing No closes the form and keeps the unsaved input.
                    Me.Close()

                    Exit Sub
                End If
            Else
                Target = List1.SelectedIndex + 1

                R = List1.SelectedIndex + 1
                GetKageData()

                Grafic()

                frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))

                Me.Close()
            End If


        ElseIf frmKage1.txtKageName.Text <> Kage(1, Target) Or
        frmKage1.txtL1.Text <> Kage(3, Target) Or
        frmKage1.txtL2.Text <> Kage(4, Target) Or
        frmKage1.txtL3.Text <> Kage(5, Target) Or
        frmKage1.txtL4.Text <> Kage(6, Target) Or
        frmKage1.txtL5.Text <> Kage(7, Target) Or
        frmKage1.txtL6.Text <> Kage(8, Target) Or
        frmKage1.txtL7.Text <> Kage(9, Target) Or
        frmKage1.txtL8.Text <> Kage(10, Target) Or
        frmKage1.txtL9.Text <> Kage(11, Target) Or
        frmKage1.txtHougaku.Text <> HG(R) Or
        K(R) <> IIf(CStr(Kage(13, Target)) = "", 1, Kage(13, Target)) Then

            MsgBox(Target & "番目に登録された影データが変更されています。" & vbCrLf & _
            "登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")

            Me.Close()

        Else
            Target = List1.SelectedIndex + 1

            R = List1.SelectedIndex + 1
            GetKageData()

            Grafic()

            frmKage1.lblRec.Text = Trim(Str(Target)) & "/" & Trim(Str(Max))

            Me.Close()
        End If


        ' Reached after every branch except the two that use Exit Sub.
        frmKage1.txtKageName.Focus()
    End Sub
End Class
