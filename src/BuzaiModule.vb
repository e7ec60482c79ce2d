Option Strict Off
Option Explicit On

Module BuzaiModule
	
	''' <summary>
	''' Loads record TargetRec into Form4. PSD slot 1 is the layer count and slot 2 is txtHekitai.
	''' Layer n (0 to 7) uses slots 3+4n to 6+4n for name, thickness, heat capacity and
	''' conductivity, so layer 2 uses slots 11 to 14.
	''' </summary>
	Public Sub GetData2()
		'最後に入れた部材データをコンボ、テキストに書き込む
		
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
		
		'コンボに値を入れる
		Form4.cboType.SelectedIndex = HTypeIndex(Record)
		Form4.txtNetudentatu.Text = Netudentatu(Record)
		
		'追可加コピの場所に追可加コピされるソースname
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
	''' Shows all eight layer rows (0 to 7), whatever the layer count is.
	''' </summary>
	Public Sub Complete2()
		Dim I As Object
		For I = 0 To 7
			Form4.lblSouName(I).Visible = True
			Form4.txtSouname(I).Visible = True
			Form4.lblAtusa(I).Visible = True
			Form4.txtAtusa(I).Visible = True
			Form4.lblNetuyoryo(I).Visible = True
			Form4.txtNetuyoryo(I).Visible = True
			Form4.lblNetudendo(I).Visible = True
			Form4.txtNetudendo(I).Visible = True
			Form4.cmdSentaku(I).Visible = True
			Form4.cmdSakujyo(I).Visible = True
		Next I
		
	End Sub
	
	'層数を変えて、表を組み立てなおす
	Public Sub Remake3()
		
		Dim j As Object
		
		On Error GoTo ErrHandler
		
		' Comparing the text with 8 converts it to a number. Empty or non-numeric text raises an
		' error and jumps to ErrHandler.
		Select Case Form4.txtSosu.Text
			
			Case 8
				
			Case Else
				' The rows from index (layer count) to 7 are the unused ones, so a count of 3
				' affects rows 3 to 7. A count above 8 skips the loop. A negative count fails on
				' the row index and reaches ErrHandler.
				For j = CDbl(Form4.txtSosu.Text) To 7
					Form4.lblSouName(j).Visible = True
					Form4.txtSouname(j).Visible = True
					Form4.lblAtusa(j).Visible = True
					Form4.txtAtusa(j).Visible = True
					Form4.lblNetuyoryo(j).Visible = True
					Form4.txtNetuyoryo(j).Visible = True
					Form4.lblNetudendo(j).Visible = True
					Form4.txtNetudendo(j).Visible = True
					Form4.cmdSentaku(j).Visible = True
					Form4.cmdSakujyo(j).Visible = True
				Next 
				
		End Select
		
		Exit Sub
		
' Any error in this routine lands here, not only a bad layer count, and shows the same message.
ErrHandler: 
		MsgBox("層数を入れてもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "RENVETRO")
		Exit Sub
	End Sub
	''' <summary>
	''' Hides the rows beyond the layer count, undoing Remake3. It has the same count limits and
	''' error path.
	''' </summary>
	Public Sub Remake4()
		
		Dim j As Object
		On Error GoTo ErrHandler
		Select Case Form4.txtSosu.Text
			Case 8
			Case Else
				For j = CDbl(Form4.txtSosu.Text) To 7
					Form4.lblSouName(j).Visible = False
					Form4.txtSouname(j).Visible = False
					Form4.lblAtusa(j).Visible = False
					Form4.txtAtusa(j).Visible = False
					Form4.lblNetuyoryo(j).Visible = False
					Form4.txtNetuyoryo(j).Visible = False
					Form4.lblNetudendo(j).Visible = False
					Form4.txtNetudendo(j).Visible = False
					Form4.cmdSentaku(j).Visible = False
					Form4.cmdSakujyo(j).Visible = False
				Next 
		End Select
		
		Exit Sub
ErrHandler: 
		MsgBox("層数を入力してもう一度登録ボタンを押してください！", MsgBoxStyle.Critical, "RENVETRO")
		Exit Sub
	End Sub
	
	
	'データ設定
	Public Sub SetData2()
		'各データをモジュールの変数に渡す（本来は、入力ごとにモジュールに渡す）
		
		PSD(1, TargetRec) = Form4.txtSosu.Text 'ソース
		PSD(2, TargetRec) = Form4.txtHekitai.Text
		
		PSD(3, TargetRec) = Form4.txtSouname(0).Text
		PSD(4, TargetRec) = Form4.txtAtusa(0).Text
		PSD(5, TargetRec) = Form4.txtNetuyoryo(0).Text
		PSD(6, TargetRec) = Form4.txtNetudendo(0).Text
		
		PSD(7, TargetRec) = Form4.txtSouname(1).Text
		PSD(8, TargetRec) = Form4.txtAtusa(1).Text
		PSD(9, TargetRec) = Form4.txtNetuyoryo(1).Text
		PSD(10, TargetRec) = Form4.txtNetudendo(1).Text
		
		PSD(11, TargetRec) = Form4.txtSouname(2).Text
		PSD(12, TargetRec) = Form4.txtAtusa(2).Text
		PSD(13, TargetRec) = Form4.txtNetuyoryo(2).Text
		PSD(14, TargetRec) = Form4.txtNetudendo(2).Text
		
		PSD(15, TargetRec) = Form4.txtSouname(3).Text
		PSD(16, TargetRec) = Form4.txtAtusa(3).Text
		PSD(17, TargetRec) = Form4.txtNetuyoryo(3).Text
		PSD(18, TargetRec) = Form4.txtNetudendo(3).Text
		
		PSD(19, TargetRec) = Form4.txtSouname(4).Text
		PSD(20, TargetRec) = Form4.txtAtusa(4).Text
		PSD(21, TargetRec) = Form4.txtNetuyoryo(4).Text
		PSD(22, TargetRec) = Form4.txtNetudendo(4).Text
		
		PSD(23, TargetRec) = Form4.txtSouname(5).Text
		PSD(24, TargetRec) = Form4.txtAtusa(5).Text
		PSD(25, TargetRec) = Form4.txtNetuyoryo(5).Text
		PSD(26, TargetRec) = Form4.txtNetudendo(5).Text
		
		PSD(27, TargetRec) = Form4.txtSouname(6).Text
		PSD(28, TargetRec) = Form4.txtAtusa(6).Text
		PSD(29, TargetRec) = Form4.txtNetuyoryo(6).Text
		PSD(30, TargetRec) = Form4.txtNetudendo(6).Text
		
		PSD(31, TargetRec) = Form4.txtSouname(7).Text
		PSD(32, TargetRec) = Form4.txtAtusa(7).Text
		PSD(33, TargetRec) = Form4.txtNetuyoryo(7).Text
		PSD(34, TargetRec) = Form4.txtNetudendo(7).Text
		
		HType(Record) = Form4.cboType.Text
		' SelectedIndex is -1 when nothing is chosen. That value is stored and restored as it is
		' by GetData2.
		HTypeIndex(Record) = CShort(Form4.cboType.SelectedIndex)
		Netudentatu(Record) = Form4.txtNetudentatu.Text
		' Val reads leading digits and gives 0 for empty or non-numeric text, so "3" gives 5 and
		' "" gives 2.
		ZenSosu(Record) = Val(PSD(1, TargetRec)) + 2
		'追可加コピの場所に追可加コピされるソース名
		
		Names1(Record) = Form4.txtSoNameEisu(0).Text
		Names2(Record) = Form4.txtSoNameEisu(1).Text
		Names3(Record) = Form4.txtSoNameEisu(2).Text
		Names4(Record) = Form4.txtSoNameEisu(3).Text
		Names5(Record) = Form4.txtSoNameEisu(4).Text
		Names6(Record) = Form4.txtSoNameEisu(5).Text
		Names7(Record) = Form4.txtSoNameEisu(6).Text
		Names8(Record) = Form4.txtSoNameEisu(7).Text
		
	End Sub
	
End Module
