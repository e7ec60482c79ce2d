' Two button handlers for the wall data entry form, and both end by setting the panels on the
' shared frmKakuData screen so that only PBoxUsuigaiheki is shown and the PBoxYaneSumi and
' PBoxGaihekiSumi markers are on. Command1 reads the count typed in Text1 and calls the matching
' one of Tyui1 to Tyui12. Command2 discards the entered data. After one yes/no prompt it blanks
' the wall slots of record TargetRec1 in the shared DataTable, the GHeki and Gkage arrays at Rec,
' and the twelve input rows, then returns to frmKakuData. Both handlers set the shared SumiKakunin
' flag to 1 before anything else.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmGaiheki
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナ で生成されたコード "
#End Region 

	''' <summary>
	''' The only check is that Text1 is not empty. Any other text reaches the Select below, and the
	''' panel switch on frmKakuData runs whether or not a Tyui routine was called.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' This is set before the empty check, so the flag is 1 even when only the warning box is
		' shown.
		SumiKakunin = 1
		
		If Text1.Text = "" Then
			MsgBox("データの数を入力してください。",MsgBoxStyle.Exclamation+MsgBoxStyle.OkOnly,"LESCOM")
		Else
			' Val reads the leading number ("3abc" gives 3), and Math.Round rounds to even (2.5 gives
			' 2, 2.6 gives 3). A value of 0 or above 12 calls no Tyui routine, but the markers
			' below are still updated.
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
			
			' Of the fifteen section panels on frmKakuData, only PBoxUsuigaiheki is left visible;
			' each of the others is hidden explicitly, whatever its state was before.
			My.Forms.frmKakuData.PBoxGaiheki.Visible = False 
			My.Forms.frmKakuData.PBoxYane.Visible = False 
			My.Forms.frmKakuData.PBoxUsuigaiheki.Visible = True 
			My.Forms.frmKakuData.PBoxKaikobu.Visible = False 
			My.Forms.frmKakuData.PBoxTenjyo.Visible = False 
			My.Forms.frmKakuData.PBoxYuka.Visible = False 
			My.Forms.frmKakuData.PBoxDoma.Visible = False 
			My.Forms.frmKakuData.PBoxMajikiri.Visible = False 
			My.Forms.frmKakuData.PBoxUsuimajikiri.Visible = False 
			My.Forms.frmKakuData.PBoxSukima1.Visible = False 
			My.Forms.frmKakuData.PBoxSukima2.Visible = False 
			My.Forms.frmKakuData.PBoxShomei.Visible = False 
			My.Forms.frmKakuData.PBoxJintai.Visible = False 
			My.Forms.frmKakuData.PBoxKiki.Visible = False 
			My.Forms.frmKakuData.PBoxGaiki.Visible = False 
			
			' Of the sixteen Sumi markers, only the Yane and Gaiheki ones are turned on, and every
			' other marker is hidden, including any that were visible before.
			My.Forms.frmKakuData.PBoxYaneSumi.Visible = True 
			My.Forms.frmKakuData.PBoxGaihekiSumi.Visible = True 
			My.Forms.frmKakuData.PBoxUsuigaihekiSumi.Visible = False 
			My.Forms.frmKakuData.PBoxKaikobuSumi.Visible = False 
			My.Forms.frmKakuData.PBoxTenjyoSumi.Visible = False 
			My.Forms.frmKakuData.PBoxYukaSumi.Visible = False 
			My.Forms.frmKakuData.PBoxDomaSumi.Visible = False 
			My.Forms.frmKakuData.PBoxMajikiriSumi.Visible = False 
			My.Forms.frmKakuData.PBoxUsuimajikiriSumi.Visible = False 
			My.Forms.frmKakuData.PBoxSukima1Sumi.Visible = False 
			My.Forms.frmKakuData.PBoxSukima2Sumi.Visible = False 
			My.Forms.frmKakuData.PBoxShomeiSumi.Visible = False 
			My.Forms.frmKakuData.PBoxJintaiSumi.Visible = False 
			My.Forms.frmKakuData.PBoxKikiSumi.Visible = False 
			My.Forms.frmKakuData.PBoxGaikiSumi.Visible = False 
			My.Forms.frmKakuData.PBoxSukima3Sumi.Visible = False 
		End If
	End Sub

	''' <summary>
	''' The handler asks at most once before discarding, and only when one of the twelve rows or
	''' Text1 holds something. Answering No leaves the data, the controls and the frmKakuData panels
	''' unchanged.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		SumiKakunin = 1

		Dim i As Short
		Dim j As Short
        Dim OK As Object
        Dim KOSU As Object
        Dim MB1 As Object
        Dim MB2 As Object

        MB1 = "今入力中のスペースの外壁データが失われます。よろしいですか？"
        KOSU = 276 'ワーニング・はい・いいえボタン
        MB2 = "警告"

        ' Text1 is part of every row's test, so a non-empty Text1 brings up the prompt at i = 0.
        ' The prompt cannot repeat, because Yes leaves through Exit For and No through Exit Sub.
        For i = 0 To 11
            If txt1(i).Text <> "" Or cboHekitai(i).Text <> "" Or cboKage(i).Text <> "" Or txt5(i).Text <> "" Or txt6(i).Text <> "" Or txt7(i).Text <> "" Or txt8(i).Text <> "" Or Text1.Text <> "" Then
                OK = MsgBox(MB1, KOSU, MB2)
                If OK = MsgBoxResult.Yes Then 'はいなら
                    ' Record TargetRec1 keeps the wall fields in DataTable slots 146 to 225, which
                    ' are ten blocks of eight, and in slots 1144 to 1159, which are two more
                    ' blocks, twelve blocks in all. In each block the third and fourth slots go to
                    ' -1, the same value the loop below gives the combo boxes' SelectedIndex, and
                    ' the rest go to an empty string. For example, the first block is 146 to 153,
                    ' with 148 and 149 set to -1.
                    DataTable(146, TargetRec1) = ""
                    DataTable(147, TargetRec1) = ""
                    DataTable(148, TargetRec1) = -1
                    DataTable(149, TargetRec1) = -1
                    DataTable(150, TargetRec1) = ""
                    DataTable(151, TargetRec1) = ""
                    DataTable(152, TargetRec1) = ""
                    DataTable(153, TargetRec1) = ""
                    DataTable(154, TargetRec1) = ""
                    DataTable(155, TargetRec1) = ""
                    DataTable(156, TargetRec1) = -1
                    DataTable(157, TargetRec1) = -1
                    DataTable(158, TargetRec1) = ""
                    DataTable(159, TargetRec1) = ""
                    DataTable(160, TargetRec1) = ""
                    DataTable(161, TargetRec1) = ""
                    DataTable(162, TargetRec1) = ""
                    DataTable(163, TargetRec1) = ""
                    DataTable(164, TargetRec1) = -1
                    DataTable(165, TargetRec1) = -1
                    DataTable(166, TargetRec1) = ""
                    DataTable(167, TargetRec1) = ""
                    DataTable(168, TargetRec1) = ""
                    DataTable(169, TargetRec1) = ""
                    DataTable(170, TargetRec1) = ""
                    DataTable(171, TargetRec1) = ""
                    DataTable(172, TargetRec1) = -1
                    DataTable(173, TargetRec1) = -1
                    DataTable(174, TargetRec1) = ""
                    DataTable(175, TargetRec1) = ""
                    DataTable(176, TargetRec1) = ""
                    DataTable(177, TargetRec1) = ""
                    DataTable(178, TargetRec1) = ""
                    DataTable(179, TargetRec1) = ""
                    DataTable(180, TargetRec1) = -1
                    DataTable(181, TargetRec1) = -1
                    DataTable(182, TargetRec1) = ""
                    DataTable(183, TargetRec1) = ""
                    DataTable(184, TargetRec1) = ""
                    DataTable(185, TargetRec1) = ""
                    DataTable(186, TargetRec1) = ""
                    DataTable(187, TargetRec1) = ""
                    DataTable(188, TargetRec1) = -1
                    DataTable(189, TargetRec1) = -1
                    DataTable(190, TargetRec1) = ""
                    DataTable(191, TargetRec1) = ""
                    DataTable(192, TargetRec1) = ""
                    DataTable(193, TargetRec1) = ""
                    DataTable(194, TargetRec1) = ""
                    DataTable(195, TargetRec1) = ""
                    DataTable(196, TargetRec1) = -1
                    DataTable(197, TargetRec1) = -1
                    DataTable(198, TargetRec1) = ""
                    DataTable(199, TargetRec1) = ""
                    DataTable(200, TargetRec1) = ""
                    DataTable(201, TargetRec1) = ""
                    DataTable(202, TargetRec1) = ""
                    DataTable(203, TargetRec1) = ""
                    DataTable(204, TargetRec1) = -1
                    DataTable(205, TargetRec1) = -1
                    DataTable(206, TargetRec1) = ""
                    DataTable(207, TargetRec1) = ""
                    DataTable(208, TargetRec1) = ""
                    DataTable(209, TargetRec1) = ""
                    DataTable(210, TargetRec1) = ""
                    DataTable(211, TargetRec1) = ""
                    DataTable(212, TargetRec1) = -1
                    DataTable(213, TargetRec1) = -1
                    DataTable(214, TargetRec1) = ""
                    DataTable(215, TargetRec1) = ""
                    DataTable(216, TargetRec1) = ""
                    DataTable(217, TargetRec1) = ""
                    DataTable(218, TargetRec1) = ""
                    DataTable(219, TargetRec1) = ""
                    DataTable(220, TargetRec1) = -1
                    DataTable(221, TargetRec1) = -1
                    DataTable(222, TargetRec1) = ""
                    DataTable(223, TargetRec1) = ""
                    DataTable(224, TargetRec1) = ""
                    DataTable(225, TargetRec1) = ""


                    ' The last two eight-slot blocks sit apart from the first ten, so clearing
                    ' only 146 to 225 would leave two blocks of the record filled.
                    DataTable(1144, TargetRec1) = ""
                    DataTable(1145, TargetRec1) = ""
                    DataTable(1146, TargetRec1) = -1
                    DataTable(1147, TargetRec1) = -1
                    DataTable(1148, TargetRec1) = ""
                    DataTable(1149, TargetRec1) = ""
                    DataTable(1150, TargetRec1) = ""
                    DataTable(1151, TargetRec1) = ""
                    DataTable(1152, TargetRec1) = ""
                    DataTable(1153, TargetRec1) = ""
                    DataTable(1154, TargetRec1) = -1
                    DataTable(1155, TargetRec1) = -1
                    DataTable(1156, TargetRec1) = ""
                    DataTable(1157, TargetRec1) = ""
                    DataTable(1158, TargetRec1) = ""
                    DataTable(1159, TargetRec1) = ""

					' These arrays are indexed by Rec, while the DataTable writes above use
					' TargetRec1. All twelve GHeki and all twelve Gkage entries are blanked.
					GHeki1(Rec) = ""
					GHeki2(Rec) = ""
					GHeki3(Rec) = ""
					GHeki4(Rec) = ""
					GHeki5(Rec) = ""
					GHeki6(Rec) = ""
					GHeki7(Rec) = ""
					GHeki8(Rec) = ""
					GHeki9(Rec) = ""
					GHeki10(Rec) = ""
					GHeki11(Rec) = ""
					GHeki12(Rec) = ""
					Gkage1(Rec) = ""
					Gkage2(Rec) = ""
					Gkage3(Rec) = ""
					Gkage4(Rec) = ""
					Gkage5(Rec) = ""
					Gkage6(Rec) = ""
					Gkage7(Rec) = ""
					Gkage8(Rec) = ""
					Gkage9(Rec) = ""
					Gkage10(Rec) = ""
					Gkage11(Rec) = ""
					Gkage12(Rec) = ""

                    DataTable(1087, TargetRec1) = ""

                    ' SelectedIndex -1 leaves each combo box with no item chosen, which also
                    ' empties its shown text.
                    For j = 0 To 11
                        txt1(j).Text = ""
                        cboHekitai(j).SelectedIndex = -1
                        cboKage(j).SelectedIndex = -1
                        txt5(j).Text = ""
                        txt6(j).Text = ""
                        txt7(j).Text = ""
                        txt8(j).Text = ""
                    Next
                    Text1.Text = ""
                    ' Me.Close does not end this handler. Showing frmKakuData, hiding lblOK(1),
                    ' writing "0" to slot 1067, and the panel changes after the loop all still
                    ' run.
                    Me.Close()
                    My.Forms.frmKakuData.Show()
                    My.Forms.frmKakuData.lblOK(1).Visible = False
                    DataTable(1067, TargetRec1) = "0"
                ElseIf OK = MsgBoxResult.No Then 'いいえなら
                    Exit Sub
                End If
                ' This is reached after Yes. Leaving the loop here keeps i at 11 or below, so the
                ' close-and-show block below is skipped, and the form is closed and frmKakuData
                ' shown only once.
                Exit For
            End If
        Next

        ' i reaches 12 only when the loop passed every row without finding data. In that case
        ' nothing was cleared, and the form simply closes back to frmKakuData.
        If i > 11 Then
            Me.Close()
            My.Forms.frmKakuData.Show()
        End If

        ' This is reached after Yes or when no data was found, but not after No. It applies the
        ' same panel and marker settings as Command1.
        My.Forms.frmKakuData.PBoxGaiheki.Visible = False
        My.Forms.frmKakuData.PBoxYane.Visible = False
        My.Forms.frmKakuData.PBoxUsuigaiheki.Visible = True
        My.Forms.frmKakuData.PBoxKaikobu.Visible = False
        My.Forms.frmKakuData.PBoxTenjyo.Visible = False
        My.Forms.frmKakuData.PBoxYuka.Visible = False
        My.Forms.frmKakuData.PBoxDoma.Visible = False
        My.Forms.frmKakuData.PBoxMajikiri.Visible = False
        My.Forms.frmKakuData.PBoxUsuimajikiri.Visible = False
        My.Forms.frmKakuData.PBoxSukima1.Visible = False
        My.Forms.frmKakuData.PBoxSukima2.Visible = False
        My.Forms.frmKakuData.PBoxShomei.Visible = False
        My.Forms.frmKakuData.PBoxJintai.Visible = False
        My.Forms.frmKakuData.PBoxKiki.Visible = False
        My.Forms.frmKakuData.PBoxGaiki.Visible = False

        My.Forms.frmKakuData.PBoxYaneSumi.Visible = True
        My.Forms.frmKakuData.PBoxGaihekiSumi.Visible = True
        My.Forms.frmKakuData.PBoxUsuigaihekiSumi.Visible = False
        My.Forms.frmKakuData.PBoxKaikobuSumi.Visible = False
        My.Forms.frmKakuData.PBoxTenjyoSumi.Visible = False
        My.Forms.frmKakuData.PBoxYukaSumi.Visible = False
        My.Forms.frmKakuData.PBoxDomaSumi.Visible = False
        My.Forms.frmKakuData.PBoxMajikiriSumi.Visible = False
        My.Forms.frmKakuData.PBoxUsuimajikiriSumi.Visible = False
        My.Forms.frmKakuData.PBoxSukima1Sumi.Visible = False
        My.Forms.frmKakuData.PBoxSukima2Sumi.Visible = False
        My.Forms.frmKakuData.PBoxShomeiSumi.Visible = False
        My.Forms.frmKakuData.PBoxJintaiSumi.Visible = False
        My.Forms.frmKakuData.PBoxKikiSumi.Visible = False
        My.Forms.frmKakuData.PBoxGaikiSumi.Visible = False
        My.Forms.frmKakuData.PBoxSukima3Sumi.Visible = False

	End Sub

End Class
