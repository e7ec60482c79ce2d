' Two button handlers on a roof-data entry form that either check the entries or discard them, and
' then return the user to frmKakuData with a fixed set of its picture boxes shown and hidden.
' Command1 reads a count from Text1 and, for counts 1 to 12, runs one of the Tyui routines.
' Command2 scans the twelve rows of controls. If they are all empty it closes at once; otherwise
' it asks for confirmation before wiping this record's roof fields in DataTable, the YaneHeki and
' YaneKage entries at Rec, and the controls. Both handlers set the shared SumiKakunin flag to 1
' first and end with the same visibility block on frmKakuData, which appears three times, so a
' change to it must be made in each copy.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmYane
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナによって生成されたコード "
	'UPGRADE_NOTE: コントロール配列 cboHekitai にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Value)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 cboKage にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Value)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 txt1 にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Text)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 txt5 にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Text)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 txt6 にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Text)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 txt7 にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Text)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
	'UPGRADE_NOTE: コントロール配列 txt8 にはデフォルト プロパティ 値を格納できません。このコードを変更するには、Visual Basic アソシエート プロパティ(Text)のデフォルト プロパティに すべての参照を設定する必要があります。アソシエート プロパティの詳細については、'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm' をクリックしてください。
#End Region 
	
	''' <summary>
	''' Checks the roof entries. Text1 holds the number of data entries the prompt asks for, and the
	''' rounded count picks which Tyui routine runs. Nothing here reads a result back from that
	''' routine, so the frmKakuData markers below are reset after it returns in every case.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' SumiKakunin is set before the empty check, so it is 1 even when the method stops at the
		' prompt below.
		SumiKakunin = 1
		
		' Only a fully empty box stops here. A space or any other text passes and is handled by
		' the Select Case below.
		If Text1.Text = "" Then
			MsgBox("データの数を入力してください。", MsgBoxStyle.Exclamation, "RENVETRO")
			Exit Sub
		End If
		
		' Val reads the leading number and stops at the first character it cannot parse, and
		' Math.Round rounds halves to even. So "3a" runs Tyui3, "2.5" runs Tyui2 and "3.6" runs Tyui4.
		' Text with no leading number gives 0, and 0 or anything above 12 matches no case, so no
		' check runs but the markers below still change.
		Select Case Math.Round(Val(Text1.Text))
			Case 1
				Call Tyui1()
			Case 2
				Call Tyui2()
			Case 3
				Call Tyui3()
			Case 4
				Call Tyui4()
			Case 5
				Call Tyui5()
			Case 6
				Call Tyui6()
				
			Case 7
				Call Tyui7()
			Case 8
				Call Tyui8()
			Case 9
				Call Tyui9()
			Case 10
				Call Tyui10()
			Case 11
				Call Tyui11()
			Case 12
				Call Tyui12()
		End Select
		
		'パーツを見せる
		frmKakuData.PBoxGaiheki.Visible = True
		' PBoxGaiheki and PBoxYaneSumi end visible and every other part box below is hidden. Both
		' paths of Command2_Click repeat this same result.
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'すべてのパーツを見せない
		frmKakuData.PBoxYane.Visible = False
		' PBoxYane is among the boxes hidden here, so after this handler the roof box is hidden
		' while PBoxGaiheki is shown.
		frmKakuData.PBoxUsuigaiheki.Visible = False
		frmKakuData.PBoxKaikobu.Visible = False
		frmKakuData.PBoxTenjyo.Visible = False
		frmKakuData.PBoxYuka.Visible = False
		frmKakuData.PBoxDoma.Visible = False
		frmKakuData.PBoxMajikiri.Visible = False
		frmKakuData.PBoxUsuimajikiri.Visible = False
		frmKakuData.PBoxSukima1.Visible = False
		frmKakuData.PBoxSukima2.Visible = False
		frmKakuData.PBoxShomei.Visible = False
		frmKakuData.PBoxJintai.Visible = False
		frmKakuData.PBoxKiki.Visible = False
		frmKakuData.PBoxGaiki.Visible = False
		
		' PBoxYaneSumi was already made visible above and none of the lines between touch it, so
		' it stays True.
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'既存建物を調査していることを知らせる
		frmKakuData.PBoxGaihekiSumi.Visible = False
		' Every Sumi box listed here is hidden, which leaves PBoxYaneSumi as the only one of these
		' markers showing.
		frmKakuData.PBoxUsuigaihekiSumi.Visible = False
		frmKakuData.PBoxKaikobuSumi.Visible = False
		frmKakuData.PBoxTenjyoSumi.Visible = False
		frmKakuData.PBoxYukaSumi.Visible = False
		frmKakuData.PBoxDomaSumi.Visible = False
		frmKakuData.PBoxMajikiriSumi.Visible = False
		frmKakuData.PBoxUsuimajikiriSumi.Visible = False
		frmKakuData.PBoxSukima1Sumi.Visible = False
		frmKakuData.PBoxSukima2Sumi.Visible = False
		frmKakuData.PBoxShomeiSumi.Visible = False
		frmKakuData.PBoxJintaiSumi.Visible = False
		frmKakuData.PBoxKikiSumi.Visible = False
		frmKakuData.PBoxGaikiSumi.Visible = False
		frmKakuData.PBoxSukima3Sumi.Visible = False
		
	End Sub
	
	''' <summary>
	''' Discards the roof entries for the current record after a confirmation, or simply closes when
	''' nothing has been typed. If the user declines, the form stays open and nothing but
	''' SumiKakunin changes.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		SumiKakunin = 1
		' a walks the rows in the emptiness check and b walks them when the controls are cleared;
		' both cover indexes 0 to 11 of the control arrays.
		Dim a As Short
		Dim b As Short
		Dim Msg, Style, Title, Response
		
		' 警告メッセージ
		Msg = "今入力中のスペースの屋根データが失われます。よろしいですか？"
		' YesNo (4) + Critical (16) + DefaultButton2 (256) gives 276: a stop icon with Yes and No
		' buttons, where No is the default, so pressing Enter keeps the data.
		Style = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
		Title = "警告"
		
		' Any non-empty text box or combo in any row, or a non-empty Text1, jumps to the
		' confirmation at Skip. Text1 is tested inside the loop, so a filled Text1 jumps on a = 0;
		' otherwise, text only in txt7(5) jumps on a = 5. Or does not short-circuit, so every
		' control in the row is read on each pass.
		For a = 0 To 11
			If txt1(a).Text <> "" Or cboHekitai(a).Text <> "" Or cboKage(a).Text <> "" Or txt5(a).Text <> "" Or txt6(a).Text <> "" Or txt7(a).Text <> "" Or txt8(a).Text <> "" Or Text1.Text <> "" Then
				GoTo Skip
			End If
		Next a
		' Reached only when all 12 rows and Text1 are empty. There is nothing to lose, so the form
		' closes and no DataTable field is touched.
		Close()
		' frmKakuData is shown after this form closes, and the marker settings that follow are
		' applied to it.
		frmKakuData.Show()
		
		'パーツを見せる
		frmKakuData.PBoxGaiheki.Visible = True
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'すべてのパーツを見せない
		frmKakuData.PBoxYane.Visible = False
		frmKakuData.PBoxUsuigaiheki.Visible = False
		frmKakuData.PBoxKaikobu.Visible = False
		frmKakuData.PBoxTenjyo.Visible = False
		frmKakuData.PBoxYuka.Visible = False
		frmKakuData.PBoxDoma.Visible = False
		frmKakuData.PBoxMajikiri.Visible = False
		frmKakuData.PBoxUsuimajikiri.Visible = False
		frmKakuData.PBoxSukima1.Visible = False
		frmKakuData.PBoxSukima2.Visible = False
		frmKakuData.PBoxShomei.Visible = False
		frmKakuData.PBoxJintai.Visible = False
		frmKakuData.PBoxKiki.Visible = False
		frmKakuData.PBoxGaiki.Visible = False
		
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'既存建物を調査していることを知らせる
		frmKakuData.PBoxGaihekiSumi.Visible = False
		frmKakuData.PBoxUsuigaihekiSumi.Visible = False
		frmKakuData.PBoxKaikobuSumi.Visible = False
		frmKakuData.PBoxTenjyoSumi.Visible = False
		frmKakuData.PBoxYukaSumi.Visible = False
		frmKakuData.PBoxDomaSumi.Visible = False
		frmKakuData.PBoxMajikiriSumi.Visible = False
		frmKakuData.PBoxUsuimajikiriSumi.Visible = False
		frmKakuData.PBoxSukima1Sumi.Visible = False
		frmKakuData.PBoxSukima2Sumi.Visible = False
		frmKakuData.PBoxShomeiSumi.Visible = False
		frmKakuData.PBoxJintaiSumi.Visible = False
		frmKakuData.PBoxKikiSumi.Visible = False
		frmKakuData.PBoxGaikiSumi.Visible = False
		frmKakuData.PBoxSukima3Sumi.Visible = False
		
		' Ends the empty-form path before the Skip label, so the confirmation below is not shown.
		Exit Sub
		
