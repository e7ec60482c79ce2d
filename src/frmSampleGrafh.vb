Option Strict Off
Option Explicit On
''' <summary>
''' Graphs one month of one load type. The state lives outside the form: GraphRec1 holds the month,
''' 1 for January through 12 for December. One of SensibleCool, TotalCool, SensibleHeat and
''' TotalHeat is expected to be 1 to choose the load type.
''' </summary>
Friend Class frmSampleGrafh
    
    ''' <summary>
    ''' Moves forward one month and redraws it for the current load type. Text1 is left unchanged.
    ''' </summary>
    Private Sub cmdFF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFF.Click

        ' The index changes before the range check, so the check and the branches below all see
        ' the month that is about to be shown.
        GraphRec1 = GraphRec1 + 1

        ' The month index is meant to stay within 1 to 12. Stepping past December puts it back to
        ' 12 and returns before any month routine is called, so nothing is redrawn and there is no
        ' wrap to January. The test is for equality, so it only guards an index that was already
        ' in range before the click; one that was already above 12 is neither clamped nor drawn.
        If GraphRec1 = 13 Then
            ' Restoring 12 instead of leaving 13 keeps the back button one step from December.
            ' From 12 a forward click gives 13, this line resets it to 12, and a following back
            ' click gives 11 and draws November. If 13 were left in place, that back click would
            ' land on 12 and draw December again.
            GraphRec1 = 12
            ' Leaving here skips every flag test. A forward click while December is shown
            ' therefore makes no month call of any kind, and the index ends the click where it
            ' started.
            Exit Sub
        Else


            ' Only the first flag found equal to 1 is used, in the order sensible cooling, total
            ' cooling, sensible heating, total heating. If none is 1, the month index has still
            ' moved but no month routine runs.
            If SensibleCool = 1 Then
                ' x1 and title1 are declared at the level of the whole SensibleCool branch. The
                ' January, February and March blocks share them, and each of those blocks assigns
                ' both before its call. The April to December blocks declare and use their own x
                ' and title instead.
                Dim x1 As Short
                Dim title1 As String

                ' Month numbers map to the routines in calendar order, 1 to JANUARYOUT through 12
                ' to DecemberOut. Each branch sets its own literal title, so reordering the
                ' branches would not shift the titles.
                If GraphRec1 = 1 Then
                    ' Sensible cooling passes code 3, the same index Load uses for Total(3).
                    x1 = 3
                    ' Each title is a separate literal repeated in Load, cmdFF_Click and
                    ' cmdRew_Click. Rewording one copy does not change the others.
                    title1 = "JANUARY (SENSIBLE) COOLING LOAD KILCAL"
                    ' Neither GraphRec1 nor a month number is passed; the month is fixed by which
                    ' routine is called, and that routine receives only the load-type code and the
                    ' title. If the index was within 1 to 12 before the click, a forward step
                    ' lands on 2 to 13. So this January block runs only when the index was 0
                    ' beforehand.
                    Call JANUARYOUT(x1, title1)
                ElseIf GraphRec1 = 2 Then
                    ' Worked case: January is shown and GraphRec1 is 1. A forward click makes it
                    ' 2, SensibleCool wins the flag chain, and this block passes code 3 with the
                    ' February title to FEBURARYOUT.
                    x1 = 3
                    ' In this handler the sensible cooling titles read "(SENSIBLE)", while Load
                    ' passes "(SENSIBLE HEAT)" for the same load type. The title a month routine
                    ' receives for sensible cooling therefore depends on which handler made the
                    ' call.
                    title1 = "FEBURARY (SENSIBLE) COOLING LOAD KILCAL"
                    Call FEBURARYOUT(x1, title1)
                ElseIf GraphRec1 = 3 Then
                    x1 = 3
                    title1 = "MARCH (SENSIBLE) COOLING LOAD KILCAL"
                    ' March is the last month in this branch that goes through the shared x1 and
                    ' title1. From here on each block declares its own pair.
                    Call MARCHOUT(x1, title1)
                ElseIf GraphRec1 = 4 Then
                    ' Each ElseIf block has its own scope, so x and title can be declared again in
                    ' every block without a name clash.
                    Dim x As Short
                    ' Short holds the load-type code. The only codes passed anywhere in this form
                    ' are 1, 2, 3 and 4, one for each flag.
                    Dim title As String
                    x = 3
                    title = "APRIL (SENSIBLE) COOLING LOAD KILCAL"
                    ' AprilOut is called from four branches in each of the three handlers, twelve
                    ' call sites in all, always with the code first and the title second. A change
                    ' to its parameters has to be made at all twelve, and the same holds for every
                    ' other month routine.
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "MAY (SENSIBLE) COOLING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "JUNE (SENSIBLE) COOLING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "JULY (SENSIBLE) COOLING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "AUGUST (SENSIBLE) COOLING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "SEPTEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "OCTORBER (SENSIBLE) COOLING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "NOVEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    ' November goes to NorvemberOut in every branch of all three handlers, so that
                    ' name is the one any change to the November routine has to keep.
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "DECEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    ' This is the furthest month a forward click can draw. From 11 a click gives
                    ' 12 and reaches this block; the next click gives 13 and is turned back at the
                    ' range check above.
                    Call DecemberOut(x, title)
                End If

            ElseIf TotalCool = 1 Then

                ' Total cooling passes code 4, the same index Load uses for Total(4).
                If GraphRec1 = 1 Then
                    ' Unlike the sensible cooling branch, total cooling declares x and title
                    ' inside every month block, January to March included. Its calls differ from
                    ' the other load types only in the code 4 and the title text.
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JANUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "FEURUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                    ' For total cooling, sensible heating and total heating, the titles passed
                    ' here match the ones Load and cmdRew_Click pass for the same month, letter
                    ' for letter. Only sensible cooling varies between handlers.
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "MARCH (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "APRIL (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "MAY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JUNE (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JULY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "AUGUST (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "SEPTEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "OCTORBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "NOVEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "DECEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    ' No statement follows this call before the nested If blocks close, so the
                    ' handler returns with GraphRec1 at 12. The next forward click will then hit
                    ' the range check and stop there.
                    Call DecemberOut(x, title)
                End If

            ElseIf SensibleHeat = 1 Then

                ' Sensible heating passes code 1, the same index Load uses for Total(1).
                If GraphRec1 = 1 Then
                    ' Reaching this block needs both SensibleCool and TotalCool to hold something
                    ' other than 1, because the ElseIf chain stops at the first flag that equals
                    ' 1.
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JANUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    ' JANUARYOUT receives code 1 here. It also receives 3, 4 and 2 in the other
                    ' branches, so each month routine is handed every one of the four codes
                    ' somewhere in this handler and has to handle all of them.
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "FEURUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "MARCH (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "APRIL (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "MAY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JUNE (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JULY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "AUGUST (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "SEPTEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "OCTORBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "NOVEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "DECEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call DecemberOut(x, title)
                End If

            ElseIf TotalHeat = 1 Then

                ' Total heating passes code 2, the same index Load uses for Total(2).
                If GraphRec1 = 1 Then
                    ' Total heating comes last in the chain. It is drawn only when SensibleCool,
                    ' TotalCool and SensibleHeat all differ from 1, and then only with code 2.
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JANUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "FEURUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "MARCH (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "APRIL (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "MAY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JUNE (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JULY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "AUGUST (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "SEPTEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "OCTORBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "NOVEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "DECEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    ' Nothing follows the month call in any branch. The handler's lasting effects
                    ' are therefore the new GraphRec1 value and whatever the called month routine
                    ' does.
                    Call DecemberOut(x, title)


                End If
            End If
        End If


    End Sub
    
    ''' <summary>
    ''' Moves back one month and redraws it for the current load type. Text1 is left unchanged.
    ''' </summary>
    Private Sub cmdRew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRew.Click
        ' The back step mirrors the forward one. From 3 the index becomes 2, the range check
        ' passes, and the flag chain below sends February to FEBURARYOUT with the code for the
        ' current load type.
        GraphRec1 = GraphRec1 - 1

        ' Stepping back from January puts the index back to 1 and returns without calling a month
        ' routine, so nothing is redrawn and there is no wrap to December. Like the forward test,
        ' this checks equality only and relies on the index already being within 1 to 12.
        If GraphRec1 = 0 Then
            ' From 1 the subtraction gives 0, which is put back to 1. A later forward click then
            ' gives 2 and draws February; if 0 were left in place, that click would give 1 and
            ' draw January again.
            GraphRec1 = 1
            Exit Sub
        Else

            ' Same flag order and same codes as cmdFF_Click and Load, so stepping back shows the
            ' same load type that was loaded.
            If SensibleCool = 1 Then
                ' As in the forward handler, x1 and title1 here serve only the January, February
                ' and March blocks of sensible cooling.
                Dim x1 As Short
                Dim title1 As String

                If GraphRec1 = 1 Then
                    x1 = 3
                    ' In this handler January and February of sensible cooling carry "(SENSIBLE
                    ' HEAT)", while March onward carry "(SENSIBLE)". Worked trace in sensible
                    ' cooling: stepping back from 3 to 2 passes the February title with "(SENSIBLE
                    ' HEAT)", while stepping forward from 1 to 2 passed it with "(SENSIBLE)".
                    title1 = "JANUARY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                    Call JANUARYOUT(x1, title1)
                ElseIf GraphRec1 = 2 Then
                    x1 = 3
                    title1 = "FEURUARY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                    Call FEBURARYOUT(x1, title1)
                ElseIf GraphRec1 = 3 Then
                    x1 = 3
                    ' From March onward the sensible cooling titles here match cmdFF_Click's
                    ' wording but not Load's. Stepping back to March and opening on March
                    ' therefore pass different titles to MARCHOUT.
                    title1 = "MARCH (SENSIBLE) COOLING LOAD KILCAL"
                    Call MARCHOUT(x1, title1)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "APRIL (SENSIBLE) COOLING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "MAY (SENSIBLE) COOLING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "JUNE (SENSIBLE) COOLING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "JULY (SENSIBLE) COOLING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "AUGUST (SENSIBLE) COOLING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "SEPTEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "OCTORBER (SENSIBLE) COOLING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "NOVEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 3
                    title = "DECEMBER (SENSIBLE) COOLING LOAD KILCAL"
                    ' This block is reached only when GraphRec1 was 13 before the click, since
                    ' from 12 a back step gives 11.
                    Call DecemberOut(x, title)
                End If

            ElseIf TotalCool = 1 Then

                If GraphRec1 = 1 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JANUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                    ' Worked case for total cooling: with February shown, a back click turns 2
                    ' into 1. This call receives code 4, and Text1 keeps the Total(4) figure Load
                    ' wrote.
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "FEURUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "MARCH (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "APRIL (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "MAY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JUNE (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "JULY (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "AUGUST (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "SEPTEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "OCTORBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "NOVEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 4
                    title = "DECEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                    Call DecemberOut(x, title)
                End If

            ElseIf SensibleHeat = 1 Then

                If GraphRec1 = 1 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JANUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    ' With sensible heating set, stepping back from February to January calls
                    ' JANUARYOUT with code 1. The title is the same one Load passes when the form
                    ' opens on January.
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "FEURUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "MARCH (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "APRIL (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "MAY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JUNE (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "JULY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "AUGUST (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "SEPTEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "OCTORBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "NOVEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 1
                    title = "DECEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                    Call DecemberOut(x, title)
                End If
            ElseIf TotalHeat = 1 Then
                If GraphRec1 = 1 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JANUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                    ' Worked case for total heating: the index is 2, a back click makes it 1, and
                    ' JANUARYOUT receives code 2. This is the pair Load used when TotalHeat was
                    ' the flag it found.
                    Call JANUARYOUT(x, title)
                ElseIf GraphRec1 = 2 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "FEURUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call FEBURARYOUT(x, title)
                ElseIf GraphRec1 = 3 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "MARCH (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call MARCHOUT(x, title)
                ElseIf GraphRec1 = 4 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "APRIL (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call AprilOut(x, title)
                ElseIf GraphRec1 = 5 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "MAY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call MayOut(x, title)
                ElseIf GraphRec1 = 6 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JUNE (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call JuneOut(x, title)
                ElseIf GraphRec1 = 7 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "JULY (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call JulyOut(x, title)
                ElseIf GraphRec1 = 8 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "AUGUST (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call AugustOut(x, title)
                ElseIf GraphRec1 = 9 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "SEPTEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call SeptemberOut(x, title)
                ElseIf GraphRec1 = 10 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "OCTORBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call OctorberOut(x, title)
                ElseIf GraphRec1 = 11 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "NOVEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    Call NorvemberOut(x, title)
                ElseIf GraphRec1 = 12 Then
                    Dim x As Short
                    Dim title As String
                    x = 2
                    title = "DECEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                    ' This is the handler's last month call; once it returns, nothing else in the
                    ' handler runs.
                    Call DecemberOut(x, title)


                End If

            End If
        End If


    End Sub
    
    ''' <summary>
    ''' Goes back to the graph menu.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' Closing is what raises the FormClosed handler below, which resets all four load-type
        ' flags. The menu is then shown modally from inside this same click handler.
        Me.Close()
        ' ShowDialog is modal, so this handler does not return until the menu window is closed.
        frmGraphMenu1.ShowDialog()
    End Sub
    
    ''' <summary>
    ''' Draws the month held in GraphRec1 for the chosen load type and shows that type's yearly
    ''' total in Text1. Text1 is filled only here. The month buttons do not touch it, since Total is
    ''' indexed by load type alone and stepping months cannot change the figure. If GraphRec1 is
    ''' outside 1 to 12, no month routine runs but Text1 is still filled.
    ''' </summary>
    Private Sub frmSampleGrafh_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The flag order matches the button handlers, so if more than one flag is 1, the same load
        ' type wins here and when stepping months.
        If SensibleCool = 1 Then
            Dim x1 As Short
            Dim title1 As String

            ' Load never assigns GraphRec1; it draws whichever month the index already holds. The
            ' month shown first is set by whoever opened the form, or is left over from an earlier
            ' visit. Load, unlike the buttons, has no range check, so any of the twelve months can
            ' be the first one drawn.
            If GraphRec1 = 1 Then
                x1 = 3
                ' Load passes "(SENSIBLE HEAT)" in the sensible cooling title for all twelve
                ' months. The first month drawn on opening can therefore carry different title
                ' wording from the same month reached later with the buttons.
                title1 = "JANUARY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call JANUARYOUT(x1, title1)
            ElseIf GraphRec1 = 2 Then
                x1 = 3
                title1 = "FEURUARY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call FEBURARYOUT(x1, title1)
            ElseIf GraphRec1 = 3 Then
                x1 = 3
                title1 = "MARCH (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call MARCHOUT(x1, title1)
            ElseIf GraphRec1 = 4 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "APRIL (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call AprilOut(x, title)
            ElseIf GraphRec1 = 5 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "MAY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call MayOut(x, title)
            ElseIf GraphRec1 = 6 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "JUNE (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call JuneOut(x, title)
            ElseIf GraphRec1 = 7 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "JULY (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call JulyOut(x, title)
            ElseIf GraphRec1 = 8 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "AUGUST (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call AugustOut(x, title)
            ElseIf GraphRec1 = 9 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "SEPTEMBER (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call SeptemberOut(x, title)
            ElseIf GraphRec1 = 10 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "OCTORBER (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call OctorberOut(x, title)
            ElseIf GraphRec1 = 11 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "NOVEMBER (SENSIBLE HEAT) COOLING LOAD KILCAL"
                Call NorvemberOut(x, title)
            ElseIf GraphRec1 = 12 Then
                Dim x As Short
                Dim title As String
                x = 3
                title = "DECEMBER (SENSIBLE HEAT) COOLING LOAD KILCAL"
                ' The month call comes before the Text1 line that ends this branch. If a month
                ' routine raises an error, the assignment is skipped and Text1 is not filled on
                ' that opening.
                Call DecemberOut(x, title)
            End If

            ' The index passed to Total must match the code passed to the month routines in this
            ' branch: sensible cooling uses 3, total cooling 4, sensible heating 1 and total
            ' heating 2. cmdFF_Click and cmdRew_Click repeat the same codes, so a change to any
            ' code has to be made in all three handlers and here.
            Text1.Text = Total(3)

        ElseIf TotalCool = 1 Then

            If GraphRec1 = 1 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "JANUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                ' Worked case: the form opens with TotalCool set and GraphRec1 at 1. JANUARYOUT
                ' receives code 4 and the total cooling title, and the branch then puts Total(4)
                ' into Text1.
                Call JANUARYOUT(x, title)
            ElseIf GraphRec1 = 2 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "FEURUARY (TOTAL HEAT) COOLING LOAD KILCAL"
                Call FEBURARYOUT(x, title)
            ElseIf GraphRec1 = 3 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "MARCH (TOTAL HEAT) COOLING LOAD KILCAL"
                Call MARCHOUT(x, title)
            ElseIf GraphRec1 = 4 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "APRIL (TOTAL HEAT) COOLING LOAD KILCAL"
                Call AprilOut(x, title)
            ElseIf GraphRec1 = 5 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "MAY (TOTAL HEAT) COOLING LOAD KILCAL"
                Call MayOut(x, title)
            ElseIf GraphRec1 = 6 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "JUNE (TOTAL HEAT) COOLING LOAD KILCAL"
                Call JuneOut(x, title)
            ElseIf GraphRec1 = 7 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "JULY (TOTAL HEAT) COOLING LOAD KILCAL"
                Call JulyOut(x, title)
            ElseIf GraphRec1 = 8 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "AUGUST (TOTAL HEAT) COOLING LOAD KILCAL"
                Call AugustOut(x, title)
            ElseIf GraphRec1 = 9 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "SEPTEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                Call SeptemberOut(x, title)
            ElseIf GraphRec1 = 10 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "OCTORBER (TOTAL HEAT) COOLING LOAD KILCAL"
                Call OctorberOut(x, title)
            ElseIf GraphRec1 = 11 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "NOVEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                Call NorvemberOut(x, title)
            ElseIf GraphRec1 = 12 Then
                Dim x As Short
                Dim title As String
                x = 4
                title = "DECEMBER (TOTAL HEAT) COOLING LOAD KILCAL"
                ' For total cooling, the blocks in Load pass the same code and the same titles as
                ' both button handlers. A given month routine therefore receives identical
                ' arguments whether the form opened on that month or stepped to it.
                Call DecemberOut(x, title)
            End If

            ' Option Strict Off lets the Total element be assigned to Text without an explicit
            ' conversion.
            Text1.Text = Total(4)

        ElseIf SensibleHeat = 1 Then

            ' Sensible heating is chosen here only when neither cooling flag equals 1, the same
            ' order the buttons use. Its month blocks pass code 1, as they do there.
            If GraphRec1 = 1 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "JANUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                ' Worked trace: the form opens with SensibleHeat set and GraphRec1 at 1, so
                ' January is drawn with code 1. Pressing back then leaves the index at 1 and draws
                ' nothing. Pressing forward moves it to 2 and calls FEBURARYOUT with code 1.
                Call JANUARYOUT(x, title)
            ElseIf GraphRec1 = 2 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "FEURUARY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call FEBURARYOUT(x, title)
            ElseIf GraphRec1 = 3 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "MARCH (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call MARCHOUT(x, title)
            ElseIf GraphRec1 = 4 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "APRIL (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call AprilOut(x, title)
            ElseIf GraphRec1 = 5 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "MAY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call MayOut(x, title)
            ElseIf GraphRec1 = 6 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "JUNE (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call JuneOut(x, title)
            ElseIf GraphRec1 = 7 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "JULY (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call JulyOut(x, title)
            ElseIf GraphRec1 = 8 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "AUGUST (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call AugustOut(x, title)
            ElseIf GraphRec1 = 9 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "SEPTEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call SeptemberOut(x, title)
            ElseIf GraphRec1 = 10 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "OCTORBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call OctorberOut(x, title)
            ElseIf GraphRec1 = 11 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "NOVEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call NorvemberOut(x, title)
            ElseIf GraphRec1 = 12 Then
                Dim x As Short
                Dim title As String
                x = 1
                title = "DECEMBER (SENSIBLE HEAT) HEATING LOAD KILCAL"
                Call DecemberOut(x, title)
            End If

            ' Sensible heating shows Total(1), matching the code 1 passed to the month routine
            ' above.
            Text1.Text = Total(1)

        ElseIf TotalHeat = 1 Then

            If GraphRec1 = 1 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "JANUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                ' Worked case: only TotalHeat is set and GraphRec1 is 1. JANUARYOUT receives code
                ' 2, and Text1 is then filled from Total(2).
                Call JANUARYOUT(x, title)
            ElseIf GraphRec1 = 2 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "FEURUARY (TOTAL HEAT) HEATING LOAD KILCAL"
                Call FEBURARYOUT(x, title)
            ElseIf GraphRec1 = 3 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "MARCH (TOTAL HEAT) HEATING LOAD KILCAL"
                Call MARCHOUT(x, title)
            ElseIf GraphRec1 = 4 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "APRIL (TOTAL HEAT) HEATING LOAD KILCAL"
                Call AprilOut(x, title)
            ElseIf GraphRec1 = 5 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "MAY (TOTAL HEAT) HEATING LOAD KILCAL"
                Call MayOut(x, title)
            ElseIf GraphRec1 = 6 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "JUNE (TOTAL HEAT) HEATING LOAD KILCAL"
                Call JuneOut(x, title)
            ElseIf GraphRec1 = 7 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "JULY (TOTAL HEAT) HEATING LOAD KILCAL"
                Call JulyOut(x, title)
            ElseIf GraphRec1 = 8 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "AUGUST (TOTAL HEAT) HEATING LOAD KILCAL"
                Call AugustOut(x, title)
            ElseIf GraphRec1 = 9 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "SEPTEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                Call SeptemberOut(x, title)
            ElseIf GraphRec1 = 10 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "OCTORBER (TOTAL HEAT) HEATING LOAD KILCAL"
                Call OctorberOut(x, title)
            ElseIf GraphRec1 = 11 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "NOVEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                Call NorvemberOut(x, title)
            ElseIf GraphRec1 = 12 Then
                Dim x As Short
                Dim title As String
                x = 2
                title = "DECEMBER (TOTAL HEAT) HEATING LOAD KILCAL"
                Call DecemberOut(x, title)
            End If

            ' Total heating shows Total(2), matching the code 2 passed to the month routine above.
            Text1.Text = Total(2)
        End If
    End Sub
    
    ''' <summary>
    ''' FormClosed is raised whichever way the window is closed, by the return button or by the
    ''' title bar close box, so the load type is cleared on every route out.
    ''' </summary>
    Private Sub frmSampleGrafh_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' All four flags are cleared, so the code that opens this form again must first set one of
        ' them to 1. Otherwise Load calls no month routine and Text1 keeps its designer text
        ' "Text1". GraphRec1 is not reset, so reopening starts at the last month shown unless the
        ' caller changes it.
        SensibleCool = 0
        ' Each flag is set to 0 rather than left as it was, so a 1 from this visit cannot outrank
        ' the flag chosen next time. For example, a SensibleCool left at 1 would beat a newly set
        ' TotalHeat in the flag order.
        SensibleHeat = 0
        TotalCool = 0
        ' The four assignments run without any condition. After any close, all flags hold 0,
        ' whichever one was set before.
        TotalHeat = 0
    End Sub
End Class
