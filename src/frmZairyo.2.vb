Partial Friend Class frmZairyo
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Handles Command3. It checks that a list row is chosen and a thickness is entered, then
	''' copies the chosen material's data into one layer slot on Form4 and closes this dialog. The
	''' OP flags decide which category tables are read and the SO flags decide which slot is filled;
	''' neither choice is read from this dialog's controls here.
	''' </summary>
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
		' Short holds list indexes up to 32767; a list longer than that would overflow on the
		' assignment below.
		Dim i As Short

		' SelectedIndex is zero-based and is -1 when no row is selected.
		i = List1.SelectedIndex
		' Without a selection nothing is written and the dialog stays open so the user can pick a
		' row.
		If i = -1 Then
			' The message box is modal, so the handler resumes only after it is dismissed and then
			' ends without writing anything.
			MsgBox("リストから選択してください。", MsgBoxStyle.Information, "LESCOM")
		Else
			' Only a completely empty box is rejected; spaces or non-numeric text pass this check.
			If Text2.Text = "" Then
				' Only the first failing check is reported. With no row selected the thickness box
				' is never examined, so this message can appear only after a row has been chosen.
				MsgBox("厚さ（mm）を入力してください。", MsgBoxStyle.Information, "LESCOM")
				' Focus returns to the thickness box so the user can type straight away.
				Text2.Focus()
			Else
				' The thirteen OP flags pick the material category. They are tested in order from
				' OP1 to OP13 and only the first one that is True is used. If none is True,
				' nothing is written and the dialog stays open.
				If OP1 = True Then
					' The eight SO flags pick the target layer slot: SOn fills index n-1 of each
					' control array on Form4. Again the first True flag wins, and if none is True
					' the click writes nothing and does not close the dialog.
					If SO1 = True Then
						' List row i maps to table entry i+1: the first row (i = 0) reads
						' Kinzoku5(1) and the third row (i = 2) reads Kinzoku5(3). List1 must
						' therefore list this category's materials in the same order as its
						' tables, or the wrong material is copied.
						Form4.txtSouname(0).Text = Kinzoku5(i+1)
						' The thickness written to the slot comes from Atusa, not from Text2.Text;
						' this handler only checks that Text2 is not empty.
						Form4.txtAtusa(0).Text = Atusa
						' In every category the table suffix fixes the field: 5 goes to the layer
						' name, 3 to the heat capacity, 4 to the thermal conductivity and 1 to the
						' English name. No table with suffix 2 is read here.
						Form4.txtNetuyoryo(0).Text = Kinzoku3(i+1)
						' Assigning Text replaces whatever the box held. Picking a material for a
						' slot that was already filled therefore overwrites all five of its fields
						' rather than merging with the old values.
						Form4.txtNetudendo(0).Text = Kinzoku4(i+1)
						' Every branch writes the same five fields in the same order: layer name,
						' thickness, heat capacity, thermal conductivity, English name. Any change
						' to that set of fields has to be repeated in all 104 category-and-slot
						' blocks, which is 13 categories times 8 slots.
						Form4.txtSoNameEisu(0).Text = Kinzoku1(i+1)
						' Closing comes last so that all five fields of the slot are filled before
						' the dialog goes away.
						Me.Close()
					ElseIf SO2 = True Then
						' Slot index 1 gets the same five fields from the same table entry as slot
						' index 0 above.
						Form4.txtSouname(1).Text = Kinzoku5(i+1)
						' The thickness ignores both the category and the row. Two slots filled on
						' separate clicks therefore get the same text here unless Atusa changes
						' between the clicks.
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(1).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(1).Text = Kinzoku1(i+1)
						' Form4 is reached by its name, not through a reference handed to this
						' dialog. Closing this dialog does not touch Form4's boxes, so the values
						' written above stay in place after the close.
						Me.Close()
					ElseIf SO3 = True Then
						' The literal 1 is an Integer, so i+1 is computed as Integer and the
						' addition itself cannot overflow Short. For example, with SO3 set and row
						' 0 selected, entry 1 of each Kinzoku table fills slot index 2.
						Form4.txtSouname(2).Text = Kinzoku5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(2).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(2).Text = Kinzoku1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						' Row 0 is accepted, because only -1 is rejected, and it reads entry 1.
						' Entry 0 of any table is never read by this handler, since the smallest
						' index it uses is 0 + 1.
						Form4.txtSouname(3).Text = Kinzoku5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(3).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(3).Text = Kinzoku1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						' The largest entry read equals the number of rows in List1. With 12 rows,
						' the last row (i = 11) reads Kinzoku5(12), so each table needs an entry
						' at every index from 1 up to the row count.
						Form4.txtSouname(4).Text = Kinzoku5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(4).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(4).Text = Kinzoku1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' SO6 writes index 5, the sixth slot. The five control arrays are indexed
						' together, so the boxes that share index 5 across all five arrays receive
						' one material's data on the same click.
						Form4.txtSouname(5).Text = Kinzoku5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(5).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(5).Text = Kinzoku1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						' If any lookup or write in these five lines raises an exception, the
						' fields already set keep their new text and Me.Close is never reached.
						' The slot can then be left partly updated while the dialog stays open.
						Form4.txtSouname(6).Text = Kinzoku5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(6).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(6).Text = Kinzoku1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						' Index 7 is the highest slot this handler writes.
						Form4.txtSouname(7).Text = Kinzoku5(i+1)
						' Index 7 is the eighth element, so each of the five arrays on Form4 must
						' hold at least eight boxes for this branch to run.
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Kinzoku3(i+1)
						Form4.txtNetudendo(7).Text = Kinzoku4(i+1)
						Form4.txtSoNameEisu(7).Text = Kinzoku1(i+1)
						Me.Close()
					End If
				ElseIf OP2 = True Then
					' Category 2 reads the Suna tables; List1 must have been filled from them for
					' row i to line up with entry i+1.
					If SO1 = True Then
						' Within one category the four tables are parallel. Entry k of Suna5,
						' Suna3, Suna4 and Suna1 all go into the same slot on the same click, so
						' they must describe the same material at every k.
						Form4.txtSouname(0).Text = Suna5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Suna3(i+1)
						Form4.txtNetudendo(0).Text = Suna4(i+1)
						Form4.txtSoNameEisu(0).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						' With OP2 and SO2 set and row 3 selected, Suna5(4), Suna3(4), Suna4(4)
						' and Suna1(4) fill index 1 of the name, heat capacity, conductivity and
						' English name boxes.
						Form4.txtSouname(1).Text = Suna5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Suna3(i+1)
						Form4.txtNetudendo(1).Text = Suna4(i+1)
						Form4.txtSoNameEisu(1).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Suna5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Suna3(i+1)
						Form4.txtNetudendo(2).Text = Suna4(i+1)
						Form4.txtSoNameEisu(2).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						' Each successful click fills exactly one slot and then closes. Filling
						' several slots therefore takes several clicks, each made while a
						' different SO flag is the first True one.
						Form4.txtSouname(3).Text = Suna5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Suna3(i+1)
						Form4.txtNetudendo(3).Text = Suna4(i+1)
						Form4.txtSoNameEisu(3).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Suna5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Suna3(i+1)
						Form4.txtNetudendo(4).Text = Suna4(i+1)
						Form4.txtSoNameEisu(4).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						Form4.txtSouname(5).Text = Suna5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Suna3(i+1)
						Form4.txtNetudendo(5).Text = Suna4(i+1)
						Form4.txtSoNameEisu(5).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						' With SO7 set and row 9 selected, the Suna entries at index 10 go into
						' slot index 6 of all five arrays.
						Form4.txtSouname(6).Text = Suna5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Suna3(i+1)
						Form4.txtNetudendo(6).Text = Suna4(i+1)
						Form4.txtSoNameEisu(6).Text = Suna1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Suna5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Suna3(i+1)
						Form4.txtNetudendo(7).Text = Suna4(i+1)
						Form4.txtSoNameEisu(7).Text = Suna1(i+1)
						Me.Close()
					End If
				ElseIf OP3 = True Then
					' Category 3 reads the Concrete tables, with the same i+1 offset and slot
					' mapping as the Kinzoku branch.
					If SO1 = True Then
						' Category flags are tested before slot flags. With OP3 and OP5 both True
						' and SO1 set, the Concrete tables fill slot 0 and the Wood tables are
						' never read.
						Form4.txtSouname(0).Text = Concrete5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Concrete3(i+1)
						Form4.txtNetudendo(0).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(0).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Concrete5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Concrete3(i+1)
						Form4.txtNetudendo(1).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(1).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Concrete5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Concrete3(i+1)
						Form4.txtNetudendo(2).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(2).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						' With row 1 and SO4, Concrete5(2) goes into txtSouname(3) and
						' Concrete1(2) goes into txtSoNameEisu(3), while txtAtusa(3) gets Atusa.
						Form4.txtSouname(3).Text = Concrete5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Concrete3(i+1)
						Form4.txtNetudendo(3).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(3).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Concrete5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Concrete3(i+1)
						Form4.txtNetudendo(4).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(4).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						Form4.txtSouname(5).Text = Concrete5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Concrete3(i+1)
						Form4.txtNetudendo(5).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(5).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Concrete5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Concrete3(i+1)
						Form4.txtNetudendo(6).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(6).Text = Concrete1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Concrete5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Concrete3(i+1)
						Form4.txtNetudendo(7).Text = Concrete4(i+1)
						Form4.txtSoNameEisu(7).Text = Concrete1(i+1)
						Me.Close()
					End If
				ElseIf OP4 = True Then
					' Category 4 reads the Sakan tables; the field each suffix feeds is the same
					' as in every other category.
					If SO1 = True Then
						' Sakan follows Concrete in the test order, so it is used only when OP1,
						' OP2 and OP3 are all False and OP4 is True.
						Form4.txtSouname(0).Text = Sakan5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Sakan3(i+1)
						Form4.txtNetudendo(0).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(0).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Sakan5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Sakan3(i+1)
						Form4.txtNetudendo(1).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(1).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Sakan5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Sakan3(i+1)
						Form4.txtNetudendo(2).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(2).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Sakan5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Sakan3(i+1)
						Form4.txtNetudendo(3).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(3).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Sakan5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Sakan3(i+1)
						Form4.txtNetudendo(4).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(4).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' With row 2 and SO6, Sakan5(3) goes into txtSouname(5), Sakan3(3) into
						' txtNetuyoryo(5) and Sakan4(3) into txtNetudendo(5).
						Form4.txtSouname(5).Text = Sakan5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Sakan3(i+1)
						Form4.txtNetudendo(5).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(5).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Sakan5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Sakan3(i+1)
						Form4.txtNetudendo(6).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(6).Text = Sakan1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Sakan5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Sakan3(i+1)
						Form4.txtNetudendo(7).Text = Sakan4(i+1)
						Form4.txtSoNameEisu(7).Text = Sakan1(i+1)
						Me.Close()
					End If
				ElseIf OP5 = True Then
					' Category 5 reads the Wood tables, again at entry i+1.
					If SO1 = True Then
						' Wood is reached only when OP1 to OP4 are all False. If any of them is
						' True, that category's tables are used instead, even though OP5 is also
						' True.
						Form4.txtSouname(0).Text = Wood5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Wood3(i+1)
						Form4.txtNetudendo(0).Text = Wood4(i+1)
						Form4.txtSoNameEisu(0).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Wood5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Wood3(i+1)
						Form4.txtNetudendo(1).Text = Wood4(i+1)
						Form4.txtSoNameEisu(1).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Wood5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Wood3(i+1)
						Form4.txtNetudendo(2).Text = Wood4(i+1)
						Form4.txtSoNameEisu(2).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						' With row 6 and SO4, the Wood entries at index 7 are copied into slot
						' index 3.
						Form4.txtSouname(3).Text = Wood5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Wood3(i+1)
						Form4.txtNetudendo(3).Text = Wood4(i+1)
						Form4.txtSoNameEisu(3).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Wood5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Wood3(i+1)
						Form4.txtNetudendo(4).Text = Wood4(i+1)
						Form4.txtSoNameEisu(4).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						Form4.txtSouname(5).Text = Wood5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Wood3(i+1)
						Form4.txtNetudendo(5).Text = Wood4(i+1)
						Form4.txtSoNameEisu(5).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Wood5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Wood3(i+1)
						Form4.txtNetudendo(6).Text = Wood4(i+1)
						Form4.txtSoNameEisu(6).Text = Wood1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Wood5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Wood3(i+1)
						Form4.txtNetudendo(7).Text = Wood4(i+1)
						Form4.txtSoNameEisu(7).Text = Wood1(i+1)
						Me.Close()
					End If
				ElseIf OP6 = True Then
					' Category 6 reads the Sement tables with the same slot mapping.
					If SO1 = True Then
						' Sement comes after Wood in the test order. With row 10 and SO1, entry 11
						' of each Sement table fills slot index 0.
						Form4.txtSouname(0).Text = Sement5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Sement3(i+1)
						Form4.txtNetudendo(0).Text = Sement4(i+1)
						Form4.txtSoNameEisu(0).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Sement5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Sement3(i+1)
						Form4.txtNetudendo(1).Text = Sement4(i+1)
						Form4.txtSoNameEisu(1).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Sement5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Sement3(i+1)
						Form4.txtNetudendo(2).Text = Sement4(i+1)
						Form4.txtSoNameEisu(2).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Sement5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Sement3(i+1)
						Form4.txtNetudendo(3).Text = Sement4(i+1)
						Form4.txtSoNameEisu(3).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Sement5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Sement3(i+1)
						Form4.txtNetudendo(4).Text = Sement4(i+1)
						Form4.txtSoNameEisu(4).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' SO6 is tested only after SO1 to SO5 are all False. If SO2 were also
						' True, slot index 1 would be written instead and index 5 would stay
						' unchanged.
						Form4.txtSouname(5).Text = Sement5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Sement3(i+1)
						Form4.txtNetudendo(5).Text = Sement4(i+1)
						Form4.txtSoNameEisu(5).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Sement5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Sement3(i+1)
						Form4.txtNetudendo(6).Text = Sement4(i+1)
						Form4.txtSoNameEisu(6).Text = Sement1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Sement5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Sement3(i+1)
						Form4.txtNetudendo(7).Text = Sement4(i+1)
						Form4.txtSoNameEisu(7).Text = Sement1(i+1)
						Me.Close()
					End If
				ElseIf OP7 = True Then
					' Category 7 reads the Yaki tables; List1 has to hold this category's rows for
					' the offset to match.
					If SO1 = True Then
						' Yaki is the seventh category. With OP7 True and OP1 to OP6 False, row 0
						' and SO1 copy Yaki5(1), Yaki3(1), Yaki4(1) and Yaki1(1) into index 0.
						Form4.txtSouname(0).Text = Yaki5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Yaki3(i+1)
						Form4.txtNetudendo(0).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(0).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Yaki5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Yaki3(i+1)
						Form4.txtNetudendo(1).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(1).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Yaki5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Yaki3(i+1)
						Form4.txtNetudendo(2).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(2).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Yaki5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Yaki3(i+1)
						Form4.txtNetudendo(3).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(3).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Yaki5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Yaki3(i+1)
						Form4.txtNetudendo(4).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(4).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' With row 4 and SO6, Yaki entry 5 lands in index 5, so the slot index and
						' the table index differ by one in opposite directions from their flag and
						' row numbers.
						Form4.txtSouname(5).Text = Yaki5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Yaki3(i+1)
						Form4.txtNetudendo(5).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(5).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Yaki5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Yaki3(i+1)
						Form4.txtNetudendo(6).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(6).Text = Yaki1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Yaki5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Yaki3(i+1)
						Form4.txtNetudendo(7).Text = Yaki4(i+1)
						Form4.txtSoNameEisu(7).Text = Yaki1(i+1)
						Me.Close()
					End If
				ElseIf OP8 = True Then
					' Category 8 reads the Asphalt tables, entry i+1 for list row i.
					If SO1 = True Then
						' With row 5 and SO1, Asphalt5(6) becomes the layer name in slot 0 and
						' Asphalt4(6) becomes its thermal conductivity.
						Form4.txtSouname(0).Text = Asphalt5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Asphalt3(i+1)
						Form4.txtNetudendo(0).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(0).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Asphalt5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Asphalt3(i+1)
						Form4.txtNetudendo(1).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(1).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Asphalt5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Asphalt3(i+1)
						Form4.txtNetudendo(2).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(2).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Asphalt5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Asphalt3(i+1)
						Form4.txtNetudendo(3).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(3).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Asphalt5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Asphalt3(i+1)
						Form4.txtNetudendo(4).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(4).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' Asphalt data reaches slot index 5 only when OP1 to OP7 and SO1 to SO5
						' are all False, with OP8 and SO6 True.
						Form4.txtSouname(5).Text = Asphalt5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Asphalt3(i+1)
						Form4.txtNetudendo(5).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(5).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Asphalt5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Asphalt3(i+1)
						Form4.txtNetudendo(6).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(6).Text = Asphalt1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Asphalt5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Asphalt3(i+1)
						Form4.txtNetudendo(7).Text = Asphalt4(i+1)
						Form4.txtSoNameEisu(7).Text = Asphalt1(i+1)
						Me.Close()
					End If
				ElseIf OP9 = True Then
					' Category 9 reads the SeniB tables. It is tested before OP10, so if both
					' flags were True these tables would win.
					If SO1 = True Then
						Form4.txtSouname(0).Text = SeniB5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = SeniB3(i+1)
						Form4.txtNetudendo(0).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(0).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						' With row 7 and SO2, index 1 is filled from entry 8 of the four SeniB
						' tables.
						Form4.txtSouname(1).Text = SeniB5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = SeniB3(i+1)
						Form4.txtNetudendo(1).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(1).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = SeniB5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = SeniB3(i+1)
						Form4.txtNetudendo(2).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(2).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = SeniB5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = SeniB3(i+1)
						Form4.txtNetudendo(3).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(3).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = SeniB5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = SeniB3(i+1)
						Form4.txtNetudendo(4).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(4).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						Form4.txtSouname(5).Text = SeniB5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = SeniB3(i+1)
						Form4.txtNetudendo(5).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(5).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = SeniB5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = SeniB3(i+1)
						Form4.txtNetudendo(6).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(6).Text = SeniB1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = SeniB5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = SeniB3(i+1)
						Form4.txtNetudendo(7).Text = SeniB4(i+1)
						Form4.txtSoNameEisu(7).Text = SeniB1(i+1)
						Me.Close()
					End If
				ElseIf OP10 = True Then
					' Category 10 reads the Seni tables, separate from the SeniB tables used by
					' category 9.
					If SO1 = True Then
						' The Seni and SeniB tables are separate, so the same row number i can
						' copy different materials depending on whether OP9 or OP10 is the first
						' True flag.
						Form4.txtSouname(0).Text = Seni5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Seni3(i+1)
						Form4.txtNetudendo(0).Text = Seni4(i+1)
						Form4.txtSoNameEisu(0).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Seni5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Seni3(i+1)
						Form4.txtNetudendo(1).Text = Seni4(i+1)
						Form4.txtSoNameEisu(1).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Seni5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Seni3(i+1)
						Form4.txtNetudendo(2).Text = Seni4(i+1)
						Form4.txtSoNameEisu(2).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Seni5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Seni3(i+1)
						Form4.txtNetudendo(3).Text = Seni4(i+1)
						Form4.txtSoNameEisu(3).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Seni5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Seni3(i+1)
						Form4.txtNetudendo(4).Text = Seni4(i+1)
						Form4.txtSoNameEisu(4).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' With row 1 and SO6, Seni5(2) becomes the layer name in slot index 5 and
						' Seni1(2) becomes its English name.
						Form4.txtSouname(5).Text = Seni5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Seni3(i+1)
						Form4.txtNetudendo(5).Text = Seni4(i+1)
						Form4.txtSoNameEisu(5).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Seni5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Seni3(i+1)
						Form4.txtNetudendo(6).Text = Seni4(i+1)
						Form4.txtSoNameEisu(6).Text = Seni1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Seni5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Seni3(i+1)
						Form4.txtNetudendo(7).Text = Seni4(i+1)
						Form4.txtSoNameEisu(7).Text = Seni1(i+1)
						Me.Close()
					End If
				ElseIf OP11 = True Then
					' Category 11 reads the Jyusi tables with the same i+1 offset.
					If SO1 = True Then
						' Jyusi is reached only when OP1 to OP10 are all False. With row 3 and
						' SO1, entry 4 of each Jyusi table goes into slot 0.
						Form4.txtSouname(0).Text = Jyusi5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Jyusi3(i+1)
						Form4.txtNetudendo(0).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(0).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Jyusi5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Jyusi3(i+1)
						Form4.txtNetudendo(1).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(1).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Jyusi5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Jyusi3(i+1)
						Form4.txtNetudendo(2).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(2).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Jyusi5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Jyusi3(i+1)
						Form4.txtNetudendo(3).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(3).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Jyusi5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Jyusi3(i+1)
						Form4.txtNetudendo(4).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(4).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						Form4.txtSouname(5).Text = Jyusi5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Jyusi3(i+1)
						Form4.txtNetudendo(5).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(5).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Jyusi5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Jyusi3(i+1)
						Form4.txtNetudendo(6).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(6).Text = Jyusi1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						' With SO8 set, index 7 of all five arrays is written. For example, row 0
						' copies Jyusi entry 1 there.
						Form4.txtSouname(7).Text = Jyusi5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Jyusi3(i+1)
						Form4.txtNetudendo(7).Text = Jyusi4(i+1)
						Form4.txtSoNameEisu(7).Text = Jyusi1(i+1)
						Me.Close()
					End If
				ElseIf OP12 = True Then
					' Category 12 reads the Sonota tables with the same slot mapping.
					If SO1 = True Then
						' Sonota is the twelfth category. With row 8 and SO1, Sonota5(9),
						' Sonota3(9), Sonota4(9) and Sonota1(9) fill slot 0.
						Form4.txtSouname(0).Text = Sonota5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Sonota3(i+1)
						Form4.txtNetudendo(0).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(0).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Sonota5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Sonota3(i+1)
						Form4.txtNetudendo(1).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(1).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Sonota5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Sonota3(i+1)
						Form4.txtNetudendo(2).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(2).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Sonota5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Sonota3(i+1)
						Form4.txtNetudendo(3).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(3).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Sonota5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Sonota3(i+1)
						Form4.txtNetudendo(4).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(4).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' Only the slot at index 5 changes on this click. Slots 0 to 4 and 6 to 7
						' on Form4 keep whatever they already held.
						Form4.txtSouname(5).Text = Sonota5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Sonota3(i+1)
						Form4.txtNetudendo(5).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(5).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Sonota5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Sonota3(i+1)
						Form4.txtNetudendo(6).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(6).Text = Sonota1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						Form4.txtSouname(7).Text = Sonota5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Sonota3(i+1)
						Form4.txtNetudendo(7).Text = Sonota4(i+1)
						Form4.txtSoNameEisu(7).Text = Sonota1(i+1)
						Me.Close()
					End If
				ElseIf OP13 = True Then
					' Category 13 is the last one tested and reads the Tuika tables. If none of
					' OP1 to OP13 is True, the handler returns without writing or closing.
					If SO1 = True Then
						' Tuika is used only when OP1 to OP12 are all False and OP13 is True. With
						' row 2 and SO1, it reads entry 3 of each Tuika table.
						Form4.txtSouname(0).Text = Tuika5(i+1)
						Form4.txtAtusa(0).Text = Atusa
						Form4.txtNetuyoryo(0).Text = Tuika3(i+1)
						Form4.txtNetudendo(0).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(0).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO2 = True Then
						Form4.txtSouname(1).Text = Tuika5(i+1)
						Form4.txtAtusa(1).Text = Atusa
						Form4.txtNetuyoryo(1).Text = Tuika3(i+1)
						Form4.txtNetudendo(1).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(1).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO3 = True Then
						Form4.txtSouname(2).Text = Tuika5(i+1)
						Form4.txtAtusa(2).Text = Atusa
						Form4.txtNetuyoryo(2).Text = Tuika3(i+1)
						Form4.txtNetudendo(2).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(2).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO4 = True Then
						Form4.txtSouname(3).Text = Tuika5(i+1)
						Form4.txtAtusa(3).Text = Atusa
						Form4.txtNetuyoryo(3).Text = Tuika3(i+1)
						Form4.txtNetudendo(3).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(3).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO5 = True Then
						Form4.txtSouname(4).Text = Tuika5(i+1)
						Form4.txtAtusa(4).Text = Atusa
						Form4.txtNetuyoryo(4).Text = Tuika3(i+1)
						Form4.txtNetudendo(4).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(4).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO6 = True Then
						' With row 11 and SO6, Tuika entry 12 fills slot index 5, so each Tuika
						' table needs an entry at index 12 for a list of at least twelve rows.
						Form4.txtSouname(5).Text = Tuika5(i+1)
						Form4.txtAtusa(5).Text = Atusa
						Form4.txtNetuyoryo(5).Text = Tuika3(i+1)
						Form4.txtNetudendo(5).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(5).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO7 = True Then
						Form4.txtSouname(6).Text = Tuika5(i+1)
						Form4.txtAtusa(6).Text = Atusa
						Form4.txtNetuyoryo(6).Text = Tuika3(i+1)
						Form4.txtNetudendo(6).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(6).Text = Tuika1(i+1)
						Me.Close()
					ElseIf SO8 = True Then
						' With SO8 and row 4, Tuika entry 5 fills slot index 7. This is the last
						' of the 104 category-and-slot blocks this handler can write.
						Form4.txtSouname(7).Text = Tuika5(i+1)
						Form4.txtAtusa(7).Text = Atusa
						Form4.txtNetuyoryo(7).Text = Tuika3(i+1)
						Form4.txtNetudendo(7).Text = Tuika4(i+1)
						Form4.txtSoNameEisu(7).Text = Tuika1(i+1)
						Me.Close()
					End If
				End If
			End If
		End If
	End Sub
End Class
