Option Strict Off
Option Explicit On
Partial Friend Class frmMajikiri2
	Inherits System.Windows.Forms.Form

	Private Sub frmMajikiri2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Label1.Text = "スペース名：" & DataTable(3, TargetRec1)
		Dim n, k As Integer
		For n = 0 To 11
			For k = 1 To maxrec
				cboHekitai(n).Items.Add(CStr(k) & ":  " & PSD(2, k))
			Next k
		Next n
	End Sub

	'間仕切りデータ入力終了：数に合うチェック（Tyui）が通れば保存して戻る
	Private Sub Command15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command15.Click
		SumiKakunin = 1
		If Text1.Text = "" Then
			MsgBox("データの数を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			Exit Sub
		End If
		Select Case Math.Round(Val(Text1.Text))
			Case 1
				Tyui1()
			Case 2
				Tyui2()
			Case 3
				Tyui3()
			Case 4
				Tyui4()
			Case 5
				Tyui5()
			Case 6
				Tyui6()
			Case 7
				Tyui7()
			Case 8
				Tyui8()
			Case 9
				Tyui9()
			Case 10
				Tyui10()
			Case 11
				Tyui11()
			Case 12
				Tyui12()
		End Select
		frmKakuData.MarkSteps(7)
	End Sub

	'間仕切りデータ入力し直し：確認して、この部位のデータを消す
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim n As Short
		SumiKakunin = 1
		For n = 0 To 11
			If txt1(n).Text <> "" Or cboHekitai(n).Text <> "" Or txt4(n).Text <> "" Or txt5(n).Text <> "" Or Text1.Text <> "" Then Exit For
		Next n
		If n <= 11 Then
			If MsgBox("今入力中のスペースの間仕切りデータが失われます。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "警告") <> MsgBoxResult.Yes Then Exit Sub
			For n = 0 To 11
				txt1(n).Text = ""
				cboHekitai(n).SelectedIndex = -1
				txt4(n).Text = ""
				txt5(n).Text = ""
			Next n
			Text1.Text = ""
			' 空の画面を書き込めば、この部位の列は "" と -1 になる
			Call SetMajikiri2Data()
			Me.Close()
			frmKakuData.Show()
			frmKakuData.lblOK(10).Visible = False
			DataTable(1076, TargetRec1) = "0"
		Else
			Me.Close()
			frmKakuData.Show()
		End If
		frmKakuData.MarkSteps(7)
	End Sub

	'間仕切りデータ入力無し
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		SumiKakunin = 1
		Me.Close()
		frmKakuData.Show()
		frmKakuData.MarkSteps(7)
	End Sub

	Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
		Dim Kosu, n As Integer
		If IsNumeric(Text1.Text) = False And Text1.Text <> "" Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			Text1.Text = ""
			Exit Sub
		End If
		'入力した数の行を見せ、それより後の行を隠す
		Kosu = Val(Text1.Text)
		If Kosu < 1 Or Kosu > 12 Then Exit Sub
		For n = 0 To 11
			lblNumber(n).Visible = n < Kosu
			txt1(n).Visible = n < Kosu
			cboHekitai(n).Visible = n < Kosu
			txt4(n).Visible = n < Kosu
			txt5(n).Visible = n < Kosu
		Next n
		If Kosu < 12 Then Me.Controls("Button" & CStr(Kosu + 1)).Visible = True
	End Sub

	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress, txt4.KeyPress, txt5.KeyPress
		'カンマは入力させない
		If eventArgs.KeyChar = "," Then
			Beep()
			frmError1.ShowDialog()
			eventArgs.KeyChar = Chr(0)
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub txt4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt4.TextChanged, txt5.TextChanged
		Dim Box As System.Windows.Forms.TextBox = eventSender
		If Box.Text <> "" And IsNumeric(Box.Text) = False Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			Box.Text = ""
		End If
	End Sub

	'最後の欄を入れると次の行を見せる
	Private Sub _txt5_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt5_4.TextChanged, _txt5_5.TextChanged, _txt5_6.TextChanged, _txt5_7.TextChanged, _txt5_8.TextChanged, _txt5_9.TextChanged, _txt5_10.TextChanged
		Dim n As Short = txt5.GetIndex(sender) + 1
		If txt5(n - 1).Text = "" Then Exit Sub
		txt2(n).Text = 11
		lblNumber(n).Visible = True
		txt1(n).Visible = True
		cboHekitai(n).Visible = True
		txt4(n).Visible = True
		txt5(n).Visible = True
	End Sub

	Private Sub _txt1_1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _txt1_1.MouseDown, _txt1_2.MouseDown, _txt1_3.MouseDown, _txt1_4.MouseDown, _txt1_5.MouseDown, _txt1_6.MouseDown, _txt1_7.MouseDown, _txt1_8.MouseDown, _txt1_9.MouseDown
		If MsgBox("間仕切りデータを追加しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "RENVETRO") = MsgBoxResult.Yes Then CType(sender, System.Windows.Forms.TextBox).Focus()
	End Sub

End Class
