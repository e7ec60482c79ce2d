' Steps the form back one record when cmdRew is clicked, where each record holds a wall name, a
' type, a layer count, an inner heat transfer value and up to eight layers of four fields. The
' record on screen is TargetRec of maxrec. Its stored values live in column TargetRec of the PSD
' array and in HType and Netudentatu, all kept outside this method. The handler takes one of three
' paths: a never-stored record is dropped (after a confirmation if anything was typed) and the
' previous one is loaded; an edited record is validated and stored in place without moving; an
' unchanged record simply steps back. Each move lowers TargetRec and Record together, reloads
' through Complete, GetData and Remake2, and refreshes the counter label.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' The three paths are chosen by comparing the form against the stored record, not by any flag,
	''' so any difference in a single field sends the click down the save path instead of moving.
	''' </summary>
	Private Sub cmdRew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRew.Click
		' MB, MBT, MBM and MBA hold the prompt, style, title and answer of the discard
		' confirmation; they are late-bound Objects because Option Strict is off.
		Dim MB As Object
		Dim MBM As Object
		Dim MBT As Object
		Dim MBA As Object
		' SU indexes the eight layer rows 0 to 7 of the txtSouname, txtAtusa, txtNetuyoryo and
		' txtNetudendo control arrays.
		Dim SU As Short
		
		' The prompt warns that the new data being typed will be lost and asks whether to
		' continue.
		MB = "今入力中の新規部材データが失われます。よろしいですか？"
		' 20 is 16 + 4, the critical icon combined with Yes and No buttons, which is why the
		' answer is later tested against MsgBoxResult.Yes.
		MBT = 20
		MBM = "LESCOM"
		
		' On the first record there is nothing to step back to, so the click is ignored; edits
		' made on record 1 are neither checked nor saved by this handler.
		If TargetRec = 1 Then Exit Sub
        'UPGRADE_WARNING: 配列の場合は、IsNothing は期待するとおりに動作しません。 のヘルプをクリックしてください
        If IsNothing(PSD(1, TargetRec)) _
        And IsNothing(PSD(2, TargetRec)) _
        And IsNothing(PSD(3, TargetRec)) _
        And IsNothing(PSD(4, TargetRec)) _
        And IsNothing(PSD(5, TargetRec)) _
        And IsNothing(PSD(6, TargetRec)) _
        And IsNothing(PSD(7, TargetRec)) _
        And IsNothing(PSD(8, TargetRec)) _
        And IsNothing(PSD(9, TargetRec)) _
        And IsNothing(PSD(10, TargetRec)) _
        And IsNothing(PSD(11, TargetRec)) _
        And IsNothing(PSD(12, TargetRec)) _
        And IsNothing(PSD(13, TargetRec)) _
        And IsNothing(PSD(14, TargetRec)) _
        And IsNothing(PSD(15, TargetRec)) _
        And IsNothing(PSD(16, TargetRec)) _
        And IsNothing(PSD(17, TargetRec)) _
        And IsNothing(PSD(18, TargetRec)) _
        And IsNothing(PSD(19, TargetRec)) _
        And IsNothing(PSD(20, TargetRec)) _
        And IsNothing(PSD(21, TargetRec)) _
        And IsNothing(PSD(22, TargetRec)) _
        And IsNothing(PSD(23, TargetRec)) _
        And IsNothing(PSD(24, TargetRec)) _
        And IsNothing(PSD(25, TargetRec)) _
        And IsNothing(PSD(26, TargetRec)) _
        And IsNothing(PSD(27, TargetRec)) _
        And IsNothing(PSD(28, TargetRec)) _
        And IsNothing(PSD(29, TargetRec)) _
        And IsNothing(PSD(30, TargetRec)) _
        And IsNothing(PSD(31, TargetRec)) _
        And IsNothing(PSD(32, TargetRec)) _
        And IsNothing(PSD(33, TargetRec)) _
        And IsNothing(PSD(34, TargetRec)) _
        Then
            
            ' Reached only when all 34 PSD slots of this record are empty, meaning it was never
            ' stored. Slot 1 holds the layer count, slot 2 the wall name, and each layer n from 0
            ' to 7 uses slots 3+4n to 6+4n for txtSouname, txtAtusa, txtNetuyoryo and
            ' txtNetudendo; layer 2, for example, uses slots 11 to 14.
            For SU = 0 To 7
                
                ' txtHekitai, cboType and txtSosu do not depend on SU, so they are tested on every
                ' pass; the first pass that finds any text shows the prompt and ends the method,
                ' so the user is asked at most once.
                If txtHekitai.Text <> "" _
                Or cboType.Text <> "" _
                Or txtSouname(SU).Text <> "" _
                Or txtAtusa(SU).Text <> "" _
                Or txtNetuyoryo(SU).Text <> "" _
                Or txtNetudendo(SU).Text <> "" _
                Or txtSosu.Text <> "" Then
                    
                    ' Only Yes discards the record; No leaves both the record and the typed text
                    ' untouched.
                    MBA = MsgBox(MB, MBT, MBM)
                    If MBA = MsgBoxResult.Yes Then 
                        ' The entries of the abandoned record in the type, name and layer arrays
                        ' are cleared at index Record before the index moves, so no partial values
                        ' remain there.
                        HType(Record) = Nothing
                        HTypeIndex(Record) = Nothing
                        Cname(Record) = Nothing
                        Cnameindex(Record) = Nothing
                        
                        CAtusa(Record) = Nothing
                        CNetuyoryo(Record) = Nothing
                        CNetuden(Record) = Nothing
                    
                        ' TargetRec and Record are lowered together before the reload calls, so
                        ' any of them that read Record see the previous record.
                        TargetRec = TargetRec - 1
                        Record = TargetRec
                        
                        Complete()
                        GetData()
                        Remake2()
                        ' cmdSansyo is shown only for a record whose HTypeIndex is 2 and hidden
                        ' for every other value.
                        If HTypeIndex(Record) = 2 Then
                            cmdSansyo.Visible = True
                        Else
                            cmdSansyo.Visible = False
                        End If
                        
                        ' Str puts a leading space before a positive number, which Trim removes;
                        ' moving back from record 4 of 7 shows 3/7.
                        lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
                    Else
                        Exit Sub
                    End If
                    
                    
                    ' Exits after the first non-empty field whatever the answer, so the silent
                    ' move below is never reached once any text has been found.
                    Exit Sub
                End If
            Next SU
            
            ' No field held any text, so the empty new record is dropped without asking and the
            ' previous record is loaded.
            TargetRec = TargetRec - 1
            Record = TargetRec
            Complete()
            GetData()
            Remake2()
            
            If HTypeIndex(Record) = 2 Then
                cmdSansyo.Visible = True
            Else
                cmdSansyo.Visible = False
            End If
            
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
        ElseIf txtSosu.Text <> PSD(1, TargetRec) _
            Or txtHekitai.Text <> PSD(2, TargetRec) _
            Or txtSouname(0).Text <> PSD(3, TargetRec) _
            Or txtAtusa(0).Text <> PSD(4, TargetRec) _
            Or txtNetuyoryo(0).Text <> PSD(5, TargetRec) _
            Or txtNetudendo(0).Text <> PSD(6, TargetRec) _
            Or txtSouname(1).Text <> PSD(7, TargetRec) _
            Or txtAtusa(1).Text <> PSD(8, TargetRec) _
            Or txtNetuyoryo(1).Text <> PSD(9, TargetRec) _
            Or txtNetudendo(1).Text <> PSD(10, TargetRec) _
            Or txtSouname(2).Text <> PSD(11, TargetRec) _
            Or txtAtusa(2).Text <> PSD(12, TargetRec) _
            Or txtNetuyoryo(2).Text <> PSD(13, TargetRec) _
            Or txtNetudendo(2).Text <> PSD(14, TargetRec) _
            Or txtSouname(3).Text <> PSD(15, TargetRec) _
            Or txtAtusa(3).Text <> PSD(16, TargetRec) _
            Or txtNetuyoryo(3).Text <> PSD(17, TargetRec) _
            Or txtNetudendo(3).Text <> PSD(18, TargetRec) _
            Or txtSouname(4).Text <> PSD(19, TargetRec) _
            Or txtAtusa(4).Text <> PSD(20, TargetRec) _
            Or txtNetuyoryo(4).Text <> PSD(21, TargetRec) _
            Or txtNetudendo(4).Text <> PSD(22, TargetRec) _
            Or txtSouname(5).Text <> PSD(23, TargetRec) _
            Or txtAtusa(5).Text <> PSD(24, TargetRec) _
            Or txtNetuyoryo(5).Text <> PSD(25, TargetRec) _
            Or txtNetudendo(5).Text <> PSD(26, TargetRec) _
            Or txtSouname(6).Text <> PSD(27, TargetRec) _
            Or txtAtusa(6).Text <> PSD(28, TargetRec) _
            Or txtNetuyoryo(6).Text <> PSD(29, TargetRec) _
            Or txtNetudendo(6).Text <> PSD(30, TargetRec) _
            Or txtSouname(7).Text <> PSD(31, TargetRec) _
            Or txtAtusa(7).Text <> PSD(32, TargetRec) _
            Or txtNetuyoryo(7).Text <> PSD(33, TargetRec) _
            Or txtNetudendo(7).Text <> PSD(34, TargetRec) _
            Or cboType.Text <> HType(TargetRec) _
            Or txtNetudentatu.Text <> Netudentatu(TargetRec) Then
            ' Reached when the record is stored but at least one on-screen value differs from PSD,
            ' HType or Netudentatu. The message says the record was changed, or left deleted, and
            ' asks the user to register it; the checks below then validate the form and store it
            ' in place rather than moving back.
            MsgBox(TargetRec & "番目に登録した部材データが変更されています。" & vbCrLf & _
            "登録ボタンを押してください。" & vbCrLf & _
            "あるいはデータを削除したままです。データを入力して登録ボタンを押してください。", MsgBoxStyle.Critical, "LESCOM")
            ' The wall name and the type are required; on failure txtSosu is cleared as well, so
            ' the next attempt must enter the layer count again.
            If txtHekitai.Text = "" Then
                MsgBox("壁体名称を入力してください", MsgBoxStyle.Critical, "LESCOM")
                txtSosu.Text = ""
                
                Exit Sub
            End If
            If cboType.Text = "" Then
                MsgBox("壁体のタイプを選択してください。", MsgBoxStyle.Critical, "LESCOM")
                txtSosu.Text = ""
                
                Exit Sub
            End If
            ' The layer count and txtNetudentatu only need to be non-empty here; whether the count
            ' is a usable number is decided in the Select Case below.
            If txtSosu.Text = "" Then
                MsgBox("層数を入力してください。", MsgBoxStyle.Critical, "LESCOM")
                Exit Sub
            End If
            If txtNetudentatu.Text = "" Then
                MsgBox("内側熱伝達率を入力してください。", MsgBoxStyle.Critical, "LESCOM")
                Exit Sub
            End If
            
            Dim SU2 As Short
            ' Every filled txtNetudendo must exceed 0.0001: 0.00005, and any text that Val reads
            ' as 0, is rejected and that box is cleared. Empty boxes pass this loop, because layer
            ' completeness is checked afterwards.
            For SU = 0 To 7
                If txtNetudendo(SU).Text <> "" Then
                    If Val(txtNetudendo(SU).Text) <= 0.0001 Then
                        MsgBox("層" & SU + 1 & "の熱伝導率が、０．０００１以下です。" & vbCrLf & _
                            "０．０００１より大きい値を入力してください。", MsgBoxStyle.Exclamation, "LESCOM")
                        txtNetudendo(SU).Text = ""
                        Exit Sub
                    End If
                End If
            Next SU
            
            ' Val reads the leading number and the result is converted to Short, so a fraction is
            ' rounded (2.6 counts as 3) and non-numeric text gives 0, which lands in Case Else.
            SU2 = Val(txtSosu.Text)
            ' For a count n from 1 to 8, layers 0 to n-1 must have all four fields filled and
            ' layers n to 7 must be entirely empty; with n = 3, a blank txtAtusa(1) or any text in
            ' txtSouname(3) fails the check.
            Select Case SU2
                Case 1
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text <> "" _
                        Or txtAtusa(1).Text <> "" _
                        Or txtNetuyoryo(1).Text <> "" _
                        Or txtNetudendo(1).Text <> "" _
                        Or txtSouname(2).Text <> "" _
                        Or txtAtusa(2).Text <> "" _
                        Or txtNetuyoryo(2).Text <> "" _
                        Or txtNetudendo(2).Text <> "" _
                        Or txtSouname(3).Text <> "" _
                        Or txtAtusa(3).Text <> "" _
                        Or txtNetuyoryo(3).Text <> "" _
                        Or txtNetudendo(3).Text <> "" _
                        Or txtSouname(4).Text <> "" _
                        Or txtAtusa(4).Text <> "" _
                        Or txtNetuyoryo(4).Text <> "" _
                        Or txtNetudendo(4).Text <> "" _
                        Or txtSouname(5).Text <> "" _
                        Or txtAtusa(5).Text <> "" _
                        Or txtNetuyoryo(5).Text <> "" _
                        Or txtNetudendo(5).Text <> "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        ' On failure the count box is cleared and nothing is stored, so the user
                        ' must re-enter the count after fixing the layers.
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 2
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text <> "" _
                        Or txtAtusa(2).Text <> "" _
                        Or txtNetuyoryo(2).Text <> "" _
                        Or txtNetudendo(2).Text <> "" _
                        Or txtSouname(3).Text <> "" _
                        Or txtAtusa(3).Text <> "" _
                        Or txtNetuyoryo(3).Text <> "" _
                        Or txtNetudendo(3).Text <> "" _
                        Or txtSouname(4).Text <> "" _
                        Or txtAtusa(4).Text <> "" _
                        Or txtNetuyoryo(4).Text <> "" _
                        Or txtNetudendo(4).Text <> "" _
                        Or txtSouname(5).Text <> "" _
                        Or txtAtusa(5).Text <> "" _
                        Or txtNetuyoryo(5).Text <> "" _
                        Or txtNetudendo(5).Text <> "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 3
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text <> "" _
                        Or txtAtusa(3).Text <> "" _
                        Or txtNetuyoryo(3).Text <> "" _
                        Or txtNetudendo(3).Text <> "" _
                        Or txtSouname(4).Text <> "" _
                        Or txtAtusa(4).Text <> "" _
                        Or txtNetuyoryo(4).Text <> "" _
                        Or txtNetudendo(4).Text <> "" _
                        Or txtSouname(5).Text <> "" _
                        Or txtAtusa(5).Text <> "" _
                        Or txtNetuyoryo(5).Text <> "" _
                        Or txtNetudendo(5).Text <> "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 4
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text = "" _
                        Or txtAtusa(3).Text = "" _
                        Or txtNetuyoryo(3).Text = "" _
                        Or txtNetudendo(3).Text = "" _
                        Or txtSouname(4).Text <> "" _
                        Or txtAtusa(4).Text <> "" _
                        Or txtNetuyoryo(4).Text <> "" _
                        Or txtNetudendo(4).Text <> "" _
                        Or txtSouname(5).Text <> "" _
                        Or txtAtusa(5).Text <> "" _
                        Or txtNetuyoryo(5).Text <> "" _
                        Or txtNetudendo(5).Text <> "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 5
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text = "" _
                        Or txtAtusa(3).Text = "" _
                        Or txtNetuyoryo(3).Text = "" _
                        Or txtNetudendo(3).Text = "" _
                        Or txtSouname(4).Text = "" _
                        Or txtAtusa(4).Text = "" _
                        Or txtNetuyoryo(4).Text = "" _
                        Or txtNetudendo(4).Text = "" _
                        Or txtSouname(5).Text <> "" _
                        Or txtAtusa(5).Text <> "" _
                        Or txtNetuyoryo(5).Text <> "" _
                        Or txtNetudendo(5).Text <> "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 6
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text = "" _
                        Or txtAtusa(3).Text = "" _
                        Or txtNetuyoryo(3).Text = "" _
                        Or txtNetudendo(3).Text = "" _
                        Or txtSouname(4).Text = "" _
                        Or txtAtusa(4).Text = "" _
                        Or txtNetuyoryo(4).Text = "" _
                        Or txtNetudendo(4).Text = "" _
                        Or txtSouname(5).Text = "" _
                        Or txtAtusa(5).Text = "" _
                        Or txtNetuyoryo(5).Text = "" _
                        Or txtNetudendo(5).Text = "" _
                        Or txtSouname(6).Text <> "" _
                        Or txtAtusa(6).Text <> "" _
                        Or txtNetuyoryo(6).Text <> "" _
                        Or txtNetudendo(6).Text <> "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 7
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text = "" _
                        Or txtAtusa(3).Text = "" _
                        Or txtNetuyoryo(3).Text = "" _
                        Or txtNetudendo(3).Text = "" _
                        Or txtSouname(4).Text = "" _
                        Or txtAtusa(4).Text = "" _
                        Or txtNetuyoryo(4).Text = "" _
                        Or txtNetudendo(4).Text = "" _
                        Or txtSouname(5).Text = "" _
                        Or txtAtusa(5).Text = "" _
                        Or txtNetuyoryo(5).Text = "" _
                        Or txtNetudendo(5).Text = "" _
                        Or txtSouname(6).Text = "" _
                        Or txtAtusa(6).Text = "" _
                        Or txtNetuyoryo(6).Text = "" _
                        Or txtNetudendo(6).Text = "" _
                        Or txtSouname(7).Text <> "" _
                        Or txtAtusa(7).Text <> "" _
                        Or txtNetuyoryo(7).Text <> "" _
                        Or txtNetudendo(7).Text <> "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                Case 8
                    If txtSouname(0).Text = "" _
                        Or txtAtusa(0).Text = "" _
                        Or txtNetuyoryo(0).Text = "" _
                        Or txtNetudendo(0).Text = "" _
                        Or txtSouname(1).Text = "" _
                        Or txtAtusa(1).Text = "" _
                        Or txtNetuyoryo(1).Text = "" _
                        Or txtNetudendo(1).Text = "" _
                        Or txtSouname(2).Text = "" _
                        Or txtAtusa(2).Text = "" _
                        Or txtNetuyoryo(2).Text = "" _
                        Or txtNetudendo(2).Text = "" _
                        Or txtSouname(3).Text = "" _
                        Or txtAtusa(3).Text = "" _
                        Or txtNetuyoryo(3).Text = "" _
                        Or txtNetudendo(3).Text = "" _
                        Or txtSouname(4).Text = "" _
                        Or txtAtusa(4).Text = "" _
                        Or txtNetuyoryo(4).Text = "" _
                        Or txtNetudendo(4).Text = "" _
                        Or txtSouname(5).Text = "" _
                        Or txtAtusa(5).Text = "" _
                        Or txtNetuyoryo(5).Text = "" _
                        Or txtNetudendo(5).Text = "" _
                        Or txtSouname(6).Text = "" _
                        Or txtAtusa(6).Text = "" _
                        Or txtNetuyoryo(6).Text = "" _
                        Or txtNetudendo(6).Text = "" _
                        Or txtSouname(7).Text = "" _
                        Or txtAtusa(7).Text = "" _
                        Or txtNetuyoryo(7).Text = "" _
                        Or txtNetudendo(7).Text = "" _
                        Then
                        MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                        SU2 = Val("")
                        txtSosu.Text = ""
                        Exit Sub
                    End If
                ' Counts outside 1 to 8, including 0 from non-numeric text, are rejected in the
                ' same way as an incomplete layer set.
                Case Else
                    MsgBox("層数が間違っているかもしくは入力漏れがあります。", MsgBoxStyle.Critical, "LESCOM")
                    SU2 = Val("")
                    txtSosu.Text = ""
                    Exit Sub
            End Select
            ' Only a form that passed every check reaches Remake and SetData; TargetRec is not
            ' changed on this path, so the user stays on the saved record and must click again to
            ' move back.
            Remake()
            SetData()
            ' A TargetRec beyond maxrec is a record being appended, so the total grows by one;
            ' with maxrec 5 and TargetRec 6 the label becomes 6/6. Saving an existing record
            ' leaves the total and the label unchanged.
            If TargetRec > maxrec Then
                maxrec = maxrec + 1
                lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
            End If
            Remake2()
        Else
            ' Nothing differs from the stored record, so it moves back without validation or
            ' saving.
            TargetRec = TargetRec - 1
            Record = TargetRec
            Complete()
            GetData()
            Remake2()
            If HTypeIndex(Record) = 2 Then
                cmdSansyo.Visible = True
            Else
                cmdSansyo.Visible = False
            End If
            lblRec.Text = Trim(Str(TargetRec)) & "/" & Trim(Str(maxrec))
        End If
        ' Reached by every path that did not exit early, so focus returns to the layer count box
        ' after either a move or a save.
        txtSosu.Focus()
	End Sub

End Class
