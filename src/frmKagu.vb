Option Strict Off
Option Explicit On
''' <summary>
''' 隙間風（部屋相互換気回数） editor of the space TargetRec1, opened from frmKakuData, which loads it with GetKaguData.
''' </summary>
Partial Friend Class frmKagu

	''' <summary>
	''' The 120 schedule boxes (twelve schedules by ten rows) are passed to TimeItems as separate
	''' controls, twelve per call, not as arrays. SetKaguData saves each box's position, so the item
	''' order these calls leave decides what the stored indexes mean.
	''' </summary>
	Private Sub frmKagu_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Each call takes exactly twelve boxes, and the chunks cross schedule boundaries. This
		' call takes all ten DayStart boxes plus DayEnd 0 and 1, and the next call picks up DayEnd
		' 2 to 9. A new box must be added to some call, or it is never passed to TimeItems.
		TimeItems(Me._cboSKDayStartTime_0, Me._cboSKDayStartTime_1, Me._cboSKDayStartTime_2, Me._cboSKDayStartTime_3, Me._cboSKDayStartTime_4, Me._cboSKDayStartTime_5, Me._cboSKDayStartTime_6, Me._cboSKDayStartTime_7, Me._cboSKDayStartTime_8, Me._cboSKDayStartTime_9, Me._cboSKDayEndTime_0, Me._cboSKDayEndTime_1)
		TimeItems(Me._cboSKDayEndTime_2, Me._cboSKDayEndTime_3, Me._cboSKDayEndTime_4, Me._cboSKDayEndTime_5, Me._cboSKDayEndTime_6, Me._cboSKDayEndTime_7, Me._cboSKDayEndTime_8, Me._cboSKDayEndTime_9, Me._cboSKEndStartTime_0, Me._cboSKEndStartTime_1, Me._cboSKEndStartTime_2, Me._cboSKEndStartTime_3)
		TimeItems(Me._cboSKEndStartTime_4, Me._cboSKEndStartTime_5, Me._cboSKEndStartTime_6, Me._cboSKEndStartTime_7, Me._cboSKEndStartTime_8, Me._cboSKEndStartTime_9, Me._cboSKEndEndTime_0, Me._cboSKEndEndTime_1, Me._cboSKEndEndTime_2, Me._cboSKEndEndTime_3, Me._cboSKEndEndTime_4, Me._cboSKEndEndTime_5)
		' SatDayStart is split here: boxes 0 to 7 go in this call, and 8 and 9 go in the next.
		TimeItems(Me._cboSKEndEndTime_6, Me._cboSKEndEndTime_7, Me._cboSKEndEndTime_8, Me._cboSKEndEndTime_9, Me._cboSKSatDayStartTime_0, Me._cboSKSatDayStartTime_1, Me._cboSKSatDayStartTime_2, Me._cboSKSatDayStartTime_3, Me._cboSKSatDayStartTime_4, Me._cboSKSatDayStartTime_5, Me._cboSKSatDayStartTime_6, Me._cboSKSatDayStartTime_7)
		TimeItems(Me._cboSKSatDayStartTime_8, Me._cboSKSatDayStartTime_9, Me._cboSKSatDayEndTime_0, Me._cboSKSatDayEndTime_1, Me._cboSKSatDayEndTime_2, Me._cboSKSatDayEndTime_3, Me._cboSKSatDayEndTime_4, Me._cboSKSatDayEndTime_5, Me._cboSKSatDayEndTime_6, Me._cboSKSatDayEndTime_7, Me._cboSKSatDayEndTime_8, Me._cboSKSatDayEndTime_9)
		TimeItems(Me._cboSKSatEndStartTime_0, Me._cboSKSatEndStartTime_1, Me._cboSKSatEndStartTime_2, Me._cboSKSatEndStartTime_3, Me._cboSKSatEndStartTime_4, Me._cboSKSatEndStartTime_5, Me._cboSKSatEndStartTime_6, Me._cboSKSatEndStartTime_7, Me._cboSKSatEndStartTime_8, Me._cboSKSatEndStartTime_9, Me._cboSKSatEndEndTime_0, Me._cboSKSatEndEndTime_1)
		' SunDayStart 0 to 3 end this call, and 4 to 9 open the next.
		TimeItems(Me._cboSKSatEndEndTime_2, Me._cboSKSatEndEndTime_3, Me._cboSKSatEndEndTime_4, Me._cboSKSatEndEndTime_5, Me._cboSKSatEndEndTime_6, Me._cboSKSatEndEndTime_7, Me._cboSKSatEndEndTime_8, Me._cboSKSatEndEndTime_9, Me._cboSKSunDayStartTime_0, Me._cboSKSunDayStartTime_1, Me._cboSKSunDayStartTime_2, Me._cboSKSunDayStartTime_3)
		TimeItems(Me._cboSKSunDayStartTime_4, Me._cboSKSunDayStartTime_5, Me._cboSKSunDayStartTime_6, Me._cboSKSunDayStartTime_7, Me._cboSKSunDayStartTime_8, Me._cboSKSunDayStartTime_9, Me._cboSKSunDayEndTime_0, Me._cboSKSunDayEndTime_1, Me._cboSKSunDayEndTime_2, Me._cboSKSunDayEndTime_3, Me._cboSKSunDayEndTime_4, Me._cboSKSunDayEndTime_5)
		TimeItems(Me._cboSKSunDayEndTime_6, Me._cboSKSunDayEndTime_7, Me._cboSKSunDayEndTime_8, Me._cboSKSunDayEndTime_9, Me._cboSKSunEndStartTime_0, Me._cboSKSunEndStartTime_1, Me._cboSKSunEndStartTime_2, Me._cboSKSunEndStartTime_3, Me._cboSKSunEndStartTime_4, Me._cboSKSunEndStartTime_5, Me._cboSKSunEndStartTime_6, Me._cboSKSunEndStartTime_7)
		' The last call ends with SunEndEnd 0 to 9, which completes the ten calls of twelve boxes
		' each.
		TimeItems(Me._cboSKSunEndStartTime_8, Me._cboSKSunEndStartTime_9, Me._cboSKSunEndEndTime_0, Me._cboSKSunEndEndTime_1, Me._cboSKSunEndEndTime_2, Me._cboSKSunEndEndTime_3, Me._cboSKSunEndEndTime_4, Me._cboSKSunEndEndTime_5, Me._cboSKSunEndEndTime_6, Me._cboSKSunEndEndTime_7, Me._cboSKSunEndEndTime_8, Me._cboSKSunEndEndTime_9)
	End Sub

	''' <summary>
	''' Writes every field back to the rows and index arrays GetKaguData reads.
	''' </summary>
	Sub SetKaguData()
		' Rows 728 to 730 come from the three fields outside the ten-row grid. They are written
		' first and lie far from the grid rows, which start at 4170.
		DataTable(728, TargetRec1) = txt1.Text
		DataTable(729, TargetRec1) = txt2.Text
		DataTable(730, TargetRec1) = txt5.Text
		' Each grid row k (control suffix _k, 0 to 9) takes sixteen consecutive rows starting at
		' 4170 + 16 × k. Four text values come first, at offsets 0 to 3, in the order txt1, txt3,
		' txt5, txt6. Twelve hour rows follow at offsets 4 to 15, so row 0 spans 4170 to 4185.
		DataTable(4170, TargetRec1) = _txt1_0.Text
		DataTable(4171, TargetRec1) = _txt3_0.Text
		' Text boxes are copied as typed, with no conversion or range check here.
		DataTable(4172, TargetRec1) = _txt5_0.Text
		DataTable(4173, TargetRec1) = _txt6_0.Text
		' Every schedule box is saved as a pair. Its SelectedIndex goes into an SK index array at
		' position TargetRec1, numbered k + 1. The value HourOf derives from that index goes into
		' the next DataTable row. Unlike frmGlass, the index is assigned as a number without CStr.
		' An unchosen box gives -1, which is also what HourOf receives.
		SKDST2Index1(TargetRec1) = _cboSKDayStartTime_0.SelectedIndex
		DataTable(4174, TargetRec1) = HourOf(_cboSKDayStartTime_0.SelectedIndex)
		SKDET2Index1(TargetRec1) = _cboSKDayEndTime_0.SelectedIndex
		DataTable(4175, TargetRec1) = HourOf(_cboSKDayEndTime_0.SelectedIndex)
		' The twelve hour rows keep one order: DayStart, DayEnd, EndStart, EndEnd, then the same
		' four for Sat and for Sun. Schedule j sits at offset 4 + j, so EndStart, j = 2, lands at
		' 4176 for row 0.
		SKEST2Index1(TargetRec1) = _cboSKEndStartTime_0.SelectedIndex
		DataTable(4176, TargetRec1) = HourOf(_cboSKEndStartTime_0.SelectedIndex)
		SKEET2Index1(TargetRec1) = _cboSKEndEndTime_0.SelectedIndex
		DataTable(4177, TargetRec1) = HourOf(_cboSKEndEndTime_0.SelectedIndex)
		' The Sat pairs take offsets 8 to 11, which for row 0 is 4178 to 4181.
		SKSatST2Index1(TargetRec1) = _cboSKSatDayStartTime_0.SelectedIndex
		DataTable(4178, TargetRec1) = HourOf(_cboSKSatDayStartTime_0.SelectedIndex)
		SKSatET2Index1(TargetRec1) = _cboSKSatDayEndTime_0.SelectedIndex
		DataTable(4179, TargetRec1) = HourOf(_cboSKSatDayEndTime_0.SelectedIndex)
		SKSatEST2Index1(TargetRec1) = _cboSKSatEndStartTime_0.SelectedIndex
		DataTable(4180, TargetRec1) = HourOf(_cboSKSatEndStartTime_0.SelectedIndex)
		SKSatEET2Index1(TargetRec1) = _cboSKSatEndEndTime_0.SelectedIndex
		DataTable(4181, TargetRec1) = HourOf(_cboSKSatEndEndTime_0.SelectedIndex)
		' The Sun pairs take offsets 12 to 15, closing row 0 at 4185.
		SKSunST2Index1(TargetRec1) = _cboSKSunDayStartTime_0.SelectedIndex
		DataTable(4182, TargetRec1) = HourOf(_cboSKSunDayStartTime_0.SelectedIndex)
		SKSunET2Index1(TargetRec1) = _cboSKSunDayEndTime_0.SelectedIndex
		DataTable(4183, TargetRec1) = HourOf(_cboSKSunDayEndTime_0.SelectedIndex)
		SKSunEST2Index1(TargetRec1) = _cboSKSunEndStartTime_0.SelectedIndex
		DataTable(4184, TargetRec1) = HourOf(_cboSKSunEndStartTime_0.SelectedIndex)
		SKSunEET2Index1(TargetRec1) = _cboSKSunEndEndTime_0.SelectedIndex
		DataTable(4185, TargetRec1) = HourOf(_cboSKSunEndEndTime_0.SelectedIndex)
		' Row 1 starts at 4170 + 16 = 4186. Its indexes go to position TargetRec1 of the arrays
		' numbered 2, such as SKDST2Index2.
		DataTable(4186, TargetRec1) = _txt1_1.Text
		DataTable(4187, TargetRec1) = _txt3_1.Text
		DataTable(4188, TargetRec1) = _txt5_1.Text
		DataTable(4189, TargetRec1) = _txt6_1.Text
		SKDST2Index2(TargetRec1) = _cboSKDayStartTime_1.SelectedIndex
		' Row 1's first hour, DayStart at offset 4, is row 4190.
		DataTable(4190, TargetRec1) = HourOf(_cboSKDayStartTime_1.SelectedIndex)
		SKDET2Index2(TargetRec1) = _cboSKDayEndTime_1.SelectedIndex
		DataTable(4191, TargetRec1) = HourOf(_cboSKDayEndTime_1.SelectedIndex)
		SKEST2Index2(TargetRec1) = _cboSKEndStartTime_1.SelectedIndex
		DataTable(4192, TargetRec1) = HourOf(_cboSKEndStartTime_1.SelectedIndex)
		SKEET2Index2(TargetRec1) = _cboSKEndEndTime_1.SelectedIndex
		DataTable(4193, TargetRec1) = HourOf(_cboSKEndEndTime_1.SelectedIndex)
		SKSatST2Index2(TargetRec1) = _cboSKSatDayStartTime_1.SelectedIndex
		DataTable(4194, TargetRec1) = HourOf(_cboSKSatDayStartTime_1.SelectedIndex)
		SKSatET2Index2(TargetRec1) = _cboSKSatDayEndTime_1.SelectedIndex
		DataTable(4195, TargetRec1) = HourOf(_cboSKSatDayEndTime_1.SelectedIndex)
		SKSatEST2Index2(TargetRec1) = _cboSKSatEndStartTime_1.SelectedIndex
		DataTable(4196, TargetRec1) = HourOf(_cboSKSatEndStartTime_1.SelectedIndex)
		SKSatEET2Index2(TargetRec1) = _cboSKSatEndEndTime_1.SelectedIndex
		DataTable(4197, TargetRec1) = HourOf(_cboSKSatEndEndTime_1.SelectedIndex)
		SKSunST2Index2(TargetRec1) = _cboSKSunDayStartTime_1.SelectedIndex
		DataTable(4198, TargetRec1) = HourOf(_cboSKSunDayStartTime_1.SelectedIndex)
		SKSunET2Index2(TargetRec1) = _cboSKSunDayEndTime_1.SelectedIndex
		DataTable(4199, TargetRec1) = HourOf(_cboSKSunDayEndTime_1.SelectedIndex)
		SKSunEST2Index2(TargetRec1) = _cboSKSunEndStartTime_1.SelectedIndex
		DataTable(4200, TargetRec1) = HourOf(_cboSKSunEndStartTime_1.SelectedIndex)
		SKSunEET2Index2(TargetRec1) = _cboSKSunEndEndTime_1.SelectedIndex
		DataTable(4201, TargetRec1) = HourOf(_cboSKSunEndEndTime_1.SelectedIndex)
		' Row 2 runs from 4202 to 4217. Its SatDayEnd hour, at offset 9, lands at 4211.
		DataTable(4202, TargetRec1) = _txt1_2.Text
		DataTable(4203, TargetRec1) = _txt3_2.Text
		DataTable(4204, TargetRec1) = _txt5_2.Text
		DataTable(4205, TargetRec1) = _txt6_2.Text
		' Row 2's boxes, suffix _2, write to the arrays numbered 3.
		SKDST2Index3(TargetRec1) = _cboSKDayStartTime_2.SelectedIndex
		DataTable(4206, TargetRec1) = HourOf(_cboSKDayStartTime_2.SelectedIndex)
		SKDET2Index3(TargetRec1) = _cboSKDayEndTime_2.SelectedIndex
		DataTable(4207, TargetRec1) = HourOf(_cboSKDayEndTime_2.SelectedIndex)
		SKEST2Index3(TargetRec1) = _cboSKEndStartTime_2.SelectedIndex
		DataTable(4208, TargetRec1) = HourOf(_cboSKEndStartTime_2.SelectedIndex)
		SKEET2Index3(TargetRec1) = _cboSKEndEndTime_2.SelectedIndex
		DataTable(4209, TargetRec1) = HourOf(_cboSKEndEndTime_2.SelectedIndex)
		SKSatST2Index3(TargetRec1) = _cboSKSatDayStartTime_2.SelectedIndex
		DataTable(4210, TargetRec1) = HourOf(_cboSKSatDayStartTime_2.SelectedIndex)
		SKSatET2Index3(TargetRec1) = _cboSKSatDayEndTime_2.SelectedIndex
		DataTable(4211, TargetRec1) = HourOf(_cboSKSatDayEndTime_2.SelectedIndex)
		SKSatEST2Index3(TargetRec1) = _cboSKSatEndStartTime_2.SelectedIndex
		DataTable(4212, TargetRec1) = HourOf(_cboSKSatEndStartTime_2.SelectedIndex)
		SKSatEET2Index3(TargetRec1) = _cboSKSatEndEndTime_2.SelectedIndex
		DataTable(4213, TargetRec1) = HourOf(_cboSKSatEndEndTime_2.SelectedIndex)
		SKSunST2Index3(TargetRec1) = _cboSKSunDayStartTime_2.SelectedIndex
		DataTable(4214, TargetRec1) = HourOf(_cboSKSunDayStartTime_2.SelectedIndex)
		SKSunET2Index3(TargetRec1) = _cboSKSunDayEndTime_2.SelectedIndex
		DataTable(4215, TargetRec1) = HourOf(_cboSKSunDayEndTime_2.SelectedIndex)
		SKSunEST2Index3(TargetRec1) = _cboSKSunEndStartTime_2.SelectedIndex
		DataTable(4216, TargetRec1) = HourOf(_cboSKSunEndStartTime_2.SelectedIndex)
		SKSunEET2Index3(TargetRec1) = _cboSKSunEndEndTime_2.SelectedIndex
		DataTable(4217, TargetRec1) = HourOf(_cboSKSunEndEndTime_2.SelectedIndex)
		' Row 3 starts at 4218, with arrays numbered 4.
		DataTable(4218, TargetRec1) = _txt1_3.Text
		DataTable(4219, TargetRec1) = _txt3_3.Text
		DataTable(4220, TargetRec1) = _txt5_3.Text
		DataTable(4221, TargetRec1) = _txt6_3.Text
		SKDST2Index4(TargetRec1) = _cboSKDayStartTime_3.SelectedIndex
		DataTable(4222, TargetRec1) = HourOf(_cboSKDayStartTime_3.SelectedIndex)
		SKDET2Index4(TargetRec1) = _cboSKDayEndTime_3.SelectedIndex
		DataTable(4223, TargetRec1) = HourOf(_cboSKDayEndTime_3.SelectedIndex)
		SKEST2Index4(TargetRec1) = _cboSKEndStartTime_3.SelectedIndex
		DataTable(4224, TargetRec1) = HourOf(_cboSKEndStartTime_3.SelectedIndex)
		SKEET2Index4(TargetRec1) = _cboSKEndEndTime_3.SelectedIndex
		DataTable(4225, TargetRec1) = HourOf(_cboSKEndEndTime_3.SelectedIndex)
		SKSatST2Index4(TargetRec1) = _cboSKSatDayStartTime_3.SelectedIndex
		DataTable(4226, TargetRec1) = HourOf(_cboSKSatDayStartTime_3.SelectedIndex)
		SKSatET2Index4(TargetRec1) = _cboSKSatDayEndTime_3.SelectedIndex
		DataTable(4227, TargetRec1) = HourOf(_cboSKSatDayEndTime_3.SelectedIndex)
		SKSatEST2Index4(TargetRec1) = _cboSKSatEndStartTime_3.SelectedIndex
		DataTable(4228, TargetRec1) = HourOf(_cboSKSatEndStartTime_3.SelectedIndex)
		SKSatEET2Index4(TargetRec1) = _cboSKSatEndEndTime_3.SelectedIndex
		DataTable(4229, TargetRec1) = HourOf(_cboSKSatEndEndTime_3.SelectedIndex)
		' Row 3's Sun pairs fill 4230 to 4233, the last four rows of its block.
		SKSunST2Index4(TargetRec1) = _cboSKSunDayStartTime_3.SelectedIndex
		DataTable(4230, TargetRec1) = HourOf(_cboSKSunDayStartTime_3.SelectedIndex)
		SKSunET2Index4(TargetRec1) = _cboSKSunDayEndTime_3.SelectedIndex
		DataTable(4231, TargetRec1) = HourOf(_cboSKSunDayEndTime_3.SelectedIndex)
		SKSunEST2Index4(TargetRec1) = _cboSKSunEndStartTime_3.SelectedIndex
		DataTable(4232, TargetRec1) = HourOf(_cboSKSunEndStartTime_3.SelectedIndex)
		SKSunEET2Index4(TargetRec1) = _cboSKSunEndEndTime_3.SelectedIndex
		DataTable(4233, TargetRec1) = HourOf(_cboSKSunEndEndTime_3.SelectedIndex)
		' Row 4 starts at 4234. Its EndEnd hour, at offset 7, lands at 4241.
		DataTable(4234, TargetRec1) = _txt1_4.Text
		DataTable(4235, TargetRec1) = _txt3_4.Text
		DataTable(4236, TargetRec1) = _txt5_4.Text
		DataTable(4237, TargetRec1) = _txt6_4.Text
		SKDST2Index5(TargetRec1) = _cboSKDayStartTime_4.SelectedIndex
		DataTable(4238, TargetRec1) = HourOf(_cboSKDayStartTime_4.SelectedIndex)
		SKDET2Index5(TargetRec1) = _cboSKDayEndTime_4.SelectedIndex
		DataTable(4239, TargetRec1) = HourOf(_cboSKDayEndTime_4.SelectedIndex)
		SKEST2Index5(TargetRec1) = _cboSKEndStartTime_4.SelectedIndex
		DataTable(4240, TargetRec1) = HourOf(_cboSKEndStartTime_4.SelectedIndex)
		SKEET2Index5(TargetRec1) = _cboSKEndEndTime_4.SelectedIndex
		DataTable(4241, TargetRec1) = HourOf(_cboSKEndEndTime_4.SelectedIndex)
		SKSatST2Index5(TargetRec1) = _cboSKSatDayStartTime_4.SelectedIndex
		DataTable(4242, TargetRec1) = HourOf(_cboSKSatDayStartTime_4.SelectedIndex)
		SKSatET2Index5(TargetRec1) = _cboSKSatDayEndTime_4.SelectedIndex
		DataTable(4243, TargetRec1) = HourOf(_cboSKSatDayEndTime_4.SelectedIndex)
		SKSatEST2Index5(TargetRec1) = _cboSKSatEndStartTime_4.SelectedIndex
		DataTable(4244, TargetRec1) = HourOf(_cboSKSatEndStartTime_4.SelectedIndex)
		SKSatEET2Index5(TargetRec1) = _cboSKSatEndEndTime_4.SelectedIndex
		DataTable(4245, TargetRec1) = HourOf(_cboSKSatEndEndTime_4.SelectedIndex)
		SKSunST2Index5(TargetRec1) = _cboSKSunDayStartTime_4.SelectedIndex
		DataTable(4246, TargetRec1) = HourOf(_cboSKSunDayStartTime_4.SelectedIndex)
		SKSunET2Index5(TargetRec1) = _cboSKSunDayEndTime_4.SelectedIndex
		DataTable(4247, TargetRec1) = HourOf(_cboSKSunDayEndTime_4.SelectedIndex)
		SKSunEST2Index5(TargetRec1) = _cboSKSunEndStartTime_4.SelectedIndex
		DataTable(4248, TargetRec1) = HourOf(_cboSKSunEndStartTime_4.SelectedIndex)
		SKSunEET2Index5(TargetRec1) = _cboSKSunEndEndTime_4.SelectedIndex
		DataTable(4249, TargetRec1) = HourOf(_cboSKSunEndEndTime_4.SelectedIndex)
		' Row 5 runs from 4250 to 4265, with arrays numbered 6.
		DataTable(4250, TargetRec1) = _txt1_5.Text
		DataTable(4251, TargetRec1) = _txt3_5.Text
		DataTable(4252, TargetRec1) = _txt5_5.Text
		DataTable(4253, TargetRec1) = _txt6_5.Text
		SKDST2Index6(TargetRec1) = _cboSKDayStartTime_5.SelectedIndex
		DataTable(4254, TargetRec1) = HourOf(_cboSKDayStartTime_5.SelectedIndex)
		SKDET2Index6(TargetRec1) = _cboSKDayEndTime_5.SelectedIndex
		DataTable(4255, TargetRec1) = HourOf(_cboSKDayEndTime_5.SelectedIndex)
		SKEST2Index6(TargetRec1) = _cboSKEndStartTime_5.SelectedIndex
		DataTable(4256, TargetRec1) = HourOf(_cboSKEndStartTime_5.SelectedIndex)
		SKEET2Index6(TargetRec1) = _cboSKEndEndTime_5.SelectedIndex
		DataTable(4257, TargetRec1) = HourOf(_cboSKEndEndTime_5.SelectedIndex)
		SKSatST2Index6(TargetRec1) = _cboSKSatDayStartTime_5.SelectedIndex
		DataTable(4258, TargetRec1) = HourOf(_cboSKSatDayStartTime_5.SelectedIndex)
		SKSatET2Index6(TargetRec1) = _cboSKSatDayEndTime_5.SelectedIndex
		DataTable(4259, TargetRec1) = HourOf(_cboSKSatDayEndTime_5.SelectedIndex)
		SKSatEST2Index6(TargetRec1) = _cboSKSatEndStartTime_5.SelectedIndex
		DataTable(4260, TargetRec1) = HourOf(_cboSKSatEndStartTime_5.SelectedIndex)
		SKSatEET2Index6(TargetRec1) = _cboSKSatEndEndTime_5.SelectedIndex
		DataTable(4261, TargetRec1) = HourOf(_cboSKSatEndEndTime_5.SelectedIndex)
		SKSunST2Index6(TargetRec1) = _cboSKSunDayStartTime_5.SelectedIndex
		DataTable(4262, TargetRec1) = HourOf(_cboSKSunDayStartTime_5.SelectedIndex)
		SKSunET2Index6(TargetRec1) = _cboSKSunDayEndTime_5.SelectedIndex
		DataTable(4263, TargetRec1) = HourOf(_cboSKSunDayEndTime_5.SelectedIndex)
		SKSunEST2Index6(TargetRec1) = _cboSKSunEndStartTime_5.SelectedIndex
		DataTable(4264, TargetRec1) = HourOf(_cboSKSunEndStartTime_5.SelectedIndex)
		SKSunEET2Index6(TargetRec1) = _cboSKSunEndEndTime_5.SelectedIndex
		DataTable(4265, TargetRec1) = HourOf(_cboSKSunEndEndTime_5.SelectedIndex)
		' Row 6 starts at 4266; its Sun pairs fill 4278 to 4281.
		DataTable(4266, TargetRec1) = _txt1_6.Text
		DataTable(4267, TargetRec1) = _txt3_6.Text
		DataTable(4268, TargetRec1) = _txt5_6.Text
		DataTable(4269, TargetRec1) = _txt6_6.Text
		SKDST2Index7(TargetRec1) = _cboSKDayStartTime_6.SelectedIndex
		DataTable(4270, TargetRec1) = HourOf(_cboSKDayStartTime_6.SelectedIndex)
		SKDET2Index7(TargetRec1) = _cboSKDayEndTime_6.SelectedIndex
		DataTable(4271, TargetRec1) = HourOf(_cboSKDayEndTime_6.SelectedIndex)
		SKEST2Index7(TargetRec1) = _cboSKEndStartTime_6.SelectedIndex
		DataTable(4272, TargetRec1) = HourOf(_cboSKEndStartTime_6.SelectedIndex)
		SKEET2Index7(TargetRec1) = _cboSKEndEndTime_6.SelectedIndex
		DataTable(4273, TargetRec1) = HourOf(_cboSKEndEndTime_6.SelectedIndex)
		SKSatST2Index7(TargetRec1) = _cboSKSatDayStartTime_6.SelectedIndex
		DataTable(4274, TargetRec1) = HourOf(_cboSKSatDayStartTime_6.SelectedIndex)
		SKSatET2Index7(TargetRec1) = _cboSKSatDayEndTime_6.SelectedIndex
		DataTable(4275, TargetRec1) = HourOf(_cboSKSatDayEndTime_6.SelectedIndex)
		SKSatEST2Index7(TargetRec1) = _cboSKSatEndStartTime_6.SelectedIndex
		DataTable(4276, TargetRec1) = HourOf(_cboSKSatEndStartTime_6.SelectedIndex)
		SKSatEET2Index7(TargetRec1) = _cboSKSatEndEndTime_6.SelectedIndex
		DataTable(4277, TargetRec1) = HourOf(_cboSKSatEndEndTime_6.SelectedIndex)
		SKSunST2Index7(TargetRec1) = _cboSKSunDayStartTime_6.SelectedIndex
		DataTable(4278, TargetRec1) = HourOf(_cboSKSunDayStartTime_6.SelectedIndex)
		SKSunET2Index7(TargetRec1) = _cboSKSunDayEndTime_6.SelectedIndex
		DataTable(4279, TargetRec1) = HourOf(_cboSKSunDayEndTime_6.SelectedIndex)
		SKSunEST2Index7(TargetRec1) = _cboSKSunEndStartTime_6.SelectedIndex
		DataTable(4280, TargetRec1) = HourOf(_cboSKSunEndStartTime_6.SelectedIndex)
		SKSunEET2Index7(TargetRec1) = _cboSKSunEndEndTime_6.SelectedIndex
		DataTable(4281, TargetRec1) = HourOf(_cboSKSunEndEndTime_6.SelectedIndex)
		' Row 7 starts at 4282, with arrays numbered 8.
		DataTable(4282, TargetRec1) = _txt1_7.Text
		DataTable(4283, TargetRec1) = _txt3_7.Text
		DataTable(4284, TargetRec1) = _txt5_7.Text
		DataTable(4285, TargetRec1) = _txt6_7.Text
		SKDST2Index8(TargetRec1) = _cboSKDayStartTime_7.SelectedIndex
		DataTable(4286, TargetRec1) = HourOf(_cboSKDayStartTime_7.SelectedIndex)
		SKDET2Index8(TargetRec1) = _cboSKDayEndTime_7.SelectedIndex
		DataTable(4287, TargetRec1) = HourOf(_cboSKDayEndTime_7.SelectedIndex)
		SKEST2Index8(TargetRec1) = _cboSKEndStartTime_7.SelectedIndex
		DataTable(4288, TargetRec1) = HourOf(_cboSKEndStartTime_7.SelectedIndex)
		SKEET2Index8(TargetRec1) = _cboSKEndEndTime_7.SelectedIndex
		DataTable(4289, TargetRec1) = HourOf(_cboSKEndEndTime_7.SelectedIndex)
		SKSatST2Index8(TargetRec1) = _cboSKSatDayStartTime_7.SelectedIndex
		DataTable(4290, TargetRec1) = HourOf(_cboSKSatDayStartTime_7.SelectedIndex)
		SKSatET2Index8(TargetRec1) = _cboSKSatDayEndTime_7.SelectedIndex
		DataTable(4291, TargetRec1) = HourOf(_cboSKSatDayEndTime_7.SelectedIndex)
		SKSatEST2Index8(TargetRec1) = _cboSKSatEndStartTime_7.SelectedIndex
		DataTable(4292, TargetRec1) = HourOf(_cboSKSatEndStartTime_7.SelectedIndex)
		SKSatEET2Index8(TargetRec1) = _cboSKSatEndEndTime_7.SelectedIndex
		DataTable(4293, TargetRec1) = HourOf(_cboSKSatEndEndTime_7.SelectedIndex)
		SKSunST2Index8(TargetRec1) = _cboSKSunDayStartTime_7.SelectedIndex
		DataTable(4294, TargetRec1) = HourOf(_cboSKSunDayStartTime_7.SelectedIndex)
		SKSunET2Index8(TargetRec1) = _cboSKSunDayEndTime_7.SelectedIndex
		DataTable(4295, TargetRec1) = HourOf(_cboSKSunDayEndTime_7.SelectedIndex)
		SKSunEST2Index8(TargetRec1) = _cboSKSunEndStartTime_7.SelectedIndex
		DataTable(4296, TargetRec1) = HourOf(_cboSKSunEndStartTime_7.SelectedIndex)
		SKSunEET2Index8(TargetRec1) = _cboSKSunEndEndTime_7.SelectedIndex
		DataTable(4297, TargetRec1) = HourOf(_cboSKSunEndEndTime_7.SelectedIndex)
		' Row 8 starts at 4298. Its first hour row, DayStart, is 4302.
		DataTable(4298, TargetRec1) = _txt1_8.Text
		DataTable(4299, TargetRec1) = _txt3_8.Text
		DataTable(4300, TargetRec1) = _txt5_8.Text
		DataTable(4301, TargetRec1) = _txt6_8.Text
		SKDST2Index9(TargetRec1) = _cboSKDayStartTime_8.SelectedIndex
		DataTable(4302, TargetRec1) = HourOf(_cboSKDayStartTime_8.SelectedIndex)
		SKDET2Index9(TargetRec1) = _cboSKDayEndTime_8.SelectedIndex
		DataTable(4303, TargetRec1) = HourOf(_cboSKDayEndTime_8.SelectedIndex)
		SKEST2Index9(TargetRec1) = _cboSKEndStartTime_8.SelectedIndex
		DataTable(4304, TargetRec1) = HourOf(_cboSKEndStartTime_8.SelectedIndex)
		SKEET2Index9(TargetRec1) = _cboSKEndEndTime_8.SelectedIndex
		DataTable(4305, TargetRec1) = HourOf(_cboSKEndEndTime_8.SelectedIndex)
		SKSatST2Index9(TargetRec1) = _cboSKSatDayStartTime_8.SelectedIndex
		DataTable(4306, TargetRec1) = HourOf(_cboSKSatDayStartTime_8.SelectedIndex)
		SKSatET2Index9(TargetRec1) = _cboSKSatDayEndTime_8.SelectedIndex
		DataTable(4307, TargetRec1) = HourOf(_cboSKSatDayEndTime_8.SelectedIndex)
		SKSatEST2Index9(TargetRec1) = _cboSKSatEndStartTime_8.SelectedIndex
		DataTable(4308, TargetRec1) = HourOf(_cboSKSatEndStartTime_8.SelectedIndex)
		SKSatEET2Index9(TargetRec1) = _cboSKSatEndEndTime_8.SelectedIndex
		DataTable(4309, TargetRec1) = HourOf(_cboSKSatEndEndTime_8.SelectedIndex)
		SKSunST2Index9(TargetRec1) = _cboSKSunDayStartTime_8.SelectedIndex
		DataTable(4310, TargetRec1) = HourOf(_cboSKSunDayStartTime_8.SelectedIndex)
		SKSunET2Index9(TargetRec1) = _cboSKSunDayEndTime_8.SelectedIndex
		DataTable(4311, TargetRec1) = HourOf(_cboSKSunDayEndTime_8.SelectedIndex)
		SKSunEST2Index9(TargetRec1) = _cboSKSunEndStartTime_8.SelectedIndex
		DataTable(4312, TargetRec1) = HourOf(_cboSKSunEndStartTime_8.SelectedIndex)
		SKSunEET2Index9(TargetRec1) = _cboSKSunEndEndTime_8.SelectedIndex
		DataTable(4313, TargetRec1) = HourOf(_cboSKSunEndEndTime_8.SelectedIndex)
		' Row 9 is the last; it starts at 4170 + 144 = 4314.
		DataTable(4314, TargetRec1) = _txt1_9.Text
		DataTable(4315, TargetRec1) = _txt3_9.Text
		DataTable(4316, TargetRec1) = _txt5_9.Text
		DataTable(4317, TargetRec1) = _txt6_9.Text
		SKDST2Index10(TargetRec1) = _cboSKDayStartTime_9.SelectedIndex
		DataTable(4318, TargetRec1) = HourOf(_cboSKDayStartTime_9.SelectedIndex)
		SKDET2Index10(TargetRec1) = _cboSKDayEndTime_9.SelectedIndex
		DataTable(4319, TargetRec1) = HourOf(_cboSKDayEndTime_9.SelectedIndex)
		SKEST2Index10(TargetRec1) = _cboSKEndStartTime_9.SelectedIndex
		DataTable(4320, TargetRec1) = HourOf(_cboSKEndStartTime_9.SelectedIndex)
		SKEET2Index10(TargetRec1) = _cboSKEndEndTime_9.SelectedIndex
		DataTable(4321, TargetRec1) = HourOf(_cboSKEndEndTime_9.SelectedIndex)
		SKSatST2Index10(TargetRec1) = _cboSKSatDayStartTime_9.SelectedIndex
		DataTable(4322, TargetRec1) = HourOf(_cboSKSatDayStartTime_9.SelectedIndex)
		SKSatET2Index10(TargetRec1) = _cboSKSatDayEndTime_9.SelectedIndex
		DataTable(4323, TargetRec1) = HourOf(_cboSKSatDayEndTime_9.SelectedIndex)
		SKSatEST2Index10(TargetRec1) = _cboSKSatEndStartTime_9.SelectedIndex
		DataTable(4324, TargetRec1) = HourOf(_cboSKSatEndStartTime_9.SelectedIndex)
		SKSatEET2Index10(TargetRec1) = _cboSKSatEndEndTime_9.SelectedIndex
		DataTable(4325, TargetRec1) = HourOf(_cboSKSatEndEndTime_9.SelectedIndex)
		SKSunST2Index10(TargetRec1) = _cboSKSunDayStartTime_9.SelectedIndex
		DataTable(4326, TargetRec1) = HourOf(_cboSKSunDayStartTime_9.SelectedIndex)
		SKSunET2Index10(TargetRec1) = _cboSKSunDayEndTime_9.SelectedIndex
		DataTable(4327, TargetRec1) = HourOf(_cboSKSunDayEndTime_9.SelectedIndex)
		SKSunEST2Index10(TargetRec1) = _cboSKSunEndStartTime_9.SelectedIndex
		DataTable(4328, TargetRec1) = HourOf(_cboSKSunEndStartTime_9.SelectedIndex)
		' SunEndEnd of row 9 writes row 4329, which closes the grid.
		SKSunEET2Index10(TargetRec1) = _cboSKSunEndEndTime_9.SelectedIndex
		DataTable(4329, TargetRec1) = HourOf(_cboSKSunEndEndTime_9.SelectedIndex)
		' Text1 takes the row right after the grid, 4330.
		DataTable(4330, TargetRec1) = Text1.Text
		' The txt3 values are written a second time, one per row in 4331 to 4340. Row k's txt3
		' therefore lands both at 4171 + 16 × k and at 4331 + k; for k = 4 that is 4235 and 4335.
		' Both rows get the same text from one box.
		DataTable(4331, TargetRec1) = _txt3_0.Text
		DataTable(4332, TargetRec1) = _txt3_1.Text
		DataTable(4333, TargetRec1) = _txt3_2.Text
		DataTable(4334, TargetRec1) = _txt3_3.Text
		DataTable(4335, TargetRec1) = _txt3_4.Text
		DataTable(4336, TargetRec1) = _txt3_5.Text
		DataTable(4337, TargetRec1) = _txt3_6.Text
		DataTable(4338, TargetRec1) = _txt3_7.Text
		DataTable(4339, TargetRec1) = _txt3_8.Text
		' Row 9's second txt3 copy fills 4340, the highest row this method writes.
		DataTable(4340, TargetRec1) = _txt3_9.Text
	End Sub

	'隙間風（部屋相互換気回数）データ入力終了
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		' SetKaguData reads every value from this form's controls, so it has to run before Close.
		Call SetKaguData()
		Me.Close()
		frmKakuData.Show()
		' _lblOK_14 shows on frmKakuData that this editor's data was saved. The cancel path leaves
		' the label untouched.
		frmKakuData._lblOK_14.Visible = True
	End Sub

	'隙間風（部屋相互換気回数）データ入力無し
	Private Sub Button1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button1.Click
		' Nothing is written on this path. Rows 728 to 730 and 4170 to 4340 and the SK index
		' arrays keep their earlier values, and any edits made on screen are dropped.
		Me.Close()
		frmKakuData.Show()
	End Sub
End Class