Skip: 
		' Response is compared with MsgBoxResult.Yes; any other answer takes the Else branch.
		Response = MsgBox(Msg, Style, Title)
		If Response = MsgBoxResult.Yes Then
			'データを消す
			DataTable(50, CInt(TargetRec1)) = "" '屋根:部材1
			DataTable(51, CInt(TargetRec1)) = "" '屋根:部材2
			DataTable(52, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):部材中央
			DataTable(53, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):部材中央
			DataTable(54, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):部材中央
			DataTable(55, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):部材中央
			DataTable(56, CInt(TargetRec1)) = "" '屋根:部材1:方向:部材中央
			DataTable(57, CInt(TargetRec1)) = "" '屋根:部材2:方向:部材中央
			DataTable(58, CInt(TargetRec1)) = "" '屋根:コメント:部材中央
			DataTable(59, CInt(TargetRec1)) = "" '屋根:画像:部材中央
			DataTable(60, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):出隅
			DataTable(61, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):出隅
			DataTable(62, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):出隅
			DataTable(63, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):出隅
			DataTable(64, CInt(TargetRec1)) = "" '屋根:部材1:方向:出隅
			DataTable(65, CInt(TargetRec1)) = "" '屋根:部材2:方向:出隅
			DataTable(66, CInt(TargetRec1)) = "" '屋根:部材2:方向:出隅
			DataTable(67, CInt(TargetRec1)) = "" '屋根:コメント:出隅
			DataTable(68, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):入隅
			DataTable(69, CInt(TargetRec1)) = - 1 '屋根:部材1:長さ(尺目):入隅
			DataTable(70, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):入隅
			DataTable(71, CInt(TargetRec1)) = "" '屋根:部材1:長さ(ミリ):入隅
			DataTable(72, CInt(TargetRec1)) = "" '屋根:部材1:方向:入隅
			DataTable(73, CInt(TargetRec1)) = "" '屋根:部材2:方向:入隅
			DataTable(74, CInt(TargetRec1)) = "" '屋根:部材2:方向:入隅
			DataTable(75, CInt(TargetRec1)) = "" '屋根:コメント:入隅
			DataTable(76, CInt(TargetRec1)) = - 1 '屋根(下地):部材1:長さ(尺目):部材中央
			DataTable(77, CInt(TargetRec1)) = - 1 '屋根(下地):部材2:長さ(尺目):部材中央
			DataTable(78, CInt(TargetRec1)) = "" '屋根(下地):部材1:長さ(ミリ):部材中央
			DataTable(79, CInt(TargetRec1)) = "" '屋根(下地):部材2:長さ(ミリ):部材中央
			DataTable(80, CInt(TargetRec1)) = "" '屋根(下地):部材1:方向:部材中央
			DataTable(81, CInt(TargetRec1)) = "" '屋根(下地):部材2:方向:部材中央
			DataTable(82, CInt(TargetRec1)) = "" '屋根(下地):コメント:部材中央
			DataTable(83, CInt(TargetRec1)) = "" '屋根(下地):画像:部材中央
			DataTable(84, CInt(TargetRec1)) = - 1 '屋根(下地):部材1:長さ(尺目):出隅
			DataTable(85, CInt(TargetRec1)) = - 1 '屋根(下地):部材2:長さ(尺目):出隅
			DataTable(86, CInt(TargetRec1)) = "" '屋根(下地):部材1:長さ(ミリ):出隅
			DataTable(87, CInt(TargetRec1)) = "" '屋根(下地):部材2:長さ(ミリ):出隅
			DataTable(88, CInt(TargetRec1)) = "" '屋根(下地):部材1:方向:出隅
			DataTable(89, CInt(TargetRec1)) = "" '屋根(下地):部材2:方向:出隅
			DataTable(90, CInt(TargetRec1)) = "" '屋根(下地):得分要素3:出隅
			DataTable(91, CInt(TargetRec1)) = "" '屋根(下地):コメント:出隅
			DataTable(92, CInt(TargetRec1)) = - 1 '屋根(下地):部材1:長さ(尺目):入隅
			DataTable(93, CInt(TargetRec1)) = - 1 '屋根(下地):部材2:長さ(尺目):入隅
			DataTable(94, CInt(TargetRec1)) = "" '屋根(下地):部材1:長さ(ミリ):入隅
			DataTable(95, CInt(TargetRec1)) = "" '屋根(下地):部材2:長さ(ミリ):入隅
			DataTable(96, CInt(TargetRec1)) = "" '屋根(下地):部材1:方向:入隅
			DataTable(97, CInt(TargetRec1)) = "" '屋根(下地):部材2:方向:入隅
			DataTable(98, CInt(TargetRec1)) = "" '屋根(下地):得分要素3:入隅
			DataTable(99, CInt(TargetRec1)) = "" '屋根(下地):コメント:入隅
			DataTable(100, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材1:長さ(尺目):部材中央
			DataTable(101, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材2:長さ(尺目):部材中央
			DataTable(102, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:長さ(ミリ):部材中央
			DataTable(103, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:長さ(ミリ):部材中央
			DataTable(104, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:方向:部材中央
			DataTable(105, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:方向:部材中央
			DataTable(106, CInt(TargetRec1)) = "" '屋根(特記仕様):得分要素3:部材中央
			DataTable(107, CInt(TargetRec1)) = "" '屋根(特記仕様):コメント:部材中央
			DataTable(108, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材1:長さ(尺目):出隅
			DataTable(109, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材2:長さ(尺目):出隅
			DataTable(110, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:長さ(ミリ):出隅
			DataTable(111, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:長さ(ミリ):出隅
			DataTable(112, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:方向:出隅
			DataTable(113, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:方向:出隅
			DataTable(114, CInt(TargetRec1)) = "" '屋根(特記仕様):得分要素3:出隅
			DataTable(115, CInt(TargetRec1)) = "" '屋根(特記仕様):コメント:出隅
			DataTable(116, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材1:長さ(尺目):入隅
			DataTable(117, CInt(TargetRec1)) = - 1 '屋根(特記仕様):部材2:長さ(尺目):入隅
			DataTable(118, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:長さ(ミリ):入隅
			DataTable(119, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:長さ(ミリ):入隅
			DataTable(120, CInt(TargetRec1)) = "" '屋根(特記仕様):部材1:方向:入隅
			DataTable(121, CInt(TargetRec1)) = "" '屋根(特記仕様):部材2:方向:入隅
			DataTable(122, CInt(TargetRec1)) = "" '屋根(特記仕様):得分要素3:入隅
			DataTable(123, CInt(TargetRec1)) = "" '屋根(特記仕様):コメント:入隅
			DataTable(124, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材1:長さ(尺目):部材中央
			DataTable(125, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材2:長さ(尺目):部材中央
			DataTable(126, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:長さ(ミリ):部材中央
			DataTable(127, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:長さ(ミリ):部材中央
			DataTable(128, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:方向:部材中央
			DataTable(129, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:方向:部材中央
			DataTable(130, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):得分要素3:部材中央
			DataTable(131, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):コメント:部材中央
			DataTable(132, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材1:長さ(尺目):出隅
			DataTable(133, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材2:長さ(尺目):出隅
			DataTable(134, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:長さ(ミリ):出隅
			DataTable(135, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:長さ(ミリ):出隅
			DataTable(136, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:方向:出隅
			DataTable(137, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:方向:出隅
			DataTable(138, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):得分要素3:出隅
			DataTable(139, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):コメント:出隅
			DataTable(140, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材1:長さ(尺目):入隅
			DataTable(141, CInt(TargetRec1)) = - 1 '屋根(下地(特記仕様)):部材2:長さ(尺目):入隅
			DataTable(142, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:長さ(ミリ):入隅
			DataTable(143, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:長さ(ミリ):入隅
			DataTable(144, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材1:方向:入隅
			DataTable(145, CInt(TargetRec1)) = "" '屋根(下地(特記仕様)):部材2:方向:入隅
			
			'この部位のデータセットは添字が異なるのでSubを使わない
			YaneHeki1(Rec) = ""
			YaneHeki2(Rec) = ""
			YaneHeki3(Rec) = ""
			YaneHeki4(Rec) = ""
			YaneHeki5(Rec) = ""
			YaneHeki6(Rec) = ""
			YaneHeki7(Rec) = ""
			YaneHeki8(Rec) = ""
			YaneHeki9(Rec) = ""
			YaneHeki10(Rec) = ""
			YaneHeki11(Rec) = ""
			YaneHeki12(Rec) = ""
			' The twelve YaneKage entries at Rec are emptied the same way as the YaneHeki entries
			' above; neither set is indexed by TargetRec1, so only the record at Rec is affected.
			YaneKage1(Rec) = ""
			YaneKage2(Rec) = ""
			YaneKage3(Rec) = ""
			YaneKage4(Rec) = ""
			YaneKage5(Rec) = ""
			YaneKage6(Rec) = ""
			YaneKage7(Rec) = ""
			YaneKage8(Rec) = ""
			YaneKage9(Rec) = ""
			YaneKage10(Rec) = ""
			YaneKage11(Rec) = ""
			YaneKage12(Rec) = ""
			
			'屋根下地の設置数消す
			DataTable(1086, CInt(TargetRec1)) = ""
			
			' Resets every row's controls: text boxes become empty and combos get SelectedIndex
			' -1, which leaves no item selected. This runs after DataTable is cleared and before
			' Close, so the form's own controls no longer show the discarded values.
			For b = 0 To 11
				txt1(b).Text = ""
				cboHekitai(b).SelectedIndex = -1
				cboKage(b).SelectedIndex = -1
				txt5(b).Text = ""
				txt6(b).Text = ""
				txt7(b).Text = ""
				txt8(b).Text = ""
			Next b
			' Text1 is cleared last among the controls. With it and all rows empty, the loop at
			' the top would now take the close-at-once path.
			Text1.Text = ""
			' Close is called partway through the handler. The lines after it still run, and they
			' touch only frmKakuData and DataTable, not this form's controls.
			Close()
			
			frmKakuData.Show()
			' These two steps run only on the Yes path, not when the form was already empty:
			' lblOK(0) on frmKakuData is hidden and field 1066 of the record is set to the string
			' "0".
			frmKakuData.lblOK(0).Visible = False
			DataTable(1066, CInt(TargetRec1)) = "0"
		Else
			' Choosing No leaves DataTable, the arrays, the controls and frmKakuData unchanged and
			' keeps this form open.
			Exit Sub
		End If
		
		'パーツを見せる
		frmKakuData.PBoxGaiheki.Visible = True
		' Same marker reset as in Command1_Click and the empty-form path above; here it runs only
		' after a Yes.
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'すべてのパーツを見せない
		frmKakuData.PBoxYane.Visible = False
		frmKakuData.PBoxUsuigaiheki.Visible = False
		frmKakuData.PBoxKaikobu.Visible = False
		frmKakuData.PBoxTenjyo.Visible = False
		frmKakuData.PBoxYuka.Visible = False
		frmKakuData.PBoxDoma.Visible = False
		frmKakuData.PBoxMajikiri.Visible = False
		frmKakuData.PBoxUsuimajikiri.Visible = False
		frmKakuData.PBoxSukima1.Visible = False
		frmKakuData.PBoxSukima2.Visible = False
		frmKakuData.PBoxShomei.Visible = False
		frmKakuData.PBoxJintai.Visible = False
		frmKakuData.PBoxKiki.Visible = False
		frmKakuData.PBoxGaiki.Visible = False
		
		' As in the other copies, PBoxYaneSumi is set True a second time and stays visible.
		frmKakuData.PBoxYaneSumi.Visible = True
		
		'既存建物を調査していることを知らせる
		frmKakuData.PBoxGaihekiSumi.Visible = False
		' All other Sumi markers end hidden, matching the other two copies of this block.
		frmKakuData.PBoxUsuigaihekiSumi.Visible = False
		frmKakuData.PBoxKaikobuSumi.Visible = False
		frmKakuData.PBoxTenjyoSumi.Visible = False
		frmKakuData.PBoxYukaSumi.Visible = False
		frmKakuData.PBoxDomaSumi.Visible = False
		frmKakuData.PBoxMajikiriSumi.Visible = False
		frmKakuData.PBoxUsuimajikiriSumi.Visible = False
		frmKakuData.PBoxSukima1Sumi.Visible = False
		frmKakuData.PBoxSukima2Sumi.Visible = False
		frmKakuData.PBoxShomeiSumi.Visible = False
		frmKakuData.PBoxJintaiSumi.Visible = False
		frmKakuData.PBoxKikiSumi.Visible = False
		frmKakuData.PBoxGaikiSumi.Visible = False
		frmKakuData.PBoxSukima3Sumi.Visible = False
		
	End Sub
End Class
