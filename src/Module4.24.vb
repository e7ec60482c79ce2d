' Saves and restores the per-space and per-component data of a .Les file as delimited records on
' file number 1, which the caller must already have open. Each HozonIso writer walks a list of
' arrays index by index, and its HirakuIso twin reads the same list back with Input in the same
' order, so the array lists themselves are the file format: adding, removing or reordering an
' entry shifts every later field of a saved file. The private Write and WriteLine track through
' IsoLineStart whether the current line has any fields yet, and that decides how a trailing empty
' field is written. HirakuIso2 sets MaxRec1 from the file, and the later readers take their record
' counts from it, so it has to run before HirakuIso3 and HirakuIso10. UpdateMenu then lists the
' file in the File menu.
Partial Module Module4
    ' The parts of the .Les file that no other HozonIso writes: HozonIso2 (訂正データ) the space count
    ' MaxRec1 and DataTable rows 1-1103 of each space; HozonIso3 the per-space arrays and the
    ' per-component arrays (Names1-8 .. CNetuden, indexed like PSD); HozonIso10 the wet-surface index
    ' groups that HozonIso11 does not hold. HirakuIso2, 3 and 10 read them back in the same order.
    ' Each record is one line ending with its record number.

    ' Under this runtime FileSystem.Write writes Nothing as #ERROR 448#, which Input reads back as
    ' 448. Every Write/WriteLine of Module4 binds to these two instead: Nothing goes out as an
    ' empty field, which Input reads back as Nothing; other values go out as before.
    Private IsoLineStart As Boolean = True

    Private Sub Write(ByVal FileNumber As Integer, ByVal ParamArray Output() As Object)
        ' A bare Nothing argument reaches a ParamArray as a Nothing array rather than a
        ' one-element array, so it is turned back into a single empty field.
        If Output Is Nothing Then Output = New Object() {Nothing}
        For Each Value As Object In Output
            ' Per the note above, FileSystem.Write with no value puts out an empty field, so
            ' Nothing is never passed to the runtime.
            If IsNothing(Value) Then FileSystem.Write(FileNumber) Else FileSystem.Write(FileNumber, Value)
        Next
        ' Once any field is on the line, a later WriteLine ending in Nothing must close the line
        ' rather than carry the field on. An empty Output, as WriteLine sends for a one-value
        ' call, leaves the flag as it was.
        If Output.Length > 0 Then IsoLineStart = False
    End Sub

    Private Sub WriteLine(ByVal FileNumber As Integer, ByVal ParamArray Output() As Object)
        If Output Is Nothing Then Output = New Object() {Nothing}
        ' Every value but the last goes out as a plain field, and only the last decides how the
        ' line ends. For example, WriteLine(1, i) sends Take(0), an empty array, so nothing is
        ' written and the flag is untouched; i then ends the line at 490.
        Write(FileNumber, Output.Take(Output.Length - 1).ToArray())
        Dim Value As Object = Output(Output.Length - 1)
        If Not IsNothing(Value) Then
            FileSystem.WriteLine(FileNumber, Value)
        ElseIf IsoLineStart Then
            ' Alone on its line: the empty field stays on the line with the next one.
            FileSystem.Write(FileNumber)
            ' The flag stays False and the early Return skips the reset at 500, so the next write
            ' counts as mid-line. Input reads field by field, so this line layout does not change
            ' the order in which fields are read back.
            IsoLineStart = False
            Return
        Else
            ' After "x," the end of the line itself closes an empty field.
            FileSystem.WriteLine(FileNumber)
        End If
        ' Each finished line puts the writer back in the line-start state.
        IsoLineStart = True
    End Sub

    ' With no count set, record 1 is written and read, as in the sibling HozonIsoN.
    Private Function IsoCount(ByVal Count As Object) As Integer
        ' A count such as "3" becomes 3. A count of 0 or less makes the record loops run zero
        ' times, so nothing is written or read.
        If IsNothing(Count) Then Return 1 Else Return CInt(Count)
    End Function

    ''' <summary>
    ''' The order of this list is the order of fields in each per-space record. Each array must have
    ''' an index up to MaxRec1, because record i reads GetValue(i); index 0 is never saved.
    ''' </summary>
    Private Function IsoSpaceArrays() As Array()
        ' The list is built afresh at each call, so it holds whatever arrays the globals point to
        ' at that moment. Any ReDim of these globals must therefore come before a read, or
        ' SetValue fills an array that has been replaced.
        Return New Array() {
            YaneHeki1, YaneHeki2, YaneHeki3, YaneHeki4, YaneHeki5, YaneHeki6, YaneHeki7, YaneHeki8,
            YaneHeki9, YaneHeki10, YaneHeki11, YaneHeki12, YaneKage1, YaneKage2, YaneKage3, YaneKage4,
            YaneKage5, YaneKage6, YaneKage7, YaneKage8, YaneKage9, YaneKage10, YaneKage11, YaneKage12,
            GHeki1, GHeki2, GHeki3, GHeki4, GHeki5, GHeki6, GHeki7, GHeki8, GHeki9, GHeki10, Gkage1, Gkage2,
            Gkage3, Gkage4, Gkage5, Gkage6, Gkage7, Gkage8, Gkage9, Gkage10, UHeki1, UHeki2, UHeki3, UHeki4,
            UHeki5, UHeki6, UHeki7, UHeki8, UHeki9, UHeki10, Ukage1, Ukage2, Ukage3, Ukage4, Ukage5, Ukage6,
            Ukage7, Ukage8, Ukage9, Ukage10, Glass1, Glass2, Glass3, Glass4, Glass5, Glass6, Glass7, Glass8,
            Glasskage1, Glasskage2, Glasskage3, Glasskage4, Glasskage5, Glasskage6, Glasskage7, Glasskage8,
            DOTIndex1, DOTIndex2, DOTIndex3, DOTIndex4, DOTIndex5, DOTIndex6, DOTIndex7, DOTIndex8,
            DCTIndex1, DCTIndex2, DCTIndex3, DCTIndex4, DCTIndex5, DCTIndex6, DCTIndex7, DCTIndex8,
            EOTIndex1, EOTIndex2, EOTIndex3, EOTIndex4, EOTIndex5, EOTIndex6, EOTIndex7, EOTIndex8,
            ECTIndex1, ECTIndex2, ECTIndex3, ECTIndex4, ECTIndex5, ECTIndex6, ECTIndex7, ECTIndex8,
            Ten2Heki1, Ten2Heki2, Ten2Heki3, Ten2Heki4, Ten2Heki5, Ten2Heki6, Ten2Heki7, Ten2Heki8,
            Yuka2Heki1, Yuka2Heki2, Yuka2Heki3, Yuka2Heki4, Yuka2Heki5, Yuka2Heki6, Yuka2Heki7, Yuka2Heki8,
            DomaHeki1, DomaHeki2, DomaHeki3, DomaHeki4, Maji2Heki1, Maji2Heki2, Maji2Heki3, Maji2Heki4,
            SKDSTIndex1, SKDSTIndex2, SKDSTIndex3, SKDSTIndex4, SKDSTIndex5, SKDSTIndex6, SKDETIndex1,
            SKDETIndex2, SKDETIndex3, SKDETIndex4, SKDETIndex5, SKDETIndex6, SKESTIndex1, SKESTIndex2,
            SKESTIndex3, SKESTIndex4, SKESTIndex5, SKESTIndex6, SKEETIndex1, SKEETIndex2, SKEETIndex3,
            SKEETIndex4, SKEETIndex5, SKEETIndex6, Shomei1, Shomei2, Shomei3, Shomei4, Shomei5, Shomei6,
            Shomei7, Shomei8, SHDOnTIndex1, SHDOnTIndex2, SHDOnTIndex3, SHDOnTIndex4, SHDOnTIndex5,
            SHDOnTIndex6, SHDOnTIndex7, SHDOnTIndex8, SHDOffTIndex1, SHDOffTIndex2, SHDOffTIndex3,
            SHDOffTIndex4, SHDOffTIndex5, SHDOffTIndex6, SHDOffTIndex7, SHDOffTIndex8, SHEOnTIndex1,
            SHEOnTIndex2, SHEOnTIndex3, SHEOnTIndex4, SHEOnTIndex5, SHEOnTIndex6, SHEOnTIndex7, SHEOnTIndex8,
            SHEOffTIndex1, SHEOffTIndex2, SHEOffTIndex3, SHEOffTIndex4, SHEOffTIndex5, SHEOffTIndex6,
            SHEOffTIndex7, SHEOffTIndex8, JDITIndex1, JDITIndex2, JDITIndex3, JDITIndex4, JDITIndex5,
            JDITIndex6, JDITIndex7, JDITIndex8, JDITIndex9, JDITIndex10, JDITIndex11, JDITIndex12,
            JDOTIndex1, JDOTIndex2, JDOTIndex3, JDOTIndex4, JDOTIndex5, JDOTIndex6, JDOTIndex7, JDOTIndex8,
            JDOTIndex9, JDOTIndex10, JDOTIndex11, JDOTIndex12, JEITIndex1, JEITIndex2, JEITIndex3,
            JEITIndex4, JEITIndex5, JEITIndex6, JEITIndex7, JEITIndex8, JEITIndex9, JEITIndex10, JEITIndex11,
            JEITIndex12, JEOTIndex1, JEOTIndex2, JEOTIndex3, JEOTIndex4, JEOTIndex5, JEOTIndex6, JEOTIndex7,
            JEOTIndex8, JEOTIndex9, JEOTIndex10, JEOTIndex11, JEOTIndex12, KDSTIndex1, KDSTIndex2,
            KDSTIndex3, KDSTIndex4, KDSTIndex5, KDSTIndex6, KDSTIndex7, KDSTIndex8, KDSTIndex9, KDSTIndex10,
            KDSTIndex11, KDSTIndex12, KDETIndex1, KDETIndex2, KDETIndex3, KDETIndex4, KDETIndex5, KDETIndex6,
            KDETIndex7, KDETIndex8, KDETIndex9, KDETIndex10, KDETIndex11, KDETIndex12, KESTIndex1,
            KESTIndex2, KESTIndex3, KESTIndex4, KESTIndex5, KESTIndex6, KESTIndex7, KESTIndex8, KESTIndex9,
            KESTIndex10, KESTIndex11, KESTIndex12, KEETIndex1, KEETIndex2, KEETIndex3, KEETIndex4,
            KEETIndex5, KEETIndex6, KEETIndex7, KEETIndex8, KEETIndex9, KEETIndex10, KEETIndex11,
            KEETIndex12, GDSTIndex, GDETIndex, GESTIndex, GEETIndex, ON1, ON2, ON3, ON4, ON5, ON6, ON7, ON8,
            ON9, ON10, ON11, ON12, OFF1, OFF2, OFF3, OFF4, OFF5, OFF6, OFF7, OFF8, OFF9, OFF10, OFF11, OFF12,
            ON1Sat, OFF1Sat, ON2Sat, OFF2Sat, ON3Sat, OFF3Sat, ON4Sat, OFF4Sat, ON5Sat, OFF5Sat, ON6Sat,
            OFF6Sat, ON7Sat, OFF7Sat, ON8Sat, OFF8Sat, ON9Sat, OFF9Sat, ON10Sat, OFF10Sat, ON11Sat, OFF11Sat,
            ON12Sat, OFF12Sat, ON1Sun, OFF1Sun, ON2Sun, OFF2Sun, ON3Sun, OFF3Sun, ON4Sun, OFF4Sun, ON5Sun,
            OFF5Sun, ON6Sun, OFF6Sun, ON7Sun, OFF7Sun, ON8Sun, OFF8Sun, ON9Sun, OFF9Sun, ON10Sun, OFF10Sun,
            ON11Sun, OFF11Sun, ON12Sun, OFF12Sun, SpaceCHK1, SpaceCHK2, GDSTIndex2, GDETIndex2, GESTIndex2,
            GEETIndex2, GSatSTIndex2, GSatETIndex2, GSatESTIndex2, GSatEETIndex2, GSunSTIndex2, GSunETIndex2,
            GSunESTIndex2, GSunEETIndex2, GDSTIndex3, GDETIndex3, GESTIndex3, GEETIndex3, GSatSTIndex3,
            GSatETIndex3, GSatESTIndex3, GSatEETIndex3, GSunSTIndex3, GSunETIndex3, GSunESTIndex3, GSunEETIndex3}
    End Function

    Private Function IsoBuzaiArrays() As Array()
        ' These arrays are indexed by component, like PSD, and HozonIso3 counts them by maxrec
        ' rather than by MaxRec1.
        Return New Array() {
            Names1, Names2, Names3, Names4, Names5, Names6, Names7, Names8, HType, HTypeIndex, Netudentatu,
            ZenSosu, Cname, Cnameindex, CAtusa, CNetuyoryo, CNetuden}
    End Function

    Private Function IsoWetArrays() As Array()
        Return New Array() {
            WDOTIndex1, WDOTIndex2, WDOTIndex3, WDOTIndex4, WDOTIndex5, WDOTIndex6, WDOTIndex7, WDOTIndex8,
            WDOTIndex9, WDOTIndex10, WDOTIndex11, WDOTIndex12, WDCTIndex1, WDCTIndex2, WDCTIndex3,
            WDCTIndex4, WDCTIndex5, WDCTIndex6, WDCTIndex7, WDCTIndex8, WDCTIndex9, WDCTIndex10, WDCTIndex11,
            WDCTIndex12, WEOTIndex1, WEOTIndex2, WEOTIndex3, WEOTIndex4, WEOTIndex5, WEOTIndex6, WEOTIndex7,
            WEOTIndex8, WEOTIndex9, WEOTIndex10, WEOTIndex11, WEOTIndex12, WECTIndex1, WECTIndex2,
            WECTIndex3, WECTIndex4, WECTIndex5, WECTIndex6, WECTIndex7, WECTIndex8, WECTIndex9, WECTIndex10,
            WECTIndex11, WECTIndex12, SWDOTIndex1, SWDOTIndex2, SWDOTIndex3, SWDOTIndex4, SWDOTIndex5,
            SWDOTIndex6, SWDOTIndex7, SWDOTIndex8, SWDOTIndex9, SWDOTIndex10, SWDOTIndex11, SWDOTIndex12,
            SWDCTIndex1, SWDCTIndex2, SWDCTIndex3, SWDCTIndex4, SWDCTIndex5, SWDCTIndex6, SWDCTIndex7,
            SWDCTIndex8, SWDCTIndex9, SWDCTIndex10, SWDCTIndex11, SWDCTIndex12, SWEOTIndex1, SWEOTIndex2,
            SWEOTIndex3, SWEOTIndex4, SWEOTIndex5, SWEOTIndex6, SWEOTIndex7, SWEOTIndex8, SWEOTIndex9,
            SWEOTIndex10, SWEOTIndex11, SWEOTIndex12, SWECTIndex1, SWECTIndex2, SWECTIndex3, SWECTIndex4,
            SWECTIndex5, SWECTIndex6, SWECTIndex7, SWECTIndex8, SWECTIndex9, SWECTIndex10, SWECTIndex11,
            SWECTIndex12, TSWDOTIndex1, TSWDOTIndex2, TSWDOTIndex3, TSWDOTIndex4, TSWDOTIndex5, TSWDOTIndex6,
            TSWDOTIndex7, TSWDOTIndex8, TSWDOTIndex9, TSWDOTIndex10, TSWDOTIndex11, TSWDOTIndex12,
            TSWDCTIndex1, TSWDCTIndex2, TSWDCTIndex3, TSWDCTIndex4, TSWDCTIndex5, TSWDCTIndex6, TSWDCTIndex7,
            TSWDCTIndex8, TSWDCTIndex9, TSWDCTIndex10, TSWDCTIndex11, TSWDCTIndex12, TSWEOTIndex1,
            TSWEOTIndex2, TSWEOTIndex3, TSWEOTIndex4, TSWEOTIndex5, TSWEOTIndex6, TSWEOTIndex7, TSWEOTIndex8,
            TSWEOTIndex9, TSWEOTIndex10, TSWEOTIndex11, TSWEOTIndex12, TSWECTIndex1, TSWECTIndex2,
            TSWECTIndex3, TSWECTIndex4, TSWECTIndex5, TSWECTIndex6, TSWECTIndex7, TSWECTIndex8, TSWECTIndex9,
            TSWECTIndex10, TSWECTIndex11, TSWECTIndex12, YSWDOTIndex1, YSWDOTIndex2, YSWDOTIndex3,
            YSWDOTIndex4, YSWDOTIndex5, YSWDOTIndex6, YSWDOTIndex7, YSWDOTIndex8, YSWDOTIndex9,
            YSWDOTIndex10, YSWDOTIndex11, YSWDOTIndex12, YSWDCTIndex1, YSWDCTIndex2, YSWDCTIndex3,
            YSWDCTIndex4, YSWDCTIndex5, YSWDCTIndex6, YSWDCTIndex7, YSWDCTIndex8, YSWDCTIndex9,
            YSWDCTIndex10, YSWDCTIndex11, YSWDCTIndex12, YSWEOTIndex1, YSWEOTIndex2, YSWEOTIndex3,
            YSWEOTIndex4, YSWEOTIndex5, YSWEOTIndex6, YSWEOTIndex7, YSWEOTIndex8, YSWEOTIndex9,
            YSWEOTIndex10, YSWEOTIndex11, YSWEOTIndex12, YSWECTIndex1, YSWECTIndex2, YSWECTIndex3,
            YSWECTIndex4, YSWECTIndex5, YSWECTIndex6, YSWECTIndex7, YSWECTIndex8, YSWECTIndex9,
            YSWECTIndex10, YSWECTIndex11, YSWECTIndex12, GSWDOTIndex1, GSWDOTIndex2, GSWDOTIndex3,
            GSWDOTIndex4, GSWDOTIndex5, GSWDOTIndex6, GSWDOTIndex7, GSWDOTIndex8, GSWDOTIndex9,
            GSWDOTIndex10, GSWDOTIndex11, GSWDOTIndex12, GSWDCTIndex1, GSWDCTIndex2, GSWDCTIndex3,
            GSWDCTIndex4, GSWDCTIndex5, GSWDCTIndex6, GSWDCTIndex7, GSWDCTIndex8, GSWDCTIndex9,
            GSWDCTIndex10, GSWDCTIndex11, GSWDCTIndex12, GSWEOTIndex1, GSWEOTIndex2, GSWEOTIndex3,
            GSWEOTIndex4, GSWEOTIndex5, GSWEOTIndex6, GSWEOTIndex7, GSWEOTIndex8, GSWEOTIndex9,
            GSWEOTIndex10, GSWEOTIndex11, GSWEOTIndex12, GSWECTIndex1, GSWECTIndex2, GSWECTIndex3,
            GSWECTIndex4, GSWECTIndex5, GSWECTIndex6, GSWECTIndex7, GSWECTIndex8, GSWECTIndex9,
            GSWECTIndex10, GSWECTIndex11, GSWECTIndex12, UGSWDOTIndex1, UGSWDOTIndex2, UGSWDOTIndex3,
            UGSWDOTIndex4, UGSWDOTIndex5, UGSWDOTIndex6, UGSWDOTIndex7, UGSWDOTIndex8, UGSWDOTIndex9,
            UGSWDOTIndex10, UGSWDOTIndex11, UGSWDOTIndex12, UGSWDCTIndex1, UGSWDCTIndex2, UGSWDCTIndex3,
            UGSWDCTIndex4, UGSWDCTIndex5, UGSWDCTIndex6, UGSWDCTIndex7, UGSWDCTIndex8, UGSWDCTIndex9,
            UGSWDCTIndex10, UGSWDCTIndex11, UGSWDCTIndex12, UGSWEOTIndex1, UGSWEOTIndex2, UGSWEOTIndex3,
            UGSWEOTIndex4, UGSWEOTIndex5, UGSWEOTIndex6, UGSWEOTIndex7, UGSWEOTIndex8, UGSWEOTIndex9,
            UGSWEOTIndex10, UGSWEOTIndex11, UGSWEOTIndex12, UGSWECTIndex1, UGSWECTIndex2, UGSWECTIndex3,
            UGSWECTIndex4, UGSWECTIndex5, UGSWECTIndex6, UGSWECTIndex7, UGSWECTIndex8, UGSWECTIndex9,
            UGSWECTIndex10, UGSWECTIndex11, UGSWECTIndex12}
    End Function

    ''' <summary>
    ''' Writes one line per index i: a(i) for each array in list order, then i. For example, two
    ''' arrays with Count 3 give three lines of the form "x,y,i".
    ''' </summary>
    Private Sub HozonIsoArrays(ByVal Arrays() As Array, ByVal Count As Object)
        Dim i As Integer
        For i = 1 To IsoCount(Count)
            For Each a As Array In Arrays
                Write(1, a.GetValue(i))
            Next
            ' The record number closes the line. HirakuIsoArrays reads it into v and throws it
            ' away without checking it.
            WriteLine(1, i)
        Next
    End Sub

    Private Sub HirakuIsoArrays(ByVal Arrays() As Array, ByVal Count As Object)
        Dim i As Integer, v As Object = Nothing
        For i = 1 To IsoCount(Count)
            For Each a As Array In Arrays
                ' Fields are read strictly in the writer's order, one per array. A shorter or
                ' reordered list on either side misaligns every field that follows.
                Input(1, v)
                ' SetValue writes into the array object itself, so the global that holds that
                ' array sees the value.
                a.SetValue(v, i)
            Next
            Input(1, v)
        Next
    End Sub

    Public Sub HozonIso2()
        Dim i, p As Integer
        ' The space count gets a line of its own ahead of the records. When MaxRec1 is Nothing,
        ' its empty field shares a line with record 1, and IsoCount still writes that one record.
        WriteLine(1, MaxRec1)
        For i = 1 To IsoCount(MaxRec1)
            ' Only rows 1 to 1103 of DataTable are written for each space; row 0 and any rows
            ' above 1103 are not saved here. With MaxRec1 = 2, the output is the count line, then
            ' two lines of 1103 fields each, ending in 1 and in 2.
            For p = 1 To 1103
                Write(1, DataTable(p, i))
            Next
            WriteLine(1, i)
        Next
    End Sub

    Public Sub HirakuIso2()
        Dim i, p As Integer, v As Object = Nothing
        ' MaxRec1 is taken from the file before it sets the loop bound, so the number of records
        ' read always matches the header that HozonIso2 wrote.
        Input(1, MaxRec1)
        For i = 1 To IsoCount(MaxRec1)
            For p = 1 To 1103
                ' Input writes each value straight into its DataTable element, passed ByRef.
                Input(1, DataTable(p, i))
            Next
            Input(1, v)
        Next
    End Sub

    Public Sub HozonIso3()
        ' The per-space block comes first, counted by MaxRec1, and then the component block,
        ' counted by maxrec. HirakuIso3 must keep the same order and the same counts.
        HozonIsoArrays(IsoSpaceArrays(), MaxRec1)
        HozonIsoArrays(IsoBuzaiArrays(), maxrec)
    End Sub

    Public Sub HirakuIso3()
        HirakuIsoArrays(IsoSpaceArrays(), MaxRec1)
        HirakuIsoArrays(IsoBuzaiArrays(), maxrec)
    End Sub

    Public Sub HozonIso10()
        HozonIsoArrays(IsoWetArrays(), MaxRec1)
    End Sub

    Public Sub HirakuIso10()
        HirakuIsoArrays(IsoWetArrays(), MaxRec1)
    End Sub

    ' Save (上書き保存) writes the same records as Save As and frmCheckYN (HozonYKKIso1-3).
    Public Sub HozonZENVAVIOIso1()
        HozonYKKIso1()
    End Sub

    Public Sub HozonZENVAVIOIso2()
        HozonYKKIso2()
    End Sub

    Public Sub HozonZENVAVIOIso3()
        HozonYKKIso3()
    End Sub

    ' Adds the file just opened or saved (Filename) to the File menu's recent list; mnuFileArray_Click
    ' reopens an item by its caption. A file already listed is not added again.
    Public Sub UpdateMenu()
        Dim n As Short
        For n = 1 To ArrayNum
            ' The caption is compared with Filename as given, so the same file reached through a
            ' different path string is added again.
            If MDIForm1.mnuFileArray(n).Text = Filename Then Exit Sub
        Next
        ' The count is raised first, so the new item takes the next free index. With ArrayNum = 2,
        ' the item becomes _mnuFileArray_3 at index 3.
        ArrayNum = ArrayNum + 1
        Dim Item As New ToolStripMenuItem(Filename)
        Item.Name = "_mnuFileArray_" & ArrayNum
        ' New items are appended at the end of the File menu's drop-down.
        MDIForm1.mnuFile.DropDownItems.Add(Item)
        ' Registering the item at index ArrayNum lets the duplicate check at 693 find it as
        ' mnuFileArray(ArrayNum) the next time this runs.
        MDIForm1.mnuFileArray.SetIndex(Item, ArrayNum)
    End Sub
End Module
