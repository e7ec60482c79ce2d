' A picker dialog lists the stored records by their PSD row-2 value and loads the chosen one into
' Form4's input fields. When an item is picked, the handler first checks whether Form4 holds
' unsaved input. It then sets TargetRec and Record to the list index plus one and calls Complete,
' GetData and Remake2 in that order: show all eight layer rows, fill them, then hide the rows
' beyond the layer count. All state lives in shared arrays and counters, such as PSD, HTypeIndex,
' TargetRec, Record and maxrec, which this dialog reads and writes.
Option Strict Off
Option Explicit On
Friend Class frmHekitaiName
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Shows all eight layer rows (0 to 7) so that rows hidden by an earlier Remake2 come back. It
	''' must run before Remake2, or a record with more layers than the last one would keep rows
	''' hidden.
	''' </summary>
	Sub Complete()
		Dim i As Object
		For i = 0 To  7
			Form4.lblSouName(i).Visible = True
			Form4.txtSouname(i).Visible = True
			Form4.lblAtusa(i).Visible = True
			Form4.txtAtusa(i).Visible = True
			Form4.lblNetuyoryo(i).Visible = True
			Form4.txtNetuyoryo(i).Visible = True
			Form4.lblNetudendo(i).Visible = True
			Form4.txtNetudendo(i).Visible = True
			Form4.cmdSentaku(i).Visible = True
			Form4.cmdSakujyo(i).Visible = True
		Next 
	End Sub
	''' <summary>
	''' PSD row 1 holds the layer count and row 2 the name; each layer n then takes four rows
	''' starting at 3+4n, so layer 7 reads rows 31 to 34. The combo, Netudentatu and Names arrays
	''' are indexed by Record instead, which the caller sets equal to TargetRec.
	''' </summary>
	Sub GetData()
		'選択された部材名を取得する
		Form4.txtSosu.Text = CStr(PSD(1, TargetRec))
		Form4.txtHekitai.Text = CStr(PSD(2, TargetRec))
		Form4.txtSouname(0).Text = CStr(PSD(3, TargetRec))
		Form4.txtAtusa(0).Text = CStr(PSD(4, TargetRec))
		Form4.txtNetuyoryo(0).Text = CStr(PSD(5, TargetRec))
		Form4.txtNetudendo(0).Text = CStr(PSD(6, TargetRec))
		Form4.txtSouname(1).Text = CStr(PSD(7, TargetRec))
		Form4.txtAtusa(1).Text = CStr(PSD(8, TargetRec))
		Form4.txtNetuyoryo(1).Text = CStr(PSD(9, TargetRec))
		Form4.txtNetudendo(1).Text = CStr(PSD(10, TargetRec))
		Form4.txtSouname(2).Text = CStr(PSD(11, TargetRec))
		Form4.txtAtusa(2).Text = CStr(PSD(12, TargetRec))
		Form4.txtNetuyoryo(2).Text = CStr(PSD(13, TargetRec))
		Form4.txtNetudendo(2).Text = CStr(PSD(14, TargetRec))
		Form4.txtSouname(3).Text = CStr(PSD(15, TargetRec))
		Form4.txtAtusa(3).Text = CStr(PSD(16, TargetRec))
		Form4.txtNetuyoryo(3).Text = CStr(PSD(17, TargetRec))
		Form4.txtNetudendo(3).Text = CStr(PSD(18, TargetRec))
		Form4.txtSouname(4).Text = CStr(PSD(19, TargetRec))
		Form4.txtAtusa(4).Text = CStr(PSD(20, TargetRec))
		Form4.txtNetuyoryo(4).Text = CStr(PSD(21, TargetRec))
		Form4.txtNetudendo(4).Text = CStr(PSD(22, TargetRec))
		Form4.txtSouname(5).Text = CStr(PSD(23, TargetRec))
		Form4.txtAtusa(5).Text = CStr(PSD(24, TargetRec))
		Form4.txtNetuyoryo(5).Text = CStr(PSD(25, TargetRec))
		Form4.txtNetudendo(5).Text = CStr(PSD(26, TargetRec))
		Form4.txtSouname(6).Text = CStr(PSD(27, TargetRec))
		Form4.txtAtusa(6).Text = CStr(PSD(28, TargetRec))
		Form4.txtNetuyoryo(6).Text = CStr(PSD(29, TargetRec))
		Form4.txtNetudendo(6).Text = CStr(PSD(30, TargetRec))
		Form4.txtSouname(7).Text = CStr(PSD(31, TargetRec))
		Form4.txtAtusa(7).Text = CStr(PSD(32, TargetRec))
		Form4.txtNetuyoryo(7).Text = CStr(PSD(33, TargetRec))
		Form4.txtNetudendo(7).Text = CStr(PSD(34, TargetRec))
		Form4.cboType.SelectedIndex = HTypeIndex(Record)
		Form4.txtNetudentatu.Text = Netudentatu(Record)
		Form4.txtSoNameEisu(0).Text = Names1(Record)
		Form4.txtSoNameEisu(1).Text = Names2(Record)
		Form4.txtSoNameEisu(2).Text = Names3(Record)
		Form4.txtSoNameEisu(3).Text = Names4(Record)
		Form4.txtSoNameEisu(4).Text = Names5(Record)
		Form4.txtSoNameEisu(5).Text = Names6(Record)
		Form4.txtSoNameEisu(6).Text = Names7(Record)
		Form4.txtSoNameEisu(7).Text = Names8(Record)
	End Sub
	''' <summary>
	''' Hides rows from the layer count up to 7; a count of 3 keeps rows 0 to 2 and hides 3 to 7,
	''' and a count of 0 hides every row.
	''' </summary>
	Sub Remake2()
		'選択された部材の層数がある時は、対応する値を入力フォームの値として転送する
		Dim i As Object
		On Error GoTo ErrHandler
		
		' With Option Strict Off the text is converted for the comparison, so empty or non-numeric
		' text raises an error here and goes to ErrHandler.
		Select Case Form4.txtSosu.Text
			Case 8 'この時は表示する必要なし
			Case Else
				For i = CShort(Form4.txtSosu.Text) To  7
					Form4.lblSouName(i).Visible = False
					Form4.txtSouname(i).Visible = False
					Form4.lblAtusa(i).Visible = False
					Form4.txtAtusa(i).Visible = False
					Form4.lblNetuyoryo(i).Visible = False
					Form4.txtNetuyoryo(i).Visible = False
					Form4.lblNetudendo(i).Visible = False
					Form4.txtNetudendo(i).Visible = False
					Form4.cmdSentaku(i).Visible = False
					Form4.cmdSakujyo(i).Visible = False
				Next 
		End Select
		
		' Skips past the message lines on the normal path.
		Exit Sub
