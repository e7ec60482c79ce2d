Option Strict Off
Option Explicit On

Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Copies record TargetRec1 into the default instance of frmWetSyaheiUsuigaiheki, one block per
	''' entry, control index 0 to 11. Values flow from DataTable and the SUGSW arrays to the form.
	''' The only write back is that blank time choices are rewritten in the arrays. My.Forms creates
	''' the form if it does not exist or was disposed, so a separately created instance of the form
	''' would not receive these values.
	''' </summary>
	Public Sub GetWetSyaheiUsuigaihekiData()
		' Each entry uses a block of 14 columns starting at 3067 + 14 × control index. Offsets 0
		' to 9 of a block feed txt1, txt2, cboKage, txt3, txt4, txt5, txt6, txt8, txt9 and
		' txtToka, in that order. Offsets 10 to 13 are not read here; the four time choices come
		' from the SUGSW arrays instead.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(0).Text = CStr(DataTable(3067, TargetRec1))
		' TargetRec1 is read again on every line rather than once. It must therefore stay a valid
		' second index of DataTable and of all 48 SUGSW arrays for the whole run. A TextChanged or
		' SelectedIndexChanged handler that changed it would switch every later line to a
		' different record. An index outside those bounds throws on the very first read.
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(0).Text = CStr(DataTable(3068, TargetRec1))
		' The stored value goes straight into SelectedIndex, so it must convert to a whole number
		' from -1 to the item count minus one. Anything else throws when the property is set. -1
		' leaves the box with nothing selected. Unlike the time choices, a blank here is not
		' turned into -1 first.
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(0).SelectedIndex = DataTable(3069, TargetRec1)
		' cboKage(0) is set between txt2 and txt3. If its value throws, txt1 and txt2 of this
		' entry hold the new record, while txt3 onward and every later entry keep what they showed
		' before. The same split applies inside each block below.
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(0).Text = CStr(DataTable(3070, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(0).Text = CStr(DataTable(3071, TargetRec1))
		' CStr converts whatever the column holds. A numeric value is formatted with the current
		' culture, so a fractional number appears with a comma or a point depending on the
		' machine's regional settings.
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(0).Text = CStr(DataTable(3072, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(0).Text = CStr(DataTable(3073, TargetRec1))
		' Offset 7 is 3067 + 7 = 3074 and goes to txt8, not to a box numbered 7, so box numbers
		' run one ahead of offsets from here to txt9.
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(0).Text = CStr(DataTable(3074, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(0).Text = CStr(DataTable(3075, TargetRec1))
		' txtToka takes offset 9, 3067 + 9 = 3076. The next column read is 3081, which leaves 3077
		' to 3080 untouched between the first and second blocks.
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(0).Text = CStr(DataTable(3076, TargetRec1))
		' A blank time choice is replaced by -1 in the array itself, not only on the form, so
		' after this runs the record holds -1 where it held "". -1 shows the combo box with no
		' selection. Non-blank values pass through unchanged and must lie within the combo box's
		' item range.
		If SUGSWDOTIndex1(TargetRec1) = "" Then SUGSWDOTIndex1(TargetRec1) = -1
		' Setting SelectedIndex raises SelectedIndexChanged on the target form. Its handlers
		' therefore run while later entries and txtKazu still hold whatever they held before.
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(0).SelectedIndex = SUGSWDOTIndex1(TargetRec1)
		' Each blank check sits directly before its own assignment rather than all four coming
		' first. If an earlier assignment throws, the later blanks stay as they were, so one
		' record can end up holding -1 in some time arrays and blanks in others.
		If SUGSWDCTIndex1(TargetRec1) = "" Then SUGSWDCTIndex1(TargetRec1) = -1
		' SelectedIndexChanged is raised only when the new index differs from the one already
		' shown, and TextChanged only when the text differs. Loading the same record twice in a
		' row therefore runs handlers only for the controls whose content actually changed.
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(0).SelectedIndex = SUGSWDCTIndex1(TargetRec1)
		If SUGSWEOTIndex1(TargetRec1) = "" Then SUGSWEOTIndex1(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(0).SelectedIndex = SUGSWEOTIndex1(TargetRec1)
		' Worked example: an empty SUGSWECTIndex1 becomes -1 and cboSyumatuEnd(0) shows nothing
		' selected. A value of 3 selects the fourth item and needs at least four items in that
		' box; otherwise the assignment throws and the rest of the method is skipped.
		If SUGSWECTIndex1(TargetRec1) = "" Then SUGSWECTIndex1(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(0).SelectedIndex = SUGSWECTIndex1(TargetRec1)
		
		' Second entry: 3067 + 14 = 3081 through 3090. When editing a block, check its columns
		' against this stride so that neighbouring blocks do not overlap.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(1).Text = CStr(DataTable(3081, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(1).Text = CStr(DataTable(3082, TargetRec1))
		' Column 3083 is offset 2 of the block at 3081, the same position that 3069 holds in the
		' first block.
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(1).SelectedIndex = DataTable(3083, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(1).Text = CStr(DataTable(3084, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(1).Text = CStr(DataTable(3085, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(1).Text = CStr(DataTable(3086, TargetRec1))
		' txt6(1) reads 3081 + 6 = 3087, matching 3073 in the first block.
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(1).Text = CStr(DataTable(3087, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(1).Text = CStr(DataTable(3088, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(1).Text = CStr(DataTable(3089, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(1).Text = CStr(DataTable(3090, TargetRec1))
		' Arrays with suffix 2 belong to control index 1. Every block pairs array suffix n with
		' control index n - 1.
		If SUGSWDOTIndex2(TargetRec1) = "" Then SUGSWDOTIndex2(TargetRec1) = -1
		' Under Option Strict Off, the array element is converted to Integer at run time for
		' SelectedIndex. A -1 written by the line above converts back to -1 whatever type the
		' element holds.
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(1).SelectedIndex = SUGSWDOTIndex2(TargetRec1)
		If SUGSWDCTIndex2(TargetRec1) = "" Then SUGSWDCTIndex2(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(1).SelectedIndex = SUGSWDCTIndex2(TargetRec1)
		If SUGSWEOTIndex2(TargetRec1) = "" Then SUGSWEOTIndex2(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(1).SelectedIndex = SUGSWEOTIndex2(TargetRec1)
		' VB compares a Nothing string as equal to "", so an element that was never assigned is
		' treated as blank too and gets -1.
		If SUGSWECTIndex2(TargetRec1) = "" Then SUGSWECTIndex2(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(1).SelectedIndex = SUGSWECTIndex2(TargetRec1)
		
		' Third entry, control index 2: 3067 + 14 × 2 = 3095. Its txtToka is at 3095 + 9 = 3104.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(2).Text = CStr(DataTable(3095, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(2).Text = CStr(DataTable(3096, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(2).SelectedIndex = DataTable(3097, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(2).Text = CStr(DataTable(3098, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(2).Text = CStr(DataTable(3099, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(2).Text = CStr(DataTable(3100, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(2).Text = CStr(DataTable(3101, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(2).Text = CStr(DataTable(3102, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(2).Text = CStr(DataTable(3103, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(2).Text = CStr(DataTable(3104, TargetRec1))
		' Suffix 3 pairs with control index 2. Reading SUGSWDOTIndex2 here instead would give two
		' entries the same time choice and leave the suffix-3 blank unreplaced.
		If SUGSWDOTIndex3(TargetRec1) = "" Then SUGSWDOTIndex3(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(2).SelectedIndex = SUGSWDOTIndex3(TargetRec1)
		If SUGSWDCTIndex3(TargetRec1) = "" Then SUGSWDCTIndex3(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(2).SelectedIndex = SUGSWDCTIndex3(TargetRec1)
		If SUGSWEOTIndex3(TargetRec1) = "" Then SUGSWEOTIndex3(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(2).SelectedIndex = SUGSWEOTIndex3(TargetRec1)
		If SUGSWECTIndex3(TargetRec1) = "" Then SUGSWECTIndex3(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(2).SelectedIndex = SUGSWECTIndex3(TargetRec1)
		
		' Fourth entry: 3067 + 14 × 3 = 3109, exactly 14 after 3095.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(3).Text = CStr(DataTable(3109, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(3).Text = CStr(DataTable(3110, TargetRec1))
		' Worked failure: if column 3111 holds 5 and cboKage(3) has only four items, the
		' assignment throws. Entries 0 to 2 and txt1(3) and txt2(3) are already filled, and
		' everything after, including txtKazu, keeps its old content.
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(3).SelectedIndex = DataTable(3111, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(3).Text = CStr(DataTable(3112, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(3).Text = CStr(DataTable(3113, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(3).Text = CStr(DataTable(3114, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(3).Text = CStr(DataTable(3115, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(3).Text = CStr(DataTable(3116, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(3).Text = CStr(DataTable(3117, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(3).Text = CStr(DataTable(3118, TargetRec1))
		' By this point the blank time choices of entries 0 to 2 have already been written back as
		' -1, so those arrays stay changed even if a later line throws.
		If SUGSWDOTIndex4(TargetRec1) = "" Then SUGSWDOTIndex4(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(3).SelectedIndex = SUGSWDOTIndex4(TargetRec1)
		If SUGSWDCTIndex4(TargetRec1) = "" Then SUGSWDCTIndex4(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(3).SelectedIndex = SUGSWDCTIndex4(TargetRec1)
		If SUGSWEOTIndex4(TargetRec1) = "" Then SUGSWEOTIndex4(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(3).SelectedIndex = SUGSWEOTIndex4(TargetRec1)
		If SUGSWECTIndex4(TargetRec1) = "" Then SUGSWECTIndex4(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(3).SelectedIndex = SUGSWECTIndex4(TargetRec1)
		
		' Fifth entry, control index 4: 3067 + 14 × 4 = 3123, through 3132 for txtToka.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(4).Text = CStr(DataTable(3123, TargetRec1))
		' Each control array on the target form must have elements 0 to 11. An index past its
		' upper bound throws at that line.
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(4).Text = CStr(DataTable(3124, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(4).SelectedIndex = DataTable(3125, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(4).Text = CStr(DataTable(3126, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(4).Text = CStr(DataTable(3127, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(4).Text = CStr(DataTable(3128, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(4).Text = CStr(DataTable(3129, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(4).Text = CStr(DataTable(3130, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(4).Text = CStr(DataTable(3131, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(4).Text = CStr(DataTable(3132, TargetRec1))
		If SUGSWDOTIndex5(TargetRec1) = "" Then SUGSWDOTIndex5(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(4).SelectedIndex = SUGSWDOTIndex5(TargetRec1)
		If SUGSWDCTIndex5(TargetRec1) = "" Then SUGSWDCTIndex5(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(4).SelectedIndex = SUGSWDCTIndex5(TargetRec1)
		If SUGSWEOTIndex5(TargetRec1) = "" Then SUGSWEOTIndex5(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(4).SelectedIndex = SUGSWEOTIndex5(TargetRec1)
		If SUGSWECTIndex5(TargetRec1) = "" Then SUGSWECTIndex5(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(4).SelectedIndex = SUGSWECTIndex5(TargetRec1)
		
		' Sixth entry, control index 5: 3067 + 14 × 5 = 3137 through 3146. Columns 3147 to 3150
		' are not read.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(5).Text = CStr(DataTable(3137, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(5).Text = CStr(DataTable(3138, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(5).SelectedIndex = DataTable(3139, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(5).Text = CStr(DataTable(3140, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(5).Text = CStr(DataTable(3141, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(5).Text = CStr(DataTable(3142, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(5).Text = CStr(DataTable(3143, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(5).Text = CStr(DataTable(3144, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(5).Text = CStr(DataTable(3145, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(5).Text = CStr(DataTable(3146, TargetRec1))
		' Every line reaches the form through My.Forms again. If a handler raised by an earlier
		' line closed and disposed the form, this line and later ones would fill a newly created
		' instance instead.
		If SUGSWDOTIndex6(TargetRec1) = "" Then SUGSWDOTIndex6(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(5).SelectedIndex = SUGSWDOTIndex6(TargetRec1)
		If SUGSWDCTIndex6(TargetRec1) = "" Then SUGSWDCTIndex6(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(5).SelectedIndex = SUGSWDCTIndex6(TargetRec1)
		If SUGSWEOTIndex6(TargetRec1) = "" Then SUGSWEOTIndex6(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(5).SelectedIndex = SUGSWEOTIndex6(TargetRec1)
		If SUGSWECTIndex6(TargetRec1) = "" Then SUGSWECTIndex6(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(5).SelectedIndex = SUGSWECTIndex6(TargetRec1)
		
		' Seventh entry: 3067 + 14 × 6 = 3151, with cboKage(6) at 3153.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(6).Text = CStr(DataTable(3151, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(6).Text = CStr(DataTable(3152, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(6).SelectedIndex = DataTable(3153, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(6).Text = CStr(DataTable(3154, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(6).Text = CStr(DataTable(3155, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(6).Text = CStr(DataTable(3156, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(6).Text = CStr(DataTable(3157, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(6).Text = CStr(DataTable(3158, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(6).Text = CStr(DataTable(3159, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(6).Text = CStr(DataTable(3160, TargetRec1))
		If SUGSWDOTIndex7(TargetRec1) = "" Then SUGSWDOTIndex7(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(6).SelectedIndex = SUGSWDOTIndex7(TargetRec1)
		If SUGSWDCTIndex7(TargetRec1) = "" Then SUGSWDCTIndex7(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(6).SelectedIndex = SUGSWDCTIndex7(TargetRec1)
		If SUGSWEOTIndex7(TargetRec1) = "" Then SUGSWEOTIndex7(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(6).SelectedIndex = SUGSWEOTIndex7(TargetRec1)
		If SUGSWECTIndex7(TargetRec1) = "" Then SUGSWECTIndex7(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(6).SelectedIndex = SUGSWECTIndex7(TargetRec1)
		
		' Eighth entry: 3067 + 14 × 7 = 3165, with txtToka(7) at 3174.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(7).Text = CStr(DataTable(3165, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(7).Text = CStr(DataTable(3166, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(7).SelectedIndex = DataTable(3167, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(7).Text = CStr(DataTable(3168, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(7).Text = CStr(DataTable(3169, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(7).Text = CStr(DataTable(3170, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(7).Text = CStr(DataTable(3171, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(7).Text = CStr(DataTable(3172, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(7).Text = CStr(DataTable(3173, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(7).Text = CStr(DataTable(3174, TargetRec1))
		' Array suffix 8 goes with control index 7.
		If SUGSWDOTIndex8(TargetRec1) = "" Then SUGSWDOTIndex8(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(7).SelectedIndex = SUGSWDOTIndex8(TargetRec1)
		If SUGSWDCTIndex8(TargetRec1) = "" Then SUGSWDCTIndex8(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(7).SelectedIndex = SUGSWDCTIndex8(TargetRec1)
		If SUGSWEOTIndex8(TargetRec1) = "" Then SUGSWEOTIndex8(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(7).SelectedIndex = SUGSWEOTIndex8(TargetRec1)
		If SUGSWECTIndex8(TargetRec1) = "" Then SUGSWECTIndex8(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(7).SelectedIndex = SUGSWECTIndex8(TargetRec1)
		
		' Ninth entry: 3067 + 14 × 8 = 3179.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(8).Text = CStr(DataTable(3179, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(8).Text = CStr(DataTable(3180, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(8).SelectedIndex = DataTable(3181, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(8).Text = CStr(DataTable(3182, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(8).Text = CStr(DataTable(3183, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(8).Text = CStr(DataTable(3184, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(8).Text = CStr(DataTable(3185, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(8).Text = CStr(DataTable(3186, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(8).Text = CStr(DataTable(3187, TargetRec1))
		' txtToka(8) reads 3179 + 9 = 3188.
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(8).Text = CStr(DataTable(3188, TargetRec1))
		If SUGSWDOTIndex9(TargetRec1) = "" Then SUGSWDOTIndex9(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(8).SelectedIndex = SUGSWDOTIndex9(TargetRec1)
		If SUGSWDCTIndex9(TargetRec1) = "" Then SUGSWDCTIndex9(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(8).SelectedIndex = SUGSWDCTIndex9(TargetRec1)
		If SUGSWEOTIndex9(TargetRec1) = "" Then SUGSWEOTIndex9(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(8).SelectedIndex = SUGSWEOTIndex9(TargetRec1)
		If SUGSWECTIndex9(TargetRec1) = "" Then SUGSWECTIndex9(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(8).SelectedIndex = SUGSWECTIndex9(TargetRec1)
		
		' Tenth entry, control index 9: 3067 + 14 × 9 = 3193, with txtToka at 3202.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(9).Text = CStr(DataTable(3193, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(9).Text = CStr(DataTable(3194, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(9).SelectedIndex = DataTable(3195, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(9).Text = CStr(DataTable(3196, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(9).Text = CStr(DataTable(3197, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(9).Text = CStr(DataTable(3198, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(9).Text = CStr(DataTable(3199, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(9).Text = CStr(DataTable(3200, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(9).Text = CStr(DataTable(3201, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(9).Text = CStr(DataTable(3202, TargetRec1))
		' From here the arrays carry two-digit suffixes, 10 to 12, still one above the control
		' index.
		If SUGSWDOTIndex10(TargetRec1) = "" Then SUGSWDOTIndex10(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(9).SelectedIndex = SUGSWDOTIndex10(TargetRec1)
		If SUGSWDCTIndex10(TargetRec1) = "" Then SUGSWDCTIndex10(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(9).SelectedIndex = SUGSWDCTIndex10(TargetRec1)
		If SUGSWEOTIndex10(TargetRec1) = "" Then SUGSWEOTIndex10(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(9).SelectedIndex = SUGSWEOTIndex10(TargetRec1)
		If SUGSWECTIndex10(TargetRec1) = "" Then SUGSWECTIndex10(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(9).SelectedIndex = SUGSWECTIndex10(TargetRec1)
		
		' Eleventh entry, control index 10: 3067 + 14 × 10 = 3207, with cboKage(10) at 3209.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(10).Text = CStr(DataTable(3207, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(10).Text = CStr(DataTable(3208, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(10).SelectedIndex = DataTable(3209, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(10).Text = CStr(DataTable(3210, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(10).Text = CStr(DataTable(3211, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(10).Text = CStr(DataTable(3212, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(10).Text = CStr(DataTable(3213, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(10).Text = CStr(DataTable(3214, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(10).Text = CStr(DataTable(3215, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(10).Text = CStr(DataTable(3216, TargetRec1))
		' Suffix 11 goes with control index 10.
		If SUGSWDOTIndex11(TargetRec1) = "" Then SUGSWDOTIndex11(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(10).SelectedIndex = SUGSWDOTIndex11(TargetRec1)
		If SUGSWDCTIndex11(TargetRec1) = "" Then SUGSWDCTIndex11(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(10).SelectedIndex = SUGSWDCTIndex11(TargetRec1)
		If SUGSWEOTIndex11(TargetRec1) = "" Then SUGSWEOTIndex11(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(10).SelectedIndex = SUGSWEOTIndex11(TargetRec1)
		If SUGSWECTIndex11(TargetRec1) = "" Then SUGSWECTIndex11(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(10).SelectedIndex = SUGSWECTIndex11(TargetRec1)
		
		' Last entry, control index 11: 3067 + 14 × 11 = 3221. Its block runs to 3234.
		My.Forms.frmWetSyaheiUsuigaiheki.txt1(11).Text = CStr(DataTable(3221, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt2(11).Text = CStr(DataTable(3222, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.cboKage(11).SelectedIndex = DataTable(3223, TargetRec1)
		My.Forms.frmWetSyaheiUsuigaiheki.txt3(11).Text = CStr(DataTable(3224, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt4(11).Text = CStr(DataTable(3225, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt5(11).Text = CStr(DataTable(3226, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt6(11).Text = CStr(DataTable(3227, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt8(11).Text = CStr(DataTable(3228, TargetRec1))
		My.Forms.frmWetSyaheiUsuigaiheki.txt9(11).Text = CStr(DataTable(3229, TargetRec1))
		' txtToka(11) reads 3221 + 9 = 3230. Columns 3231 to 3234 complete the block and are not
		' read.
		My.Forms.frmWetSyaheiUsuigaiheki.txtToka(11).Text = CStr(DataTable(3230, TargetRec1))
		If SUGSWDOTIndex12(TargetRec1) = "" Then SUGSWDOTIndex12(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituStart(11).SelectedIndex = SUGSWDOTIndex12(TargetRec1)
		If SUGSWDCTIndex12(TargetRec1) = "" Then SUGSWDCTIndex12(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboHeijituEnd(11).SelectedIndex = SUGSWDCTIndex12(TargetRec1)
		If SUGSWEOTIndex12(TargetRec1) = "" Then SUGSWEOTIndex12(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuStart(11).SelectedIndex = SUGSWEOTIndex12(TargetRec1)
		If SUGSWECTIndex12(TargetRec1) = "" Then SUGSWECTIndex12(TargetRec1) = -1
		My.Forms.frmWetSyaheiUsuigaiheki.cboSyumatuEnd(11).SelectedIndex = SUGSWECTIndex12(TargetRec1)
		' The count sits at 3235, the first column after the twelfth block (3221 + 14), so a
		' thirteenth block at the same stride would land on it. All twelve entries above are
		' written whatever this count holds; it is set last and does not limit how many entries
		' are filled.
		My.Forms.frmWetSyaheiUsuigaiheki.txtKazu.Text = CStr(DataTable(3235, TargetRec1))

    End Sub

End Class
