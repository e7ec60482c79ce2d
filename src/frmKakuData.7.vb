' Fills the controls of frmKagu from the record selected by TargetRec1. Text boxes take values
' converted with CStr from fixed columns of the two-dimensional DataTable, indexed as (column,
' record). 120 combo boxes take their SelectedIndex from twelve families of per-record arrays,
' with ten arrays (Index1 to Index10) in each family. Before any combo is set, GetKaguData
' rewrites that record's array entries so that a value equal to Nothing, or equal to 448, becomes
' -1, and these rewrites stay in the shared arrays after the call. TargetRec1, DataTable and every
' array are shared state, so TargetRec1 must name a loaded record before the call.
Partial Friend Class frmKakuData
	Inherits System.Windows.Forms.Form
#Region "Vb source code"
    ''' <summary>
    ''' Loads one record into frmKagu and returns nothing; its results are the filled controls and
    ''' the rewritten array entries. Each array entry goes through the same steps in order: the
    ''' Nothing check, then the 448 check, then assignment to its combo. Slot k of the form (control
    ''' suffix _k, 0 to 9) reads the arrays named Index(k+1) and DataTable columns 4170+16k to
    ''' 4173+16k. For example, slot 4 uses Index5 and columns 4234 to 4237. A TargetRec1 outside the
    ''' arrays' bounds throws IndexOutOfRangeException here, before any control changes.
    ''' </summary>
    Public Sub GetKaguData()

        ' For a value-type element, comparing with Nothing tests against the type's default value,
        ' so if these arrays hold numbers, an entry of 0 also matches and is stored back as -1.
        ' This first family feeds the _cboSKDayStartTime_ combos, IndexN going to suffix N-1. The
        ' whole pass must run before the combo assignments, because ComboBox throws
        ' ArgumentOutOfRangeException for a SelectedIndex below -1 or not below its item count.
        If SKDST2Index1(TargetRec1) = Nothing Then
            SKDST2Index1(TargetRec1) = -1
        End If
        If SKDST2Index2(TargetRec1) = Nothing Then
            SKDST2Index2(TargetRec1) = -1
        End If
        If SKDST2Index3(TargetRec1) = Nothing Then
            SKDST2Index3(TargetRec1) = -1
        End If
        If SKDST2Index4(TargetRec1) = Nothing Then
            SKDST2Index4(TargetRec1) = -1
        End If
        If SKDST2Index5(TargetRec1) = Nothing Then
            SKDST2Index5(TargetRec1) = -1
        End If
        If SKDST2Index6(TargetRec1) = Nothing Then
            SKDST2Index6(TargetRec1) = -1
        End If
        If SKDST2Index7(TargetRec1) = Nothing Then
            SKDST2Index7(TargetRec1) = -1
        End If
        If SKDST2Index8(TargetRec1) = Nothing Then
            SKDST2Index8(TargetRec1) = -1
        End If
        If SKDST2Index9(TargetRec1) = Nothing Then
            SKDST2Index9(TargetRec1) = -1
        End If
        If SKDST2Index10(TargetRec1) = Nothing Then
            SKDST2Index10(TargetRec1) = -1
        End If


        ' Saturday counterpart of the family above: after this pass, entry IndexN reaches
        ' _cboSKSatDayStartTime_(N-1), so Index1 goes to _0 and Index10 to _9.
        If SKSatST2Index1(TargetRec1) = Nothing Then
            SKSatST2Index1(TargetRec1) = -1
        End If
        If SKSatST2Index2(TargetRec1) = Nothing Then
            SKSatST2Index2(TargetRec1) = -1
        End If
        If SKSatST2Index3(TargetRec1) = Nothing Then
            SKSatST2Index3(TargetRec1) = -1
        End If
        If SKSatST2Index4(TargetRec1) = Nothing Then
            SKSatST2Index4(TargetRec1) = -1
        End If
        If SKSatST2Index5(TargetRec1) = Nothing Then
            SKSatST2Index5(TargetRec1) = -1
        End If
        If SKSatST2Index6(TargetRec1) = Nothing Then
            SKSatST2Index6(TargetRec1) = -1
        End If
        If SKSatST2Index7(TargetRec1) = Nothing Then
            SKSatST2Index7(TargetRec1) = -1
        End If
        If SKSatST2Index8(TargetRec1) = Nothing Then
            SKSatST2Index8(TargetRec1) = -1
        End If
        If SKSatST2Index9(TargetRec1) = Nothing Then
            SKSatST2Index9(TargetRec1) = -1
        End If
        If SKSatST2Index10(TargetRec1) = Nothing Then
            SKSatST2Index10(TargetRec1) = -1
        End If


        ' The Sunday start family gets the same treatment and later feeds _cboSKSunDayStartTime_0
        ' to _9. The entries are changed in place, so any later reader of these arrays sees -1
        ' rather than the original empty value.
        If SKSunST2Index1(TargetRec1) = Nothing Then
            SKSunST2Index1(TargetRec1) = -1
        End If
        If SKSunST2Index2(TargetRec1) = Nothing Then
            SKSunST2Index2(TargetRec1) = -1
        End If
        If SKSunST2Index3(TargetRec1) = Nothing Then
            SKSunST2Index3(TargetRec1) = -1
        End If
        If SKSunST2Index4(TargetRec1) = Nothing Then
            SKSunST2Index4(TargetRec1) = -1
        End If
        If SKSunST2Index5(TargetRec1) = Nothing Then
            SKSunST2Index5(TargetRec1) = -1
        End If
        If SKSunST2Index6(TargetRec1) = Nothing Then
            SKSunST2Index6(TargetRec1) = -1
        End If
        If SKSunST2Index7(TargetRec1) = Nothing Then
            SKSunST2Index7(TargetRec1) = -1
        End If
        If SKSunST2Index8(TargetRec1) = Nothing Then
            SKSunST2Index8(TargetRec1) = -1
        End If
        If SKSunST2Index9(TargetRec1) = Nothing Then
            SKSunST2Index9(TargetRec1) = -1
        End If
        If SKSunST2Index10(TargetRec1) = Nothing Then
            SKSunST2Index10(TargetRec1) = -1
        End If


        ' The SKDET2 family feeds _cboSKDayEndTime_0 to _9, again with IndexN going to suffix N-1,
        ' e.g. SKDET2Index7 lands in _cboSKDayEndTime_6.
        If SKDET2Index1(TargetRec1) = Nothing Then
            SKDET2Index1(TargetRec1) = -1
        End If
        If SKDET2Index2(TargetRec1) = Nothing Then
            SKDET2Index2(TargetRec1) = -1
        End If
        If SKDET2Index3(TargetRec1) = Nothing Then
            SKDET2Index3(TargetRec1) = -1
        End If
        If SKDET2Index4(TargetRec1) = Nothing Then
            SKDET2Index4(TargetRec1) = -1
        End If
        If SKDET2Index5(TargetRec1) = Nothing Then
            SKDET2Index5(TargetRec1) = -1
        End If
        If SKDET2Index6(TargetRec1) = Nothing Then
            SKDET2Index6(TargetRec1) = -1
        End If
        If SKDET2Index7(TargetRec1) = Nothing Then
            SKDET2Index7(TargetRec1) = -1
        End If
        If SKDET2Index8(TargetRec1) = Nothing Then
            SKDET2Index8(TargetRec1) = -1
        End If
        If SKDET2Index9(TargetRec1) = Nothing Then
            SKDET2Index9(TargetRec1) = -1
        End If
        If SKDET2Index10(TargetRec1) = Nothing Then
            SKDET2Index10(TargetRec1) = -1
        End If


        ' The SKSatET2 entries end up in the _cboSKSatDayEndTime_ combos; normalising them here
        ' keeps those ten assignments from receiving a value ComboBox would reject.
        If SKSatET2Index1(TargetRec1) = Nothing Then
            SKSatET2Index1(TargetRec1) = -1
        End If
        If SKSatET2Index2(TargetRec1) = Nothing Then
            SKSatET2Index2(TargetRec1) = -1
        End If
        If SKSatET2Index3(TargetRec1) = Nothing Then
            SKSatET2Index3(TargetRec1) = -1
        End If
        If SKSatET2Index4(TargetRec1) = Nothing Then
            SKSatET2Index4(TargetRec1) = -1
        End If
        If SKSatET2Index5(TargetRec1) = Nothing Then
            SKSatET2Index5(TargetRec1) = -1
        End If
        If SKSatET2Index6(TargetRec1) = Nothing Then
            SKSatET2Index6(TargetRec1) = -1
        End If
        If SKSatET2Index7(TargetRec1) = Nothing Then
            SKSatET2Index7(TargetRec1) = -1
        End If
        If SKSatET2Index8(TargetRec1) = Nothing Then
            SKSatET2Index8(TargetRec1) = -1
        End If
        If SKSatET2Index9(TargetRec1) = Nothing Then
            SKSatET2Index9(TargetRec1) = -1
        End If
        If SKSatET2Index10(TargetRec1) = Nothing Then
            SKSatET2Index10(TargetRec1) = -1
        End If


        ' The SKSunET2 family feeds _cboSKSunDayEndTime_0 to _9; each of its ten entries is
        ' checked separately, so one empty slot does not affect the others.
        If SKSunET2Index1(TargetRec1) = Nothing Then
            SKSunET2Index1(TargetRec1) = -1
        End If
        If SKSunET2Index2(TargetRec1) = Nothing Then
            SKSunET2Index2(TargetRec1) = -1
        End If
        If SKSunET2Index3(TargetRec1) = Nothing Then
            SKSunET2Index3(TargetRec1) = -1
        End If
        If SKSunET2Index4(TargetRec1) = Nothing Then
            SKSunET2Index4(TargetRec1) = -1
        End If
        If SKSunET2Index5(TargetRec1) = Nothing Then
            SKSunET2Index5(TargetRec1) = -1
        End If
        If SKSunET2Index6(TargetRec1) = Nothing Then
            SKSunET2Index6(TargetRec1) = -1
        End If
        If SKSunET2Index7(TargetRec1) = Nothing Then
            SKSunET2Index7(TargetRec1) = -1
        End If
        If SKSunET2Index8(TargetRec1) = Nothing Then
            SKSunET2Index8(TargetRec1) = -1
        End If
        If SKSunET2Index9(TargetRec1) = Nothing Then
            SKSunET2Index9(TargetRec1) = -1
        End If
        If SKSunET2Index10(TargetRec1) = Nothing Then
            SKSunET2Index10(TargetRec1) = -1
        End If

        ' The SKEST2 family feeds the _cboSKEndStartTime_ combos. Its Index1 entry is tested
        ' against Nothing once more just before slot 0 is assigned, which has no further effect
        ' once this pass has run.
        If SKEST2Index1(TargetRec1) = Nothing Then
            SKEST2Index1(TargetRec1) = -1
        End If
        If SKEST2Index2(TargetRec1) = Nothing Then
            SKEST2Index2(TargetRec1) = -1
        End If
        If SKEST2Index3(TargetRec1) = Nothing Then
            SKEST2Index3(TargetRec1) = -1
        End If
        If SKEST2Index4(TargetRec1) = Nothing Then
            SKEST2Index4(TargetRec1) = -1
        End If
        If SKEST2Index5(TargetRec1) = Nothing Then
            SKEST2Index5(TargetRec1) = -1
        End If
        If SKEST2Index6(TargetRec1) = Nothing Then
            SKEST2Index6(TargetRec1) = -1
        End If
        If SKEST2Index7(TargetRec1) = Nothing Then
            SKEST2Index7(TargetRec1) = -1
        End If
        If SKEST2Index8(TargetRec1) = Nothing Then
            SKEST2Index8(TargetRec1) = -1
        End If
        If SKEST2Index9(TargetRec1) = Nothing Then
            SKEST2Index9(TargetRec1) = -1
        End If
        If SKEST2Index10(TargetRec1) = Nothing Then
            SKEST2Index10(TargetRec1) = -1
        End If

        ' The SKSatEST2 family feeds _cboSKSatEndStartTime_0 to _9. The mapping is the same as the
        ' other families: SKSatEST2Index3 goes to _cboSKSatEndStartTime_2.
        If SKSatEST2Index1(TargetRec1) = Nothing Then
            SKSatEST2Index1(TargetRec1) = -1
        End If
        If SKSatEST2Index2(TargetRec1) = Nothing Then
            SKSatEST2Index2(TargetRec1) = -1
        End If
        If SKSatEST2Index3(TargetRec1) = Nothing Then
            SKSatEST2Index3(TargetRec1) = -1
        End If
        If SKSatEST2Index4(TargetRec1) = Nothing Then
            SKSatEST2Index4(TargetRec1) = -1
        End If
        If SKSatEST2Index5(TargetRec1) = Nothing Then
            SKSatEST2Index5(TargetRec1) = -1
        End If
        If SKSatEST2Index6(TargetRec1) = Nothing Then
            SKSatEST2Index6(TargetRec1) = -1
        End If
        If SKSatEST2Index7(TargetRec1) = Nothing Then
            SKSatEST2Index7(TargetRec1) = -1
        End If
        If SKSatEST2Index8(TargetRec1) = Nothing Then
            SKSatEST2Index8(TargetRec1) = -1
        End If
        If SKSatEST2Index9(TargetRec1) = Nothing Then
            SKSatEST2Index9(TargetRec1) = -1
        End If
        If SKSatEST2Index10(TargetRec1) = Nothing Then
            SKSatEST2Index10(TargetRec1) = -1
        End If

        ' The SKSunEST2 family feeds the _cboSKSunEndStartTime_ combos. After this line an empty
        ' entry holds -1, which a ComboBox shows as no item selected.
        If SKSunEST2Index1(TargetRec1) = Nothing Then
            SKSunEST2Index1(TargetRec1) = -1
        End If
        If SKSunEST2Index2(TargetRec1) = Nothing Then
            SKSunEST2Index2(TargetRec1) = -1
        End If
        If SKSunEST2Index3(TargetRec1) = Nothing Then
            SKSunEST2Index3(TargetRec1) = -1
        End If
        If SKSunEST2Index4(TargetRec1) = Nothing Then
            SKSunEST2Index4(TargetRec1) = -1
        End If
        If SKSunEST2Index5(TargetRec1) = Nothing Then
            SKSunEST2Index5(TargetRec1) = -1
        End If
        If SKSunEST2Index6(TargetRec1) = Nothing Then
            SKSunEST2Index6(TargetRec1) = -1
        End If
        If SKSunEST2Index7(TargetRec1) = Nothing Then
            SKSunEST2Index7(TargetRec1) = -1
        End If
        If SKSunEST2Index8(TargetRec1) = Nothing Then
            SKSunEST2Index8(TargetRec1) = -1
        End If
        If SKSunEST2Index9(TargetRec1) = Nothing Then
            SKSunEST2Index9(TargetRec1) = -1
        End If
        If SKSunEST2Index10(TargetRec1) = Nothing Then
            SKSunEST2Index10(TargetRec1) = -1
        End If


        ' The SKEET2 family feeds _cboSKEndEndTime_0 to _9; this and the two families after it
        ' complete the twelve, 120 entries in all for the record.
        If SKEET2Index1(TargetRec1) = Nothing Then
            SKEET2Index1(TargetRec1) = -1
        End If
        If SKEET2Index2(TargetRec1) = Nothing Then
            SKEET2Index2(TargetRec1) = -1
        End If
        If SKEET2Index3(TargetRec1) = Nothing Then
            SKEET2Index3(TargetRec1) = -1
        End If
        If SKEET2Index4(TargetRec1) = Nothing Then
            SKEET2Index4(TargetRec1) = -1
        End If
        If SKEET2Index5(TargetRec1) = Nothing Then
            SKEET2Index5(TargetRec1) = -1
        End If
        If SKEET2Index6(TargetRec1) = Nothing Then
            SKEET2Index6(TargetRec1) = -1
        End If
        If SKEET2Index7(TargetRec1) = Nothing Then
            SKEET2Index7(TargetRec1) = -1
        End If
        If SKEET2Index8(TargetRec1) = Nothing Then
            SKEET2Index8(TargetRec1) = -1
        End If
        If SKEET2Index9(TargetRec1) = Nothing Then
            SKEET2Index9(TargetRec1) = -1
        End If
        If SKEET2Index10(TargetRec1) = Nothing Then
            SKEET2Index10(TargetRec1) = -1
        End If


        ' The SKSatEET2 family feeds the _cboSKSatEndEndTime_ combos, with IndexN going to suffix
        ' N-1 as elsewhere.
        If SKSatEET2Index1(TargetRec1) = Nothing Then
            SKSatEET2Index1(TargetRec1) = -1
        End If
        If SKSatEET2Index2(TargetRec1) = Nothing Then
            SKSatEET2Index2(TargetRec1) = -1
        End If
        If SKSatEET2Index3(TargetRec1) = Nothing Then
            SKSatEET2Index3(TargetRec1) = -1
        End If
        If SKSatEET2Index4(TargetRec1) = Nothing Then
            SKSatEET2Index4(TargetRec1) = -1
        End If
        If SKSatEET2Index5(TargetRec1) = Nothing Then
            SKSatEET2Index5(TargetRec1) = -1
        End If
        If SKSatEET2Index6(TargetRec1) = Nothing Then
            SKSatEET2Index6(TargetRec1) = -1
        End If
        If SKSatEET2Index7(TargetRec1) = Nothing Then
            SKSatEET2Index7(TargetRec1) = -1
        End If
        If SKSatEET2Index8(TargetRec1) = Nothing Then
            SKSatEET2Index8(TargetRec1) = -1
        End If
        If SKSatEET2Index9(TargetRec1) = Nothing Then
            SKSatEET2Index9(TargetRec1) = -1
        End If
        If SKSatEET2Index10(TargetRec1) = Nothing Then
            SKSatEET2Index10(TargetRec1) = -1
        End If


        ' The last family, SKSunEET2, feeds _cboSKSunEndEndTime_0 to _9. After this point no entry
        ' for TargetRec1 in any family still equals Nothing.
        If SKSunEET2Index1(TargetRec1) = Nothing Then
            SKSunEET2Index1(TargetRec1) = -1
        End If
        If SKSunEET2Index2(TargetRec1) = Nothing Then
            SKSunEET2Index2(TargetRec1) = -1
        End If
        If SKSunEET2Index3(TargetRec1) = Nothing Then
            SKSunEET2Index3(TargetRec1) = -1
        End If
        If SKSunEET2Index4(TargetRec1) = Nothing Then
            SKSunEET2Index4(TargetRec1) = -1
        End If
        If SKSunEET2Index5(TargetRec1) = Nothing Then
            SKSunEET2Index5(TargetRec1) = -1
        End If
        If SKSunEET2Index6(TargetRec1) = Nothing Then
            SKSunEET2Index6(TargetRec1) = -1
        End If
        If SKSunEET2Index7(TargetRec1) = Nothing Then
            SKSunEET2Index7(TargetRec1) = -1
        End If
        If SKSunEET2Index8(TargetRec1) = Nothing Then
            SKSunEET2Index8(TargetRec1) = -1
        End If
        If SKSunEET2Index9(TargetRec1) = Nothing Then
            SKSunEET2Index9(TargetRec1) = -1
        End If
        If SKSunEET2Index10(TargetRec1) = Nothing Then
            SKSunEET2Index10(TargetRec1) = -1
        End If

        ' The three header boxes read fixed columns 728 to 730, separate from the per-slot stride
        ' of 16 used below. CStr throws if a cell holds a value it cannot convert, which stops the
        ' fill partway through.
        frmKagu.txt1.Text = CStr(DataTable(728, TargetRec1))
        frmKagu.txt2.Text = CStr(DataTable(729, TargetRec1))
        frmKagu.txt5.Text = CStr(DataTable(730, TargetRec1))
        ' Slot 0 text comes from four consecutive columns starting at 4170. Each later slot starts
        ' 16 columns further on, so in the range 4170 to 4329 only four of every sixteen columns
        ' are read here.
        frmKagu._txt1_0.Text = CStr(DataTable(4170, TargetRec1))
        frmKagu._txt3_0.Text = CStr(DataTable(4171, TargetRec1))
        frmKagu._txt5_0.Text = CStr(DataTable(4172, TargetRec1))
        frmKagu._txt6_0.Text = CStr(DataTable(4173, TargetRec1))

        'Start
        If SKDST2Index1(TargetRec1) = 448 Then SKDST2Index1(TargetRec1) = -1
        ' For slot 0, the 448 check sits directly before each assignment. An entry that was empty
        ' already holds -1 from the first pass and passes through unchanged; an entry of 448 is
        ' written back as -1 before it reaches the combo.
        frmKagu._cboSKDayStartTime_0.SelectedIndex = SKDST2Index1(TargetRec1) 'Day Start Time
        If SKDET2Index1(TargetRec1) = 448 Then SKDET2Index1(TargetRec1) = -1
        ' Each SelectedIndex assignment that changes the current index raises that combo's
        ' SelectedIndexChanged event, so any handler wired on frmKagu runs in the middle of this
        ' fill.
        frmKagu._cboSKDayEndTime_0.SelectedIndex = SKDET2Index1(TargetRec1) 'Day End Time
        If SKEST2Index1(TargetRec1) = Nothing Then SKEST2Index1(TargetRec1) = -1
        If SKEST2Index1(TargetRec1) = 448 Then SKEST2Index1(TargetRec1) = -1
        frmKagu._cboSKEndStartTime_0.SelectedIndex = SKEST2Index1(TargetRec1) 'End Start Time
        If SKEET2Index1(TargetRec1) = 448 Then SKEET2Index1(TargetRec1) = -1
        frmKagu._cboSKEndEndTime_0.SelectedIndex = SKEET2Index1(TargetRec1) 'End End Time

        ' The Saturday row of slot 0 follows the same check-then-assign order, using the Index1
        ' entry of each of the four Saturday families.
        If SKSatST2Index1(TargetRec1) = 448 Then SKSatST2Index1(TargetRec1) = -1
        frmKagu._cboSKSatDayStartTime_0.SelectedIndex = SKSatST2Index1(TargetRec1) 'Day Start Time
        If SKSatET2Index1(TargetRec1) = 448 Then SKSatET2Index1(TargetRec1) = -1
        frmKagu._cboSKSatDayEndTime_0.SelectedIndex = SKSatET2Index1(TargetRec1) 'Day End Time
        If SKSatEST2Index1(TargetRec1) = Nothing Then SKSatEST2Index1(TargetRec1) = -1
        If SKSatEST2Index1(TargetRec1) = 448 Then SKSatEST2Index1(TargetRec1) = -1
        frmKagu._cboSKSatEndStartTime_0.SelectedIndex = SKSatEST2Index1(TargetRec1) 'End Start Time
        If SKSatEET2Index1(TargetRec1) = 448 Then SKSatEET2Index1(TargetRec1) = -1
        frmKagu._cboSKSatEndEndTime_0.SelectedIndex = SKSatEET2Index1(TargetRec1) 'End End Time

        ' The Sunday row of slot 0: an entry that was empty or 448 reaches these combos as -1, and
        ' any other value must already be a valid item index.
        If SKSunST2Index1(TargetRec1) = Nothing Then SKSunST2Index1(TargetRec1) = -1
        If SKSunST2Index1(TargetRec1) = 448 Then SKSunST2Index1(TargetRec1) = -1
        frmKagu._cboSKSunDayStartTime_0.SelectedIndex = SKSunST2Index1(TargetRec1) 'Day Start Time
        If SKSunET2Index1(TargetRec1) = Nothing Then SKSunET2Index1(TargetRec1) = -1
        If SKSunET2Index1(TargetRec1) = 448 Then SKSunET2Index1(TargetRec1) = -1
        frmKagu._cboSKSunDayEndTime_0.SelectedIndex = SKSunET2Index1(TargetRec1) 'Day End Time
        If SKSunEST2Index1(TargetRec1) = 448 Then SKSunEST2Index1(TargetRec1) = -1
        frmKagu._cboSKSunEndStartTime_0.SelectedIndex = SKSunEST2Index1(TargetRec1) 'End Start Time
        If SKSunEET2Index1(TargetRec1) = 448 Then SKSunEET2Index1(TargetRec1) = -1
        frmKagu._cboSKSunEndEndTime_0.SelectedIndex = SKSunEET2Index1(TargetRec1) 'End End Time

        ' Slot 1 text starts at column 4186, that is 4170 + 16 × 1, and runs to 4189. The value
        ' put in _txt3_1 here is replaced again near the end of the method.
        frmKagu._txt1_1.Text = CStr(DataTable(4186, TargetRec1))
        frmKagu._txt3_1.Text = CStr(DataTable(4187, TargetRec1))
        frmKagu._txt5_1.Text = CStr(DataTable(4188, TargetRec1))
        frmKagu._txt6_1.Text = CStr(DataTable(4189, TargetRec1))

        'Start
        If SKDST2Index2(TargetRec1) = 448 Then SKDST2Index2(TargetRec1) = -1
        ' Slot 1 combos take the Index2 entries, one above the control suffix, and each is checked
        ' for 448 on the line directly before its assignment.
        frmKagu._cboSKDayStartTime_1.SelectedIndex = SKDST2Index2(TargetRec1) 'Day Start Time
        If SKDET2Index2(TargetRec1) = 448 Then SKDET2Index2(TargetRec1) = -1
        frmKagu._cboSKDayEndTime_1.SelectedIndex = SKDET2Index2(TargetRec1) 'Day End Time
        If SKEST2Index2(TargetRec1) = 448 Then SKEST2Index2(TargetRec1) = -1
        frmKagu._cboSKEndStartTime_1.SelectedIndex = SKEST2Index2(TargetRec1) 'End Start Time
        If SKEET2Index2(TargetRec1) = 448 Then SKEET2Index2(TargetRec1) = -1
        frmKagu._cboSKEndEndTime_1.SelectedIndex = SKEET2Index2(TargetRec1) 'End End Time

        ' Saturday row of slot 1. The 448 rewrite stays in SKSatST2Index2 and its siblings after
        ' the call, not just in what the combo shows.
        If SKSatST2Index2(TargetRec1) = 448 Then SKSatST2Index2(TargetRec1) = -1
        frmKagu._cboSKSatDayStartTime_1.SelectedIndex = SKSatST2Index2(TargetRec1) 'Sat Day Start Time
        If SKSatET2Index2(TargetRec1) = 448 Then SKSatET2Index2(TargetRec1) = -1
        frmKagu._cboSKSatDayEndTime_1.SelectedIndex = SKSatET2Index2(TargetRec1) 'Sat Day End Time
        If SKSatEST2Index2(TargetRec1) = 448 Then SKSatEST2Index2(TargetRec1) = -1
        frmKagu._cboSKSatEndStartTime_1.SelectedIndex = SKSatEST2Index2(TargetRec1) 'Sat End Start Time
        If SKSatEET2Index2(TargetRec1) = 448 Then SKSatEET2Index2(TargetRec1) = -1
        frmKagu._cboSKSatEndEndTime_1.SelectedIndex = SKSatEET2Index2(TargetRec1) 'Sat End End Time

        ' Sunday row of slot 1. This is the last slot whose 448 checks are interleaved with its
        ' assignments.
        If SKSunST2Index2(TargetRec1) = 448 Then SKSunST2Index2(TargetRec1) = -1
        frmKagu._cboSKSunDayStartTime_1.SelectedIndex = SKSunST2Index2(TargetRec1) 'Sun Day Start Time
        If SKSunET2Index2(TargetRec1) = 448 Then SKSunET2Index2(TargetRec1) = -1
        frmKagu._cboSKSunDayEndTime_1.SelectedIndex = SKSunET2Index2(TargetRec1) 'Sun Day End Time
        If SKSunEST2Index2(TargetRec1) = 448 Then SKSunEST2Index2(TargetRec1) = -1
        frmKagu._cboSKSunEndStartTime_1.SelectedIndex = SKSunEST2Index2(TargetRec1) 'Sun End Start Time
        If SKSunEET2Index2(TargetRec1) = 448 Then SKSunEET2Index2(TargetRec1) = -1
        frmKagu._cboSKSunEndEndTime_1.SelectedIndex = SKSunEET2Index2(TargetRec1) 'Sun End End Time

        ' From here on, the 448 rewrite for Index3 through Index10 of all twelve families is done
        ' as one block. It runs ahead of the slot 2 to 9 assignments further down, which copy the
        ' entries without checking them again. Any new rule for those slots has to stay above
        ' those assignments.
        If SKDST2Index3(TargetRec1) = 448 Then SKDST2Index3(TargetRec1) = -1
        If SKDET2Index3(TargetRec1) = 448 Then SKDET2Index3(TargetRec1) = -1
        If SKEST2Index3(TargetRec1) = 448 Then SKEST2Index3(TargetRec1) = -1
        If SKEET2Index3(TargetRec1) = 448 Then SKEET2Index3(TargetRec1) = -1
        If SKSatST2Index3(TargetRec1) = 448 Then SKSatST2Index3(TargetRec1) = -1
        If SKSatET2Index3(TargetRec1) = 448 Then SKSatET2Index3(TargetRec1) = -1
        If SKSatEST2Index3(TargetRec1) = 448 Then SKSatEST2Index3(TargetRec1) = -1
        If SKSatEET2Index3(TargetRec1) = 448 Then SKSatEET2Index3(TargetRec1) = -1
        If SKSunST2Index3(TargetRec1) = 448 Then SKSunST2Index3(TargetRec1) = -1
        If SKSunET2Index3(TargetRec1) = 448 Then SKSunET2Index3(TargetRec1) = -1
        If SKSunEST2Index3(TargetRec1) = 448 Then SKSunEST2Index3(TargetRec1) = -1
        If SKSunEET2Index3(TargetRec1) = 448 Then SKSunEET2Index3(TargetRec1) = -1

        ' The Index4 entries of all twelve families are the values the _3 combos receive below.
        If SKDST2Index4(TargetRec1) = 448 Then SKDST2Index4(TargetRec1) = -1
        If SKDET2Index4(TargetRec1) = 448 Then SKDET2Index4(TargetRec1) = -1
        If SKEST2Index4(TargetRec1) = 448 Then SKEST2Index4(TargetRec1) = -1
        If SKEET2Index4(TargetRec1) = 448 Then SKEET2Index4(TargetRec1) = -1
        If SKSatST2Index4(TargetRec1) = 448 Then SKSatST2Index4(TargetRec1) = -1
        If SKSatET2Index4(TargetRec1) = 448 Then SKSatET2Index4(TargetRec1) = -1
        If SKSatEST2Index4(TargetRec1) = 448 Then SKSatEST2Index4(TargetRec1) = -1
        If SKSatEET2Index4(TargetRec1) = 448 Then SKSatEET2Index4(TargetRec1) = -1
        If SKSunST2Index4(TargetRec1) = 448 Then SKSunST2Index4(TargetRec1) = -1
        If SKSunET2Index4(TargetRec1) = 448 Then SKSunET2Index4(TargetRec1) = -1
        If SKSunEST2Index4(TargetRec1) = 448 Then SKSunEST2Index4(TargetRec1) = -1
        If SKSunEET2Index4(TargetRec1) = 448 Then SKSunEET2Index4(TargetRec1) = -1

        ' The Index5 entries, used later by the twelve combos with suffix _4.
        If SKDST2Index5(TargetRec1) = 448 Then SKDST2Index5(TargetRec1) = -1
        If SKDET2Index5(TargetRec1) = 448 Then SKDET2Index5(TargetRec1) = -1
        If SKEST2Index5(TargetRec1) = 448 Then SKEST2Index5(TargetRec1) = -1
        If SKEET2Index5(TargetRec1) = 448 Then SKEET2Index5(TargetRec1) = -1
        If SKSatST2Index5(TargetRec1) = 448 Then SKSatST2Index5(TargetRec1) = -1
        If SKSatET2Index5(TargetRec1) = 448 Then SKSatET2Index5(TargetRec1) = -1
        If SKSatEST2Index5(TargetRec1) = 448 Then SKSatEST2Index5(TargetRec1) = -1
        If SKSatEET2Index5(TargetRec1) = 448 Then SKSatEET2Index5(TargetRec1) = -1
        If SKSunST2Index5(TargetRec1) = 448 Then SKSunST2Index5(TargetRec1) = -1
        If SKSunET2Index5(TargetRec1) = 448 Then SKSunET2Index5(TargetRec1) = -1
        If SKSunEST2Index5(TargetRec1) = 448 Then SKSunEST2Index5(TargetRec1) = -1
        If SKSunEET2Index5(TargetRec1) = 448 Then SKSunEET2Index5(TargetRec1) = -1

        ' The Index6 entries, copied later into the _5 combos.
        If SKDST2Index6(TargetRec1) = 448 Then SKDST2Index6(TargetRec1) = -1
        If SKDET2Index6(TargetRec1) = 448 Then SKDET2Index6(TargetRec1) = -1
        If SKEST2Index6(TargetRec1) = 448 Then SKEST2Index6(TargetRec1) = -1
        If SKEET2Index6(TargetRec1) = 448 Then SKEET2Index6(TargetRec1) = -1
        If SKSatST2Index6(TargetRec1) = 448 Then SKSatST2Index6(TargetRec1) = -1
        If SKSatET2Index6(TargetRec1) = 448 Then SKSatET2Index6(TargetRec1) = -1
        If SKSatEST2Index6(TargetRec1) = 448 Then SKSatEST2Index6(TargetRec1) = -1
        If SKSatEET2Index6(TargetRec1) = 448 Then SKSatEET2Index6(TargetRec1) = -1
        If SKSunST2Index6(TargetRec1) = 448 Then SKSunST2Index6(TargetRec1) = -1
        If SKSunET2Index6(TargetRec1) = 448 Then SKSunET2Index6(TargetRec1) = -1
        If SKSunEST2Index6(TargetRec1) = 448 Then SKSunEST2Index6(TargetRec1) = -1
        If SKSunEET2Index6(TargetRec1) = 448 Then SKSunEET2Index6(TargetRec1) = -1

        ' The Index7 entries, copied later into the _6 combos.
        If SKDST2Index7(TargetRec1) = 448 Then SKDST2Index7(TargetRec1) = -1
        If SKDET2Index7(TargetRec1) = 448 Then SKDET2Index7(TargetRec1) = -1
        If SKEST2Index7(TargetRec1) = 448 Then SKEST2Index7(TargetRec1) = -1
        If SKEET2Index7(TargetRec1) = 448 Then SKEET2Index7(TargetRec1) = -1
        If SKSatST2Index7(TargetRec1) = 448 Then SKSatST2Index7(TargetRec1) = -1
        If SKSatET2Index7(TargetRec1) = 448 Then SKSatET2Index7(TargetRec1) = -1
        If SKSatEST2Index7(TargetRec1) = 448 Then SKSatEST2Index7(TargetRec1) = -1
        If SKSatEET2Index7(TargetRec1) = 448 Then SKSatEET2Index7(TargetRec1) = -1
        If SKSunST2Index7(TargetRec1) = 448 Then SKSunST2Index7(TargetRec1) = -1
        If SKSunET2Index7(TargetRec1) = 448 Then SKSunET2Index7(TargetRec1) = -1
        If SKSunEST2Index7(TargetRec1) = 448 Then SKSunEST2Index7(TargetRec1) = -1
        If SKSunEET2Index7(TargetRec1) = 448 Then SKSunEET2Index7(TargetRec1) = -1

        ' The Index8 entries, destined for the _7 combos.
        If SKDST2Index8(TargetRec1) = 448 Then SKDST2Index8(TargetRec1) = -1
        If SKDET2Index8(TargetRec1) = 448 Then SKDET2Index8(TargetRec1) = -1
        If SKEST2Index8(TargetRec1) = 448 Then SKEST2Index8(TargetRec1) = -1
        If SKEET2Index8(TargetRec1) = 448 Then SKEET2Index8(TargetRec1) = -1
        If SKSatST2Index8(TargetRec1) = 448 Then SKSatST2Index8(TargetRec1) = -1
        If SKSatET2Index8(TargetRec1) = 448 Then SKSatET2Index8(TargetRec1) = -1
        If SKSatEST2Index8(TargetRec1) = 448 Then SKSatEST2Index8(TargetRec1) = -1
        If SKSatEET2Index8(TargetRec1) = 448 Then SKSatEET2Index8(TargetRec1) = -1
        If SKSunST2Index8(TargetRec1) = 448 Then SKSunST2Index8(TargetRec1) = -1
        If SKSunET2Index8(TargetRec1) = 448 Then SKSunET2Index8(TargetRec1) = -1
        If SKSunEST2Index8(TargetRec1) = 448 Then SKSunEST2Index8(TargetRec1) = -1
        If SKSunEET2Index8(TargetRec1) = 448 Then SKSunEET2Index8(TargetRec1) = -1

        ' The Index9 entries, destined for the _8 combos.
        If SKDST2Index9(TargetRec1) = 448 Then SKDST2Index9(TargetRec1) = -1
        If SKDET2Index9(TargetRec1) = 448 Then SKDET2Index9(TargetRec1) = -1
        If SKEST2Index9(TargetRec1) = 448 Then SKEST2Index9(TargetRec1) = -1
        If SKEET2Index9(TargetRec1) = 448 Then SKEET2Index9(TargetRec1) = -1
        If SKSatST2Index9(TargetRec1) = 448 Then SKSatST2Index9(TargetRec1) = -1
        If SKSatET2Index9(TargetRec1) = 448 Then SKSatET2Index9(TargetRec1) = -1
        If SKSatEST2Index9(TargetRec1) = 448 Then SKSatEST2Index9(TargetRec1) = -1
        If SKSatEET2Index9(TargetRec1) = 448 Then SKSatEET2Index9(TargetRec1) = -1
        If SKSunST2Index9(TargetRec1) = 448 Then SKSunST2Index9(TargetRec1) = -1
        If SKSunET2Index9(TargetRec1) = 448 Then SKSunET2Index9(TargetRec1) = -1
        If SKSunEST2Index9(TargetRec1) = 448 Then SKSunEST2Index9(TargetRec1) = -1
        If SKSunEET2Index9(TargetRec1) = 448 Then SKSunEET2Index9(TargetRec1) = -1

        ' The Index10 entries feed the _9 combos, the last slot on the form. Index10 is the
        ' highest array number this method reads.
        If SKDST2Index10(TargetRec1) = 448 Then SKDST2Index10(TargetRec1) = -1
        If SKDET2Index10(TargetRec1) = 448 Then SKDET2Index10(TargetRec1) = -1
        If SKEST2Index10(TargetRec1) = 448 Then SKEST2Index10(TargetRec1) = -1
        If SKEET2Index10(TargetRec1) = 448 Then SKEET2Index10(TargetRec1) = -1
        If SKSatST2Index10(TargetRec1) = 448 Then SKSatST2Index10(TargetRec1) = -1
        If SKSatET2Index10(TargetRec1) = 448 Then SKSatET2Index10(TargetRec1) = -1
        If SKSatEST2Index10(TargetRec1) = 448 Then SKSatEST2Index10(TargetRec1) = -1
        If SKSatEET2Index10(TargetRec1) = 448 Then SKSatEET2Index10(TargetRec1) = -1
        If SKSunST2Index10(TargetRec1) = 448 Then SKSunST2Index10(TargetRec1) = -1
        If SKSunET2Index10(TargetRec1) = 448 Then SKSunET2Index10(TargetRec1) = -1
        If SKSunEST2Index10(TargetRec1) = 448 Then SKSunEST2Index10(TargetRec1) = -1
        If SKSunEET2Index10(TargetRec1) = 448 Then SKSunEET2Index10(TargetRec1) = -1


        ' Slot 2 text: 4170 + 16 × 2 = 4202, through column 4205.
        frmKagu._txt1_2.Text = CStr(DataTable(4202, TargetRec1))
        frmKagu._txt3_2.Text = CStr(DataTable(4203, TargetRec1))
        frmKagu._txt5_2.Text = CStr(DataTable(4204, TargetRec1))
        frmKagu._txt6_2.Text = CStr(DataTable(4205, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_2.SelectedIndex = SKDST2Index3(TargetRec1) 'Day Start Time
        ' The slot 2 combos read Index3 entries, which the block above has already rewritten, so
        ' no check is repeated here. Suffix _2 maps to Index3.
        frmKagu._cboSKDayEndTime_2.SelectedIndex = SKDET2Index3(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_2.SelectedIndex = SKEST2Index3(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_2.SelectedIndex = SKEET2Index3(TargetRec1) 'End End Time

        ' The Saturday combos of slot 2 read the SatST, SatET, SatEST and SatEET Index3 entries,
        ' in that order.
        frmKagu._cboSKSatDayStartTime_2.SelectedIndex = SKSatST2Index3(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_2.SelectedIndex = SKSatET2Index3(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_2.SelectedIndex = SKSatEST2Index3(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_2.SelectedIndex = SKSatEET2Index3(TargetRec1) 'End End Time

        ' The Sunday combos of slot 2 read the Sunday Index3 entries, the last four of the twelve
        ' for this slot.
        frmKagu._cboSKSunDayStartTime_2.SelectedIndex = SKSunST2Index3(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_2.SelectedIndex = SKSunET2Index3(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_2.SelectedIndex = SKSunEST2Index3(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_2.SelectedIndex = SKSunEET2Index3(TargetRec1) 'End End Time

        ' Slot 3 text: 4170 + 16 × 3 = 4218, through column 4221.
        frmKagu._txt1_3.Text = CStr(DataTable(4218, TargetRec1))
        frmKagu._txt3_3.Text = CStr(DataTable(4219, TargetRec1))
        frmKagu._txt5_3.Text = CStr(DataTable(4220, TargetRec1))
        frmKagu._txt6_3.Text = CStr(DataTable(4221, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_3.SelectedIndex = SKDST2Index4(TargetRec1) 'Day Start Time
        ' The slot 3 combos take the Index4 entries; for example, SKDET2Index4 becomes the
        ' selection of _cboSKDayEndTime_3.
        frmKagu._cboSKDayEndTime_3.SelectedIndex = SKDET2Index4(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_3.SelectedIndex = SKEST2Index4(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_3.SelectedIndex = SKEET2Index4(TargetRec1) 'End End Time

        ' Saturday row of slot 3, still using Index4.
        frmKagu._cboSKSatDayStartTime_3.SelectedIndex = SKSatST2Index4(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_3.SelectedIndex = SKSatET2Index4(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_3.SelectedIndex = SKSatEST2Index4(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_3.SelectedIndex = SKSatEET2Index4(TargetRec1) 'End End Time

        ' Sunday row of slot 3, still using Index4.
        frmKagu._cboSKSunDayStartTime_3.SelectedIndex = SKSunST2Index4(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_3.SelectedIndex = SKSunET2Index4(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_3.SelectedIndex = SKSunEST2Index4(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_3.SelectedIndex = SKSunEET2Index4(TargetRec1) 'End End Time


        ' Slot 4 text: 4170 + 16 × 4 = 4234, through column 4237.
        frmKagu._txt1_4.Text = CStr(DataTable(4234, TargetRec1))
        frmKagu._txt3_4.Text = CStr(DataTable(4235, TargetRec1))
        frmKagu._txt5_4.Text = CStr(DataTable(4236, TargetRec1))
        frmKagu._txt6_4.Text = CStr(DataTable(4237, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_4.SelectedIndex = SKDST2Index5(TargetRec1) 'Day Start Time
        ' The slot 4 combos take the Index5 entries, which were cleaned in the Index5 block above.
        frmKagu._cboSKDayEndTime_4.SelectedIndex = SKDET2Index5(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_4.SelectedIndex = SKEST2Index5(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_4.SelectedIndex = SKEET2Index5(TargetRec1) 'End End Time

        ' Saturday row of slot 4, using Index5.
        frmKagu._cboSKSatDayStartTime_4.SelectedIndex = SKSatST2Index5(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_4.SelectedIndex = SKSatET2Index5(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_4.SelectedIndex = SKSatEST2Index5(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_4.SelectedIndex = SKSatEET2Index5(TargetRec1) 'End End Time

        ' Sunday row of slot 4, using Index5.
        frmKagu._cboSKSunDayStartTime_4.SelectedIndex = SKSunST2Index5(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_4.SelectedIndex = SKSunET2Index5(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_4.SelectedIndex = SKSunEST2Index5(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_4.SelectedIndex = SKSunEET2Index5(TargetRec1) 'End End Time

        ' Slot 5 text: 4170 + 16 × 5 = 4250, through column 4253.
        frmKagu._txt1_5.Text = CStr(DataTable(4250, TargetRec1))
        frmKagu._txt3_5.Text = CStr(DataTable(4251, TargetRec1))
        frmKagu._txt5_5.Text = CStr(DataTable(4252, TargetRec1))
        frmKagu._txt6_5.Text = CStr(DataTable(4253, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_5.SelectedIndex = SKDST2Index6(TargetRec1) 'Day Start Time
        ' The slot 5 combos take the Index6 entries.
        frmKagu._cboSKDayEndTime_5.SelectedIndex = SKDET2Index6(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_5.SelectedIndex = SKEST2Index6(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_5.SelectedIndex = SKEET2Index6(TargetRec1) 'End End Time

        ' Saturday row of slot 5, using Index6.
        frmKagu._cboSKSatDayStartTime_5.SelectedIndex = SKSatST2Index6(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_5.SelectedIndex = SKSatET2Index6(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_5.SelectedIndex = SKSatEST2Index6(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_5.SelectedIndex = SKSatEET2Index6(TargetRec1) 'End End Time

        ' Sunday row of slot 5, using Index6.
        frmKagu._cboSKSunDayStartTime_5.SelectedIndex = SKSunST2Index6(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_5.SelectedIndex = SKSunET2Index6(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_5.SelectedIndex = SKSunEST2Index6(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_5.SelectedIndex = SKSunEET2Index6(TargetRec1) 'End End Time

        ' Slot 6 text: 4170 + 16 × 6 = 4266, through column 4269.
        frmKagu._txt1_6.Text = CStr(DataTable(4266, TargetRec1))
        frmKagu._txt3_6.Text = CStr(DataTable(4267, TargetRec1))
        frmKagu._txt5_6.Text = CStr(DataTable(4268, TargetRec1))
        frmKagu._txt6_6.Text = CStr(DataTable(4269, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_6.SelectedIndex = SKDST2Index7(TargetRec1) 'Day Start Time
        ' The slot 6 combos take the Index7 entries.
        frmKagu._cboSKDayEndTime_6.SelectedIndex = SKDET2Index7(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_6.SelectedIndex = SKEST2Index7(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_6.SelectedIndex = SKEET2Index7(TargetRec1) 'End End Time

        ' Saturday row of slot 6, using Index7.
        frmKagu._cboSKSatDayStartTime_6.SelectedIndex = SKSatST2Index7(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_6.SelectedIndex = SKSatET2Index7(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_6.SelectedIndex = SKSatEST2Index7(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_6.SelectedIndex = SKSatEET2Index7(TargetRec1) 'End End Time

        ' Sunday row of slot 6, using Index7.
        frmKagu._cboSKSunDayStartTime_6.SelectedIndex = SKSunST2Index7(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_6.SelectedIndex = SKSunET2Index7(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_6.SelectedIndex = SKSunEST2Index7(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_6.SelectedIndex = SKSunEET2Index7(TargetRec1) 'End End Time

        ' Slot 7 text: 4170 + 16 × 7 = 4282, through column 4285.
        frmKagu._txt1_7.Text = CStr(DataTable(4282, TargetRec1))
        frmKagu._txt3_7.Text = CStr(DataTable(4283, TargetRec1))
        frmKagu._txt5_7.Text = CStr(DataTable(4284, TargetRec1))
        frmKagu._txt6_7.Text = CStr(DataTable(4285, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_7.SelectedIndex = SKDST2Index8(TargetRec1) 'Day Start Time
        ' The slot 7 combos take the Index8 entries.
        frmKagu._cboSKDayEndTime_7.SelectedIndex = SKDET2Index8(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_7.SelectedIndex = SKEST2Index8(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_7.SelectedIndex = SKEET2Index8(TargetRec1) 'End End Time

        ' Saturday row of slot 7, using Index8.
        frmKagu._cboSKSatDayStartTime_7.SelectedIndex = SKSatST2Index8(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_7.SelectedIndex = SKSatET2Index8(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_7.SelectedIndex = SKSatEST2Index8(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_7.SelectedIndex = SKSatEET2Index8(TargetRec1) 'End End Time

        ' Sunday row of slot 7, using Index8.
        frmKagu._cboSKSunDayStartTime_7.SelectedIndex = SKSunST2Index8(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_7.SelectedIndex = SKSunET2Index8(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_7.SelectedIndex = SKSunEST2Index8(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_7.SelectedIndex = SKSunEET2Index8(TargetRec1) 'End End Time


        ' Slot 8 text: 4170 + 16 × 8 = 4298, through column 4301.
        frmKagu._txt1_8.Text = CStr(DataTable(4298, TargetRec1))
        frmKagu._txt3_8.Text = CStr(DataTable(4299, TargetRec1))
        frmKagu._txt5_8.Text = CStr(DataTable(4300, TargetRec1))
        frmKagu._txt6_8.Text = CStr(DataTable(4301, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_8.SelectedIndex = SKDST2Index9(TargetRec1) 'Day Start Time
        ' The slot 8 combos take the Index9 entries.
        frmKagu._cboSKDayEndTime_8.SelectedIndex = SKDET2Index9(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_8.SelectedIndex = SKEST2Index9(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_8.SelectedIndex = SKEET2Index9(TargetRec1) 'End End Time

        ' Saturday row of slot 8, using Index9.
        frmKagu._cboSKSatDayStartTime_8.SelectedIndex = SKSatST2Index9(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_8.SelectedIndex = SKSatET2Index9(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_8.SelectedIndex = SKSatEST2Index9(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_8.SelectedIndex = SKSatEET2Index9(TargetRec1) 'End End Time

        ' Sunday row of slot 8, using Index9.
        frmKagu._cboSKSunDayStartTime_8.SelectedIndex = SKSunST2Index9(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_8.SelectedIndex = SKSunET2Index9(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_8.SelectedIndex = SKSunEST2Index9(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_8.SelectedIndex = SKSunEET2Index9(TargetRec1) 'End End Time

        ' Slot 9 text: 4170 + 16 × 9 = 4314, through column 4317. This is the last per-slot block;
        ' the next block would start at 4330, which is read separately below.
        frmKagu._txt1_9.Text = CStr(DataTable(4314, TargetRec1))
        frmKagu._txt3_9.Text = CStr(DataTable(4315, TargetRec1))
        frmKagu._txt5_9.Text = CStr(DataTable(4316, TargetRec1))
        frmKagu._txt6_9.Text = CStr(DataTable(4317, TargetRec1))

        'Start
        frmKagu._cboSKDayStartTime_9.SelectedIndex = SKDST2Index10(TargetRec1) 'Day Start Time
        ' The slot 9 combos take the Index10 entries, the last values from the twelve families.
        frmKagu._cboSKDayEndTime_9.SelectedIndex = SKDET2Index10(TargetRec1) 'Day End Time
        frmKagu._cboSKEndStartTime_9.SelectedIndex = SKEST2Index10(TargetRec1) 'End Start Time
        frmKagu._cboSKEndEndTime_9.SelectedIndex = SKEET2Index10(TargetRec1) 'End End Time

        ' Saturday row of slot 9, using Index10.
        frmKagu._cboSKSatDayStartTime_9.SelectedIndex = SKSatST2Index10(TargetRec1) 'Day Start Time
        frmKagu._cboSKSatDayEndTime_9.SelectedIndex = SKSatET2Index10(TargetRec1) 'Day End Time
        frmKagu._cboSKSatEndStartTime_9.SelectedIndex = SKSatEST2Index10(TargetRec1) 'End Start Time
        frmKagu._cboSKSatEndEndTime_9.SelectedIndex = SKSatEET2Index10(TargetRec1) 'End End Time

        ' Sunday row of slot 9, using Index10. These are the final combo assignments of the
        ' method.
        frmKagu._cboSKSunDayStartTime_9.SelectedIndex = SKSunST2Index10(TargetRec1) 'Day Start Time
        frmKagu._cboSKSunDayEndTime_9.SelectedIndex = SKSunET2Index10(TargetRec1) 'Day End Time
        frmKagu._cboSKSunEndStartTime_9.SelectedIndex = SKSunEST2Index10(TargetRec1) 'End Start Time
        frmKagu._cboSKSunEndEndTime_9.SelectedIndex = SKSunEET2Index10(TargetRec1) 'End End Time

        ' Text1 takes column 4330, the first column past the last slot block.
        frmKagu.Text1.Text = CStr(DataTable(4330, TargetRec1))
        ' These lines write _txt3_0 to _txt3_9 again, one column each from 4331 to 4340, after the
        ' per-slot blocks set them from 4171 + 16k. The later write wins, so when the method
        ' returns _txt3_k shows column 4331 + k; for example, _txt3_5 shows column 4336 rather
        ' than 4251. Moving this block above the slot blocks would reverse which value stays.
        frmKagu._txt3_0.Text = CStr(DataTable(4331, TargetRec1))
        frmKagu._txt3_1.Text = CStr(DataTable(4332, TargetRec1))
        frmKagu._txt3_2.Text = CStr(DataTable(4333, TargetRec1))
        frmKagu._txt3_3.Text = CStr(DataTable(4334, TargetRec1))
        frmKagu._txt3_4.Text = CStr(DataTable(4335, TargetRec1))
        frmKagu._txt3_5.Text = CStr(DataTable(4336, TargetRec1))
        frmKagu._txt3_6.Text = CStr(DataTable(4337, TargetRec1))
        frmKagu._txt3_7.Text = CStr(DataTable(4338, TargetRec1))
        frmKagu._txt3_8.Text = CStr(DataTable(4339, TargetRec1))
        ' This line ends the contiguous run of columns 4330 to 4340, eleven cells in all: Text1
        ' plus the ten _txt3_ boxes.
        frmKagu._txt3_9.Text = CStr(DataTable(4340, TargetRec1))

    End Sub
#End Region

End Class
