' Loads one record, selected by TargetRec1, into the frmGaiki form. It reads text fields from
' DataTable and stored list positions from parallel per-record index arrays. The record has three
' groups of fields: the first group, a second group of controls suffixed _1 or 2, and a third
' suffixed _2 or 3. Each group has three text boxes plus start and end combo boxes for a weekday
' row, a Saturday row and a Sunday row. TargetRec1, DataTable, the index arrays and frmGaiki's
' combo lists must all be ready before the call. Some index arrays are rewritten in place as the
' method runs.
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Nothing is returned. Besides filling the form, the method writes back into the record's
	''' entries of the index arrays. Code that later saves those arrays sees the adjusted values,
	''' such as -1 where 448 was stored.
	''' </summary>
	Public Sub GetGaikiData()
        ' Every control is reached through the default instance frmGaiki. If that form is not yet
        ' created, VB creates it on first access, and it is filled even while hidden.
        With frmGaiki
            ' DataTable is indexed as (field row, record column). Each text box in a group takes
            ' three consecutive field rows: 1059 to 1061 here, 4341 to 4343 for the second group
            ' and 4356 to 4358 for the third.
            .txt1(0).Text = CStr(DataTable(1059, TargetRec1))
            .txt2(0).Text = CStr(DataTable(1060, TargetRec1))
            .txt5(0).Text = CStr(DataTable(1061, TargetRec1))

            ' Setting SelectedIndex raises the combo's SelectedIndexChanged event. It throws
            ' ArgumentOutOfRangeException if the stored value is below -1 or not less than the
            ' item count. Each index must therefore fit the list the combo already holds.
            .cboGDayStartTime.SelectedIndex = GDSTIndex(TargetRec1)
            .cboGDayEndTime.SelectedIndex = GDETIndex(TargetRec1)
            .cboGEndStartTime.SelectedIndex = GESTIndex(TargetRec1)
            .cboGEndEndTime.SelectedIndex = GEETIndex(TargetRec1)

            If GSatSTIndex(TargetRec1) = Nothing Then GSatSTIndex(TargetRec1) = 0
            .cboGSatDayStartTime.SelectedIndex = GSatSTIndex(TargetRec1)
            If GSatETIndex(TargetRec1) = Nothing Then GSatETIndex(TargetRec1) = 0
            .cboGSatDayEndTime.SelectedIndex = GSatETIndex(TargetRec1)
            If GSatESTIndex(TargetRec1) = Nothing Then GSatESTIndex(TargetRec1) = 0
            .cboGSatEndStartTime.SelectedIndex = GSatESTIndex(TargetRec1)
            If GSatEETIndex(TargetRec1) = Nothing Then GSatEETIndex(TargetRec1) = 0
            .cboGSatEndEndTime.SelectedIndex = GSatEETIndex(TargetRec1)

            If GSunSTIndex(TargetRec1) = Nothing Then GSunSTIndex(TargetRec1) = 0
            .cboGSunDayStartTime.SelectedIndex = GSunSTIndex(TargetRec1)
            If GSunETIndex(TargetRec1) = Nothing Then GSunETIndex(TargetRec1) = 0
            .cboGSunDayEndTime.SelectedIndex = GSunETIndex(TargetRec1)
            If GSunESTIndex(TargetRec1) = Nothing Then GSunESTIndex(TargetRec1) = 0
            .cboGSunEndStartTime.SelectedIndex = GSunESTIndex(TargetRec1)
            If GSunEETIndex(TargetRec1) = Nothing Then GSunEETIndex(TargetRec1) = 0
            .cboGSunEndEndTime.SelectedIndex = GSunEETIndex(TargetRec1)

            ' The second group's text boxes are addressed through their designer field names
            ' (_txt1_1 and so on) rather than the txt1, txt2 and txt5 control arrays used for the
            ' first group.
            ._txt1_1.Text = CStr(DataTable(4341, TargetRec1))
            ._txt2_1.Text = CStr(DataTable(4342, TargetRec1))
            ._txt5_1.Text = CStr(DataTable(4343, TargetRec1))

            ' In the second and third groups, a stored value of 448 becomes -1 before it is
            ' applied. SelectedIndex -1 leaves the combo with no selection. The array entry is
            ' overwritten too, so the 448 is lost from memory. The first group's combos get no
            ' such mapping, so a 448 there is passed straight to SelectedIndex.
            If GDSTIndex2(TargetRec1) = 448 Then GDSTIndex2(TargetRec1) = -1
            .cboGDayStartTime2.SelectedIndex = GDSTIndex2(TargetRec1)
            If GDETIndex2(TargetRec1) = 448 Then GDETIndex2(TargetRec1) = -1
            .cboGDayEndTime2.SelectedIndex = GDETIndex2(TargetRec1)
            If GESTIndex2(TargetRec1) = 448 Then GESTIndex2(TargetRec1) = -1
            .cboGEndStartTime2.SelectedIndex = GESTIndex2(TargetRec1)
            If GEETIndex2(TargetRec1) = 448 Then GEETIndex2(TargetRec1) = -1
            .cboGEndEndTime2.SelectedIndex = GEETIndex2(TargetRec1)

            ' The Saturday and Sunday combos of the second and third groups go through two checks
            ' in order. The Nothing test runs first, then the 448-to--1 mapping, then the
            ' assignment.
            If GSatSTIndex2(TargetRec1) = Nothing Then GSatSTIndex2(TargetRec1) = 0
            If GSatSTIndex2(TargetRec1) = 448 Then GSatSTIndex2(TargetRec1) = -1
            .cboGSatDayStartTime2.SelectedIndex = GSatSTIndex2(TargetRec1)
            If GSatETIndex2(TargetRec1) = Nothing Then GSatETIndex2(TargetRec1) = 0
            If GSatETIndex2(TargetRec1) = 448 Then GSatETIndex2(TargetRec1) = -1
            .cboGSatDayEndTime2.SelectedIndex = GSatETIndex2(TargetRec1)
            If GSatESTIndex2(TargetRec1) = Nothing Then GSatESTIndex2(TargetRec1) = 0
            If GSatESTIndex2(TargetRec1) = 448 Then GSatESTIndex2(TargetRec1) = -1
            .cboGSatEndStartTime2.SelectedIndex = GSatESTIndex2(TargetRec1)
            If GSatEETIndex2(TargetRec1) = Nothing Then GSatEETIndex2(TargetRec1) = 0
            If GSatEETIndex2(TargetRec1) = 448 Then GSatEETIndex2(TargetRec1) = -1
            .cboGSatEndEndTime2.SelectedIndex = GSatEETIndex2(TargetRec1)

            If GSunSTIndex2(TargetRec1) = Nothing Then GSunSTIndex2(TargetRec1) = 0
            If GSunSTIndex2(TargetRec1) = 448 Then GSunSTIndex2(TargetRec1) = -1
            .cboGSunDayStartTime2.SelectedIndex = GSunSTIndex2(TargetRec1)
            If GSunETIndex2(TargetRec1) = Nothing Then GSunETIndex2(TargetRec1) = 0
            If GSunETIndex2(TargetRec1) = 448 Then GSunETIndex2(TargetRec1) = -1
            .cboGSunDayEndTime2.SelectedIndex = GSunETIndex2(TargetRec1)
            If GSunESTIndex2(TargetRec1) = Nothing Then GSunESTIndex2(TargetRec1) = 0
            If GSunESTIndex2(TargetRec1) = 448 Then GSunESTIndex2(TargetRec1) = -1
            .cboGSunEndStartTime2.SelectedIndex = GSunESTIndex2(TargetRec1)
            If GSunEETIndex2(TargetRec1) = Nothing Then GSunEETIndex2(TargetRec1) = 0
            If GSunEETIndex2(TargetRec1) = 448 Then GSunEETIndex2(TargetRec1) = -1
            .cboGSunEndEndTime2.SelectedIndex = GSunEETIndex2(TargetRec1)

            ' The third group repeats the second group's layout, starting at DataTable field row
            ' 4356 instead of 4341.
            ._txt1_2.Text = CStr(DataTable(4356, TargetRec1))
            ._txt2_2.Text = CStr(DataTable(4357, TargetRec1))
            ._txt5_2.Text = CStr(DataTable(4358, TargetRec1))

            ' The mapping matches the second group. For example, GDSTIndex3(TargetRec1) = 448 is
            ' stored back as -1, so cboGDayStartTime3 shows blank. A value of 5 is left as is and
            ' selects the sixth list item.
            If GDSTIndex3(TargetRec1) = 448 Then GDSTIndex3(TargetRec1) = -1
            .cboGDayStartTime3.SelectedIndex = GDSTIndex3(TargetRec1)
            If GDETIndex3(TargetRec1) = 448 Then GDETIndex3(TargetRec1) = -1
            .cboGDayEndTime3.SelectedIndex = GDETIndex3(TargetRec1)
            If GESTIndex3(TargetRec1) = 448 Then GESTIndex3(TargetRec1) = -1
            .cboGEndStartTime3.SelectedIndex = GESTIndex3(TargetRec1)
            If GEETIndex3(TargetRec1) = 448 Then GEETIndex3(TargetRec1) = -1
            .cboGEndEndTime3.SelectedIndex = GEETIndex3(TargetRec1)

            If GSatSTIndex3(TargetRec1) = Nothing Then GSatSTIndex3(TargetRec1) = 0
            If GSatSTIndex3(TargetRec1) = 448 Then GSatSTIndex3(TargetRec1) = -1
            .cboGSatDayStartTime3.SelectedIndex = GSatSTIndex3(TargetRec1)
            If GSatETIndex3(TargetRec1) = Nothing Then GSatETIndex3(TargetRec1) = 0
            If GSatETIndex3(TargetRec1) = 448 Then GSatETIndex3(TargetRec1) = -1
            .cboGSatDayEndTime3.SelectedIndex = GSatETIndex3(TargetRec1)
            If GSatESTIndex3(TargetRec1) = Nothing Then GSatESTIndex3(TargetRec1) = 0
            If GSatESTIndex3(TargetRec1) = 448 Then GSatESTIndex3(TargetRec1) = -1
            .cboGSatEndStartTime3.SelectedIndex = GSatESTIndex3(TargetRec1)
            If GSatEETIndex3(TargetRec1) = Nothing Then GSatEETIndex3(TargetRec1) = 0
            If GSatEETIndex3(TargetRec1) = 448 Then GSatEETIndex3(TargetRec1) = -1
            .cboGSatEndEndTime3.SelectedIndex = GSatEETIndex3(TargetRec1)

            If GSunSTIndex3(TargetRec1) = Nothing Then GSunSTIndex3(TargetRec1) = 0
            If GSunSTIndex3(TargetRec1) = 448 Then GSunSTIndex3(TargetRec1) = -1
            .cboGSunDayStartTime3.SelectedIndex = GSunSTIndex3(TargetRec1)
            If GSunETIndex3(TargetRec1) = Nothing Then GSunETIndex3(TargetRec1) = 0
            If GSunETIndex3(TargetRec1) = 448 Then GSunETIndex3(TargetRec1) = -1
            .cboGSunDayEndTime3.SelectedIndex = GSunETIndex3(TargetRec1)
            If GSunESTIndex3(TargetRec1) = Nothing Then GSunESTIndex3(TargetRec1) = 0
            If GSunESTIndex3(TargetRec1) = 448 Then GSunESTIndex3(TargetRec1) = -1
            .cboGSunEndStartTime3.SelectedIndex = GSunESTIndex3(TargetRec1)
            If GSunEETIndex3(TargetRec1) = Nothing Then GSunEETIndex3(TargetRec1) = 0
            If GSunEETIndex3(TargetRec1) = 448 Then GSunEETIndex3(TargetRec1) = -1
            .cboGSunEndEndTime3.SelectedIndex = GSunEETIndex3(TargetRec1)

            ' Field row 4371 goes into Text1, a single text box that belongs to none of the three
            ' groups. It is filled last.
            .Text1.Text = CStr(DataTable(4371, TargetRec1))
		End With
	End Sub
End Class