ShowMessage: 
		MsgBox( "層数を入力してもう一度登録ボタンを押してください！", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
		Exit Sub
ErrHandler: 
		' Resume clears the pending error before jumping back to show the message.
		Resume ShowMessage
	End Sub
	
	
	''' <summary>
	''' Closes without changing anything in Form4.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Me.Close()
	End Sub
	
	Private Sub frmHekitaiName_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Short
		'選択候補を表示する
		List1.Items.Clear()
		' Records are numbered from 1, so list position p holds record p+1; the selection handler
		' relies on this mapping.
		For i = 1 To maxrec
			List1.Items.Add(PSD(2, i))
		Next 
	End Sub
	
	
	''' <summary>
	''' The checks look at TargetRec, the record Form4 is showing now, not at the newly picked item.
	''' </summary>
	Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
		'選択された時に、データを読み込む
		Dim FinalMsg As Object
		Dim FinalStyle As Object
		Dim FinalTitle As Object
		Dim i As Short
		
		'実行された選択がレコードの最後尾ならば、フォームの内容をチェック
		Select Case TargetRec
			' TargetRec one past maxrec means Form4 holds a new record that has not been
			' registered.
			Case maxrec + 1
				'レコードが異なれば、一応の警告を発する
				FinalMsg = "今入力中の新規部材データが失われます。よろしいですか？"
				' 4+16 is YesNo combined with the Critical icon.
				FinalStyle = 4 + 16
				FinalTitle = "LESCOM"
				' Every branch inside exits, so the prompt appears at most once. If all fields are
				' empty, the loop finishes and the record loads without asking.
				For i = 0 To  7
					'データを消してしまう前にひとこと念を押す
					If Form4.txtHekitai.Text <> "" Or Form4.cboType.Text <> "" Or Form4.txtSouname(i).Text <> "" Or Form4.txtAtusa(i).Text <> "" Or Form4.txtNetuyoryo(i).Text <> "" Or Form4.txtNetudendo(i).Text <> "" Or Form4.txtSosu.Text <> "" Then
						If (MsgBox(FinalMsg, FinalStyle, FinalTitle) = MsgBoxResult.Yes) Then
							'(O)で続行ならば：現在編集中の内容は捨てる
							HType(Record) = Nothing
							HTypeIndex(Record) = 0
							Cname(Record) = Nothing
							Cnameindex(Record) = Nothing
							CAtusa(Record) = Nothing
							CNetuyoryo(Record) = Nothing
							CNetuden(Record) = Nothing
							
							'選択された部材名の詳細を読み取る
							TargetRec = CShort(Val(CStr(List1.SelectedIndex)) + 1)
							Record = CShort(Val(CStr(List1.SelectedIndex)) + 1)
							Complete()
							GetData()
							Remake2()
							
							'種別が「参照」と合致したら[参照リスト登録]ボタン表示
							If HTypeIndex(Record) = 2 Then
								Form4.cmdSansyo.Visible = True
							Else
								Form4.cmdSansyo.Visible = False
							End If
							
							' Shows the position as "n/total", for example "3/10".
							Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
							Me.Close()
							Exit Sub
						Else
							' Answering No leaves Form4 and its unsaved input unchanged.
							Me.Close()
							Exit Sub
						End If
					End If
				Next 
				'選択された部材名の詳細を読み取る
				TargetRec = CShort(Val(CStr(List1.SelectedIndex)) + 1)
				Record = CShort(Val(CStr(List1.SelectedIndex)) + 1)
				Complete()
				GetData()
				Remake2()
				'種別が「参照」と合致したら[参照リスト登録]ボタン表示
				If HTypeIndex(Record) = 2 Then
					Form4.cmdSansyo.Visible = True
				Else
					Form4.cmdSansyo.Visible = False
				End If
				
				Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
				Me.Close()
			Case Else
				'登録済み部材についてのチェック
				If Form4.txtSosu.Text <> PSD(1, TargetRec) Or Form4.txtHekitai.Text <> PSD(2, TargetRec) Or Form4.txtSouname(0).Text <> PSD(3, TargetRec) Or Form4.txtAtusa(0).Text <> PSD(4, TargetRec) Or Form4.txtNetuyoryo(0).Text <> PSD(5, TargetRec) Or Form4.txtNetudendo(0).Text <> PSD(6, TargetRec) Or Form4.txtSouname(1).Text <> PSD(7, TargetRec) Or Form4.txtAtusa(1).Text <> PSD(8, TargetRec) Or Form4.txtNetuyoryo(1).Text <> PSD(9, TargetRec) Or Form4.txtNetudendo(1).Text <> PSD(10, TargetRec) Or Form4.txtSouname(2).Text <> PSD(11, TargetRec) Or Form4.txtAtusa(2).Text <> PSD(12, TargetRec) Or Form4.txtNetuyoryo(2).Text <> PSD(13, TargetRec) Or Form4.txtNetudendo(2).Text <> PSD(14, TargetRec) Or Form4.txtSouname(3).Text <> PSD(15, TargetRec) Or Form4.txtAtusa(3).Text <> PSD(16, TargetRec) Or Form4.txtNetuyoryo(3).Text <> PSD(17, TargetRec) Or Form4.txtNetudendo(3).Text <> PSD(18, TargetRec) Or Form4.txtSouname(4).Text <> PSD(19, TargetRec) Or Form4.txtAtusa(4).Text <> PSD(20, TargetRec) Or Form4.txtNetuyoryo(4).Text <> PSD(21, TargetRec) Or Form4.txtNetudendo(4).Text <> PSD(22, TargetRec) Or Form4.txtSouname(5).Text <> PSD(23, TargetRec) Or Form4.txtAtusa(5).Text <> PSD(24, TargetRec) Or Form4.txtNetuyoryo(5).Text <> PSD(25, TargetRec) Or Form4.txtNetudendo(5).Text <> PSD(26, TargetRec) Or Form4.txtSouname(6).Text <> PSD(27, TargetRec) Or Form4.txtAtusa(6).Text <> PSD(28, TargetRec) Or Form4.txtNetuyoryo(6).Text <> PSD(29, TargetRec) Or Form4.txtNetudendo(6).Text <> PSD(30, TargetRec) Or Form4.txtSouname(7).Text <> PSD(31, TargetRec) Or Form4.txtAtusa(7).Text <> PSD(32, TargetRec) Or Form4.txtNetuyoryo(7).Text <> PSD(33, TargetRec) Or Form4.txtNetudendo(7).Text <> PSD(34, TargetRec) Or Form4.cboType.Text <> HType(TargetRec) Or Form4.txtNetudentatu.Text <> Netudentatu(TargetRec) Then GoTo ErrHandler
				'選択された部材名の詳細を読み取る
				TargetRec = CShort(Val(CStr(List1.SelectedIndex)) + 1)
				Record = CShort(Val(CStr(List1.SelectedIndex)) + 1)
				Complete()
				GetData()
				Remake2()
				'種別が「参照」と合致したら[参照リスト登録]ボタン表示
				If HTypeIndex(Record) = 2 Then
					Form4.cmdSansyo.Visible = True
				Else
					Form4.cmdSansyo.Visible = False
				End If
				
				Form4.lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
				Me.Close()
		End Select
		Exit Sub
		
' Warns that record TargetRec has changed and closes without loading, so the user must register
' the record before switching.
ErrHandler: 
		'データが変更されれば、登録してくれと言う
		MsgBox( TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & "登録ボタンを押してください。" & vbCrLf & "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "LESCOM")
		Me.Close()
	End Sub
End Class
