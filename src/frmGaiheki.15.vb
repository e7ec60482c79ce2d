Option Strict Off
Option Explicit On
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form

	'frmYane_Load と同じ：スペース名、壁体と影形状の一覧
	Private Sub frmGaiheki_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim n, k As Integer
		If Max = 0 Then
			Label5.Visible = False
			For n = 0 To 11
				cboKage(n).Visible = False
			Next
		End If
		lblSpaceName.Text = "スペース名：" & DataTable(3, TargetRec1)
		For n = 0 To 11
			For k = 1 To maxrec
				cboHekitai(n).Items.Add(CStr(k) & ":  " & PSD(2, k))
			Next k
			If Max <> 0 Then
				cboKage(n).Items.Add("（なし）")
				For k = 1 To Max
					cboKage(n).Items.Add(Kage(1, k))
				Next k
			End If
		Next n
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
			txt5(n).Visible = n < Kosu
			txt6(n).Visible = n < Kosu
			txt7(n).Visible = n < Kosu
			txt8(n).Visible = n < Kosu
			If n >= Kosu Then cboKage(n).Visible = False
		Next n
		If Kosu < 12 Then Me.Controls("Button" & CStr(Kosu + 1)).Visible = True
	End Sub

	Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress, txt5.KeyPress, txt6.KeyPress, txt7.KeyPress, txt8.KeyPress
		'カンマは入力させない
		If eventArgs.KeyChar = "," Then
			Beep()
			frmError1.ShowDialog()
			eventArgs.KeyChar = Chr(0)
			eventArgs.Handled = True
		End If
	End Sub

	Private Sub _cboHekitai_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cboHekitai_0.SelectedIndexChanged
		TextBox1.Text = cboHekitai(0).SelectedIndex + 1
	End Sub

	Private Sub _cboHekitai_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cboHekitai_1.SelectedIndexChanged
		TextBox2.Text = cboHekitai(1).SelectedIndex + 1
	End Sub

	Private Sub _cboHekitai_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _cboHekitai_2.SelectedIndexChanged
		TextBox3.Text = cboHekitai(2).SelectedIndex + 1
	End Sub

	'名称を入れると傾斜角（垂直壁90）と日射吸収率の既定値を赤で入れる
	Private Sub txt1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt1.TextChanged
		Dim Index As Short = txt1.GetIndex(eventSender)
		If txt1(Index).Text = "" Then
			txt7(Index).Text = ""
			txt8(Index).Text = ""
		Else
			If txt7(Index).Text = "90" Or txt7(Index).Text = "" Then
				txt7(Index).ForeColor = System.Drawing.Color.Red
				txt7(Index).Text = 90
			End If
			If txt8(Index).Text = "0.75" Or txt8(Index).Text = "" Then
				txt8(Index).ForeColor = System.Drawing.Color.Red
				txt8(Index).Text = 0.75
			End If
		End If
	End Sub

	'数値の欄：数値でない文字は消す（方位は0から360まで）
	Private Sub txt5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt5.TextChanged, txt6.TextChanged, txt7.TextChanged, txt8.TextChanged
		Dim Box As System.Windows.Forms.TextBox = eventSender
		If Box.Text = "" Then Exit Sub
		If IsNumeric(Box.Text) = False Then
			MsgBox("入力エラー！！　 数値として認められられない文字が入力されました。", MsgBoxStyle.Critical, "LESCOM")
			Box.Text = ""
		ElseIf txt6.GetIndex(Box) >= 0 And Val(Box.Text) > 360 Then
			MsgBox("方位は０から360までの値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
			Box.Text = ""
		End If
	End Sub

	Private Sub txt7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txt7.Enter, txt8.Enter
		CType(eventSender, System.Windows.Forms.TextBox).ForeColor = System.Drawing.Color.Black
	End Sub

	'日射吸収率を入れると次の行を見せる
	Private Sub _txt8_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _txt8_4.TextChanged, _txt8_5.TextChanged, _txt8_6.TextChanged, _txt8_7.TextChanged, _txt8_8.TextChanged, _txt8_9.TextChanged, _txt8_10.TextChanged
		Dim n As Short = txt8.GetIndex(sender) + 1
		If txt8(n - 1).Text = "" Then Exit Sub
		lblNumber(n).Visible = True
		txt2(n).Text = 2
		txt1(n).Visible = True
		cboHekitai(n).Visible = True
		cboKage(n).Visible = True
		txt5(n).Visible = True
		txt6(n).Visible = True
		txt7(n).Visible = True
		txt8(n).Visible = True
	End Sub

	'外壁データ入力無し
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		SumiKakunin = 1
		Me.Close()
		frmKakuData.Show()
		frmKakuData.MarkSteps(1)
	End Sub
End Class
