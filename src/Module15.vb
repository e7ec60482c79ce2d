''' <summary>
''' Every array here is a shared module field with one copy for the whole process, so a value set on
''' one form is the value every other form reads. Each is declared with upper bound 15, which gives
''' sixteen slots, indexes 0 through 15.
''' </summary>
Module Module15
    ''' <summary>
    ''' The K arrays are Short and start at 0. Assigning a value outside -32768 to 32767 from a
    ''' wider type throws OverflowException.
    ''' </summary>
    Public KDSTIndex1(15) As Short
    ''' <summary>
    ''' Each numbered array is a separate field, so the digit after Index is part of the name and
    ''' not a subscript. Code cannot step from KDSTIndex2 to KDSTIndex3 with a loop variable and has
    ''' to name every array it touches.
    ''' </summary>
    Public KDSTIndex2(15) As Short
    Public KDSTIndex3(15) As Short
    Public KDSTIndex4(15) As Short
    Public KDSTIndex5(15) As Short
    Public KDSTIndex6(15) As Short
    Public KDSTIndex7(15) As Short
    Public KDSTIndex8(15) As Short
    Public KDSTIndex9(15) As Short
    Public KDSTIndex10(15) As Short
    Public KDSTIndex11(15) As Short
    Public KDSTIndex12(15) As Short
    ''' <summary>
    ''' Unset Short elements read as 0, the same value a caller may store on purpose, so these
    ''' arrays cannot by themselves tell an untouched slot from a stored zero.
    ''' </summary>
    Public KSatSTIndex1(15) As Short
    Public KSatSTIndex2(15) As Short
    Public KSatSTIndex3(15) As Short
    Public KSatSTIndex4(15) As Short
    Public KSatSTIndex5(15) As Short
    Public KSatSTIndex6(15) As Short
    Public KSatSTIndex7(15) As Short
    Public KSatSTIndex8(15) As Short
    Public KSatSTIndex9(15) As Short
    Public KSatSTIndex10(15) As Short
    Public KSatSTIndex11(15) As Short
    Public KSatSTIndex12(15) As Short
    ''' <summary>
    ''' With this Sun form the ST set is complete at 36 arrays and 576 Short values. A caller that
    ''' walks the plain, Sat and Sun forms in turn must use the same upper array number in all
    ''' three.
    ''' </summary>
    Public KSunSTIndex1(15) As Short
    Public KSunSTIndex2(15) As Short
    Public KSunSTIndex3(15) As Short
    Public KSunSTIndex4(15) As Short
    Public KSunSTIndex5(15) As Short
    Public KSunSTIndex6(15) As Short
    Public KSunSTIndex7(15) As Short
    Public KSunSTIndex8(15) As Short
    Public KSunSTIndex9(15) As Short
    Public KSunSTIndex10(15) As Short
    Public KSunSTIndex11(15) As Short
    ''' <summary>
    ''' Short arithmetic in Visual Basic yields Short, so with the default overflow checks a slot
    ''' holding 32767 that is incremented by 1 throws OverflowException instead of wrapping to
    ''' -32768.
    ''' </summary>
    Public KSunSTIndex12(15) As Short
    ''' <summary>
    ''' The K block has four name sets (ST, ET, EST, EET), each in a plain, Sat and Sun form of
    ''' twelve arrays. That makes 144 arrays of 16 slots, 2304 values in all, so the same bound and
    ''' count must hold across every set.
    ''' </summary>
    Public KDETIndex1(15) As Short
    ''' <summary>
    ''' The plain ET form keeps the D after the K, as ST does, while the plain EST and EET forms
    ''' below drop it, so a search on the KD prefix finds only the ST and ET arrays.
    ''' </summary>
    Public KDETIndex2(15) As Short
    Public KDETIndex3(15) As Short
    Public KDETIndex4(15) As Short
    Public KDETIndex5(15) As Short
    Public KDETIndex6(15) As Short
    Public KDETIndex7(15) As Short
    Public KDETIndex8(15) As Short
    Public KDETIndex9(15) As Short
    Public KDETIndex10(15) As Short
    Public KDETIndex11(15) As Short
    Public KDETIndex12(15) As Short
    ''' <summary>
    ''' No Sat or Sun name carries a D, so the day form sits in the same place in the Sat and Sun
    ''' names but not in the plain ones.
    ''' </summary>
    Public KSatETIndex1(15) As Short
    Public KSatETIndex2(15) As Short
    Public KSatETIndex3(15) As Short
    Public KSatETIndex4(15) As Short
    Public KSatETIndex5(15) As Short
    Public KSatETIndex6(15) As Short
    Public KSatETIndex7(15) As Short
    Public KSatETIndex8(15) As Short
    Public KSatETIndex9(15) As Short
    Public KSatETIndex10(15) As Short
    Public KSatETIndex11(15) As Short
    Public KSatETIndex12(15) As Short
    Public KSunETIndex1(15) As Short
    Public KSunETIndex2(15) As Short
    Public KSunETIndex3(15) As Short
    Public KSunETIndex4(15) As Short
    Public KSunETIndex5(15) As Short
    Public KSunETIndex6(15) As Short
    Public KSunETIndex7(15) As Short
    Public KSunETIndex8(15) As Short
    Public KSunETIndex9(15) As Short
    Public KSunETIndex10(15) As Short
    Public KSunETIndex11(15) As Short
    Public KSunETIndex12(15) As Short
    ''' <summary>
    ''' KESTIndex1 is the first plain array without the D; apart from the name it follows the same
    ''' twelve-array layout as KDSTIndex1 to KDSTIndex12.
    ''' </summary>
    Public KESTIndex1(15) As Short
    Public KESTIndex2(15) As Short
    Public KESTIndex3(15) As Short
    Public KESTIndex4(15) As Short
    Public KESTIndex5(15) As Short
    Public KESTIndex6(15) As Short
    Public KESTIndex7(15) As Short
    Public KESTIndex8(15) As Short
    Public KESTIndex9(15) As Short
    Public KESTIndex10(15) As Short
    Public KESTIndex11(15) As Short
    Public KESTIndex12(15) As Short
    ''' <summary>
    ''' KSatESTIndex1 and KSatSTIndex1 differ by a single letter and both exist, so typing one for
    ''' the other still compiles and quietly reads or writes the wrong set.
    ''' </summary>
    Public KSatESTIndex1(15) As Short
    Public KSatESTIndex2(15) As Short
    Public KSatESTIndex3(15) As Short
    Public KSatESTIndex4(15) As Short
    Public KSatESTIndex5(15) As Short
    Public KSatESTIndex6(15) As Short
    Public KSatESTIndex7(15) As Short
    Public KSatESTIndex8(15) As Short
    Public KSatESTIndex9(15) As Short
    Public KSatESTIndex10(15) As Short
    Public KSatESTIndex11(15) As Short
    Public KSatESTIndex12(15) As Short
    Public KSunESTIndex1(15) As Short
    Public KSunESTIndex2(15) As Short
    Public KSunESTIndex3(15) As Short
    Public KSunESTIndex4(15) As Short
    Public KSunESTIndex5(15) As Short
    Public KSunESTIndex6(15) As Short
    Public KSunESTIndex7(15) As Short
    Public KSunESTIndex8(15) As Short
    Public KSunESTIndex9(15) As Short
    Public KSunESTIndex10(15) As Short
    Public KSunESTIndex11(15) As Short
    Public KSunESTIndex12(15) As Short
    ''' <summary>
    ''' EET is the last K set, running from KEETIndex1 to KSunEETIndex12, 36 arrays in the same day
    ''' order as the three sets before it.
    ''' </summary>
    Public KEETIndex1(15) As Short
    Public KEETIndex2(15) As Short
    Public KEETIndex3(15) As Short
    Public KEETIndex4(15) As Short
    Public KEETIndex5(15) As Short
    Public KEETIndex6(15) As Short
    Public KEETIndex7(15) As Short
    Public KEETIndex8(15) As Short
    Public KEETIndex9(15) As Short
    Public KEETIndex10(15) As Short
    Public KEETIndex11(15) As Short
    Public KEETIndex12(15) As Short
    ''' <summary>
    ''' Arrays are reference types, so assigning one of these fields to another, such as
    ''' KSatEETIndex1 = KSatEETIndex2, makes both names share one array, and a write through either
    ''' then shows through both.
    ''' </summary>
    Public KSatEETIndex1(15) As Short
    Public KSatEETIndex2(15) As Short
    Public KSatEETIndex3(15) As Short
    Public KSatEETIndex4(15) As Short
    Public KSatEETIndex5(15) As Short
    Public KSatEETIndex6(15) As Short
    Public KSatEETIndex7(15) As Short
    Public KSatEETIndex8(15) As Short
    Public KSatEETIndex9(15) As Short
    Public KSatEETIndex10(15) As Short
    Public KSatEETIndex11(15) As Short
    Public KSatEETIndex12(15) As Short
    ''' <summary>
    ''' A subscript of 16, or any negative subscript, on this or any other array in the module
    ''' throws IndexOutOfRangeException. For i = 0 To UBound(KSunEETIndex1) covers exactly slots 0
    ''' to 15.
    ''' </summary>
    Public KSunEETIndex1(15) As Short
    Public KSunEETIndex2(15) As Short
    Public KSunEETIndex3(15) As Short
    Public KSunEETIndex4(15) As Short
    Public KSunEETIndex5(15) As Short
    Public KSunEETIndex6(15) As Short
    Public KSunEETIndex7(15) As Short
    Public KSunEETIndex8(15) As Short
    Public KSunEETIndex9(15) As Short
    Public KSunEETIndex10(15) As Short
    Public KSunEETIndex11(15) As Short
    Public KSunEETIndex12(15) As Short
    ''' <summary>
    ''' The SH groups stop at 8 numbered arrays instead of 12. A loop shared with the K groups must
    ''' not run past 8 here.
    ''' </summary>
    Public SHDOnTIndex1(15) As Short
    ''' <summary>
    ''' The SH names put On or Off between the day form and TIndex. Each of the four SH groups (On,
    ''' Off, EOn, EOff) therefore holds 24 arrays: eight numbered arrays in each of the three day
    ''' forms.
    ''' </summary>
    Public SHDOnTIndex2(15) As Short
    Public SHDOnTIndex3(15) As Short
    Public SHDOnTIndex4(15) As Short
    Public SHDOnTIndex5(15) As Short
    Public SHDOnTIndex6(15) As Short
    Public SHDOnTIndex7(15) As Short
    Public SHDOnTIndex8(15) As Short
    Public SHSatOnTIndex1(15) As Short
    Public SHSatOnTIndex2(15) As Short
    Public SHSatOnTIndex3(15) As Short
    Public SHSatOnTIndex4(15) As Short
    Public SHSatOnTIndex5(15) As Short
    Public SHSatOnTIndex6(15) As Short
    Public SHSatOnTIndex7(15) As Short
    Public SHSatOnTIndex8(15) As Short
    ''' <summary>
    ''' With the Sun form the On group ends at SHSunOnTIndex8; 24 arrays of 16 slots give 384 Short
    ''' values per SH group.
    ''' </summary>
    Public SHSunOnTIndex1(15) As Short
    Public SHSunOnTIndex2(15) As Short
    Public SHSunOnTIndex3(15) As Short
    Public SHSunOnTIndex4(15) As Short
    Public SHSunOnTIndex5(15) As Short
    Public SHSunOnTIndex6(15) As Short
    Public SHSunOnTIndex7(15) As Short
    Public SHSunOnTIndex8(15) As Short
    ''' <summary>
    ''' Each Off group matches the On group of the same day form in count and bound.
    ''' </summary>
    Public SHDOffTIndex1(15) As Short
    ''' <summary>
    ''' SHDOffTIndex1 pairs with SHDOnTIndex1 only by name. Nothing here links them, so code that
    ''' writes an On slot and relies on a matching Off slot has to write both.
    ''' </summary>
    Public SHDOffTIndex2(15) As Short
    Public SHDOffTIndex3(15) As Short
    Public SHDOffTIndex4(15) As Short
    Public SHDOffTIndex5(15) As Short
    Public SHDOffTIndex6(15) As Short
    Public SHDOffTIndex7(15) As Short
    Public SHDOffTIndex8(15) As Short
    Public SHSatOffTIndex1(15) As Short
    Public SHSatOffTIndex2(15) As Short
    Public SHSatOffTIndex3(15) As Short
    Public SHSatOffTIndex4(15) As Short
    Public SHSatOffTIndex5(15) As Short
    Public SHSatOffTIndex6(15) As Short
    Public SHSatOffTIndex7(15) As Short
    Public SHSatOffTIndex8(15) As Short
    Public SHSunOffTIndex1(15) As Short
    Public SHSunOffTIndex2(15) As Short
    Public SHSunOffTIndex3(15) As Short
    Public SHSunOffTIndex4(15) As Short
    Public SHSunOffTIndex5(15) As Short
    Public SHSunOffTIndex6(15) As Short
    Public SHSunOffTIndex7(15) As Short
    Public SHSunOffTIndex8(15) As Short
    ''' <summary>
    ''' The E groups drop the D in their plain form, as the K block does for EST and EET, so the
    ''' name is SHEOnTIndex1 and not SHDEOnTIndex1.
    ''' </summary>
    Public SHEOnTIndex1(15) As Short
    Public SHEOnTIndex2(15) As Short
    Public SHEOnTIndex3(15) As Short
    Public SHEOnTIndex4(15) As Short
    Public SHEOnTIndex5(15) As Short
    Public SHEOnTIndex6(15) As Short
    Public SHEOnTIndex7(15) As Short
    Public SHEOnTIndex8(15) As Short
    Public SHSatEOnTIndex1(15) As Short
    Public SHSatEOnTIndex2(15) As Short
    Public SHSatEOnTIndex3(15) As Short
    Public SHSatEOnTIndex4(15) As Short
    Public SHSatEOnTIndex5(15) As Short
    Public SHSatEOnTIndex6(15) As Short
    Public SHSatEOnTIndex7(15) As Short
    Public SHSatEOnTIndex8(15) As Short
    Public SHSunEOnTIndex1(15) As Short
    Public SHSunEOnTIndex2(15) As Short
    Public SHSunEOnTIndex3(15) As Short
    Public SHSunEOnTIndex4(15) As Short
    Public SHSunEOnTIndex5(15) As Short
    Public SHSunEOnTIndex6(15) As Short
    Public SHSunEOnTIndex7(15) As Short
    Public SHSunEOnTIndex8(15) As Short
    ''' <summary>
    ''' With EOff the SH block reaches 96 arrays and 1536 Short values, all starting at 0 like the K
    ''' arrays.
    ''' </summary>
    Public SHEOffTIndex1(15) As Short
    Public SHEOffTIndex2(15) As Short
    Public SHEOffTIndex3(15) As Short
    Public SHEOffTIndex4(15) As Short
    Public SHEOffTIndex5(15) As Short
    Public SHEOffTIndex6(15) As Short
    Public SHEOffTIndex7(15) As Short
    Public SHEOffTIndex8(15) As Short
    Public SHSatEOffTIndex1(15) As Short
    Public SHSatEOffTIndex2(15) As Short
    Public SHSatEOffTIndex3(15) As Short
    Public SHSatEOffTIndex4(15) As Short
    Public SHSatEOffTIndex5(15) As Short
    Public SHSatEOffTIndex6(15) As Short
    Public SHSatEOffTIndex7(15) As Short
    Public SHSatEOffTIndex8(15) As Short
    ''' <summary>
    ''' Module members can be used unqualified from any file in the project, so a local variable
    ''' named like SHSunEOffTIndex1 inside a form hides this field within that scope.
    ''' </summary>
    Public SHSunEOffTIndex1(15) As Short
    Public SHSunEOffTIndex2(15) As Short
    Public SHSunEOffTIndex3(15) As Short
    Public SHSunEOffTIndex4(15) As Short
    Public SHSunEOffTIndex5(15) As Short
    Public SHSunEOffTIndex6(15) As Short
    Public SHSunEOffTIndex7(15) As Short
    Public SHSunEOffTIndex8(15) As Short
    ''' <summary>
    ''' Arrays declared without an As clause are Object. Their elements hold Nothing until assigned,
    ''' not 0 as in the Short arrays above, and can hold any type. Reads that expect a number
    ''' therefore need an explicit conversion.
    ''' </summary>
    Public GDSTIndex(15)
    ''' <summary>
    ''' The G arrays are ordered by day form first (four plain, then four Sat, then four Sun) and
    ''' have no numbered suffix, while the K block is ordered by set first.
    ''' </summary>
    Public GDETIndex(15)
    Public GESTIndex(15)
    Public GEETIndex(15)
    ''' <summary>
    ''' A Short copied into one of these Object slots from a K array is boxed. CShort reads it back,
    ''' but CShort also turns an unassigned Nothing slot into 0, so only an Is Nothing test tells a
    ''' never-written slot apart from a stored zero.
    ''' </summary>
    Public GSatSTIndex(15)
    Public GSatETIndex(15)
    Public GSatESTIndex(15)
    Public GSatEETIndex(15)
    ''' <summary>
    ''' A field declared with no As clause compiles only while Option Strict is Off for this file,
    ''' since Option Strict On demands an As clause on every field.
    ''' </summary>
    Public GSunSTIndex(15)
    Public GSunETIndex(15)
    Public GSunESTIndex(15)
    Public GSunEETIndex(15)
    ''' <summary>
    ''' The G arrays come in three copies (no suffix, 2, 3) with the same twelve names. A bound
    ''' change in one copy needs the same change in the other two to keep them parallel.
    ''' </summary>
    Public GDSTIndex2(15)
    ''' <summary>
    ''' In the G copies the copy number follows Index, so GDSTIndex2 has the same name shape as
    ''' KDSTIndex2. There the 2 picks the second of twelve K arrays; here it picks the second copy
    ''' of the G arrays.
    ''' </summary>
    Public GDETIndex2(15)
    Public GESTIndex2(15)
    Public GEETIndex2(15)
    Public GSatSTIndex2(15)
    Public GSatETIndex2(15)
    Public GSatESTIndex2(15)
    Public GSatEETIndex2(15)
    Public GSunSTIndex2(15)
    Public GSunETIndex2(15)
    Public GSunESTIndex2(15)
    Public GSunEETIndex2(15)
    ''' <summary>
    ''' The third copy repeats the twelve names with suffix 3, bringing the G block to 36 Object
    ''' arrays and 576 slots.
    ''' </summary>
    Public GDSTIndex3(15)
    Public GDETIndex3(15)
    Public GESTIndex3(15)
    Public GEETIndex3(15)
    Public GSatSTIndex3(15)
    Public GSatETIndex3(15)
    Public GSatESTIndex3(15)
    Public GSatEETIndex3(15)
    Public GSunSTIndex3(15)
    Public GSunETIndex3(15)
    Public GSunESTIndex3(15)
    Public GSunEETIndex3(15)
    'SK1
    Public SKDSTIndex1(15)
    ''' <summary>
    ''' Each SK1 group holds ten numbered arrays, neither the twelve of the K block nor the eight of
    ''' the SH block, so a loop limit cannot be shared among the three blocks.
    ''' </summary>
    Public SKDSTIndex2(15)
    Public SKDSTIndex3(15)
    Public SKDSTIndex4(15)
    Public SKDSTIndex5(15)
    Public SKDSTIndex6(15)
    Public SKDSTIndex7(15)
    Public SKDSTIndex8(15)
    Public SKDSTIndex9(15)
    Public SKDSTIndex10(15)
    ''' <summary>
    ''' Like the G arrays and unlike the K arrays, SK slots are Object. Assigning a large number
    ''' raises no OverflowException; the value is stored as given and fails only later, when it is
    ''' converted to a narrower type.
    ''' </summary>
    Public SKSatSTIndex1(15)
    Public SKSatSTIndex2(15)
    Public SKSatSTIndex3(15)
    Public SKSatSTIndex4(15)
    Public SKSatSTIndex5(15)
    Public SKSatSTIndex6(15)
    Public SKSatSTIndex7(15)
    Public SKSatSTIndex8(15)
    Public SKSatSTIndex9(15)
    Public SKSatSTIndex10(15)
    Public SKSunSTIndex1(15)
    Public SKSunSTIndex2(15)
    Public SKSunSTIndex3(15)
    Public SKSunSTIndex4(15)
    Public SKSunSTIndex5(15)
    Public SKSunSTIndex6(15)
    Public SKSunSTIndex7(15)
    Public SKSunSTIndex8(15)
    Public SKSunSTIndex9(15)
    Public SKSunSTIndex10(15)
    ''' <summary>
    ''' SK1 follows the K order, set first and then day form, and keeps the D only in the plain ST
    ''' and ET names.
    ''' </summary>
    Public SKDETIndex1(15)
    Public SKDETIndex2(15)
    Public SKDETIndex3(15)
    Public SKDETIndex4(15)
    Public SKDETIndex5(15)
    Public SKDETIndex6(15)
    Public SKDETIndex7(15)
    Public SKDETIndex8(15)
    Public SKDETIndex9(15)
    Public SKDETIndex10(15)
    Public SKSatETIndex1(15)
    Public SKSatETIndex2(15)
    Public SKSatETIndex3(15)
    Public SKSatETIndex4(15)
    Public SKSatETIndex5(15)
    Public SKSatETIndex6(15)
    Public SKSatETIndex7(15)
    Public SKSatETIndex8(15)
    Public SKSatETIndex9(15)
    Public SKSatETIndex10(15)
    Public SKSunETIndex1(15)
    Public SKSunETIndex2(15)
    Public SKSunETIndex3(15)
    Public SKSunETIndex4(15)
    Public SKSunETIndex5(15)
    Public SKSunETIndex6(15)
    Public SKSunETIndex7(15)
    Public SKSunETIndex8(15)
    Public SKSunETIndex9(15)
    Public SKSunETIndex10(15)
    ''' <summary>
    ''' Each SK1 set holds 30 arrays, three day forms of ten, so the four sets come to 120 arrays
    ''' and 1920 Object slots.
    ''' </summary>
    Public SKESTIndex1(15)
    Public SKESTIndex2(15)
    Public SKESTIndex3(15)
    Public SKESTIndex4(15)
    Public SKESTIndex5(15)
    Public SKESTIndex6(15)
    Public SKESTIndex7(15)
    Public SKESTIndex8(15)
    Public SKESTIndex9(15)
    Public SKESTIndex10(15)
    ''' <summary>
    ''' A String stored in an SK slot converts with CShort when it holds numeric text such as "12",
    ''' and throws InvalidCastException when it does not.
    ''' </summary>
    Public SKSatESTIndex1(15)
    Public SKSatESTIndex2(15)
    Public SKSatESTIndex3(15)
    Public SKSatESTIndex4(15)
    Public SKSatESTIndex5(15)
    Public SKSatESTIndex6(15)
    Public SKSatESTIndex7(15)
    Public SKSatESTIndex8(15)
    Public SKSatESTIndex9(15)
    Public SKSatESTIndex10(15)
    Public SKSunESTIndex1(15)
    Public SKSunESTIndex2(15)
    Public SKSunESTIndex3(15)
    Public SKSunESTIndex4(15)
    Public SKSunESTIndex5(15)
    Public SKSunESTIndex6(15)
    Public SKSunESTIndex7(15)
    Public SKSunESTIndex8(15)
    Public SKSunESTIndex9(15)
    Public SKSunESTIndex10(15)
    ''' <summary>
    ''' ReDim without Preserve on one of these public arrays replaces it for every form and leaves
    ''' all sixteen slots Nothing again. Erase sets the field itself to Nothing, after which any
    ''' subscript throws NullReferenceException.
    ''' </summary>
    Public SKEETIndex1(15)
    Public SKEETIndex2(15)
    Public SKEETIndex3(15)
    Public SKEETIndex4(15)
    Public SKEETIndex5(15)
    Public SKEETIndex6(15)
    Public SKEETIndex7(15)
    Public SKEETIndex8(15)
    Public SKEETIndex9(15)
    Public SKEETIndex10(15)
    Public SKSatEETIndex1(15)
    Public SKSatEETIndex2(15)
    Public SKSatEETIndex3(15)
    Public SKSatEETIndex4(15)
    Public SKSatEETIndex5(15)
    Public SKSatEETIndex6(15)
    Public SKSatEETIndex7(15)
    Public SKSatEETIndex8(15)
    Public SKSatEETIndex9(15)
    Public SKSatEETIndex10(15)
    Public SKSunEETIndex1(15)
    Public SKSunEETIndex2(15)
    Public SKSunEETIndex3(15)
    Public SKSunEETIndex4(15)
    Public SKSunEETIndex5(15)
    Public SKSunEETIndex6(15)
    Public SKSunEETIndex7(15)
    Public SKSunEETIndex8(15)
    Public SKSunEETIndex9(15)
    Public SKSunEETIndex10(15)
    'SK2
    Public SKDST2Index1(15)
    ''' <summary>
    ''' SK2 puts its copy number before Index, as in SKDST2Index1, where G puts it after.
    ''' SKDSTIndex2 is the second SK1 array and not a member of SK2.
    ''' </summary>
    Public SKDST2Index2(15)
    Public SKDST2Index3(15)
    Public SKDST2Index4(15)
    Public SKDST2Index5(15)
    Public SKDST2Index6(15)
    Public SKDST2Index7(15)
    Public SKDST2Index8(15)
    Public SKDST2Index9(15)
    Public SKDST2Index10(15)
    ''' <summary>
    ''' SK2 matches SK1 in count, order and bound, so code that copies one block into the other can
    ''' pair SKSatSTIndexN with SKSatST2IndexN for N from 1 to 10.
    ''' </summary>
    Public SKSatST2Index1(15)
    Public SKSatST2Index2(15)
    Public SKSatST2Index3(15)
    Public SKSatST2Index4(15)
    Public SKSatST2Index5(15)
    Public SKSatST2Index6(15)
    Public SKSatST2Index7(15)
    Public SKSatST2Index8(15)
    Public SKSatST2Index9(15)
    Public SKSatST2Index10(15)
    Public SKSunST2Index1(15)
    Public SKSunST2Index2(15)
    Public SKSunST2Index3(15)
    Public SKSunST2Index4(15)
    Public SKSunST2Index5(15)
    Public SKSunST2Index6(15)
    Public SKSunST2Index7(15)
    Public SKSunST2Index8(15)
    Public SKSunST2Index9(15)
    Public SKSunST2Index10(15)
    Public SKDET2Index1(15)
    Public SKDET2Index2(15)
    Public SKDET2Index3(15)
    Public SKDET2Index4(15)
    Public SKDET2Index5(15)
    Public SKDET2Index6(15)
    Public SKDET2Index7(15)
    Public SKDET2Index8(15)
    Public SKDET2Index9(15)
    Public SKDET2Index10(15)
    Public SKSatET2Index1(15)
    Public SKSatET2Index2(15)
    Public SKSatET2Index3(15)
    Public SKSatET2Index4(15)
    Public SKSatET2Index5(15)
    Public SKSatET2Index6(15)
    Public SKSatET2Index7(15)
    Public SKSatET2Index8(15)
    Public SKSatET2Index9(15)
    Public SKSatET2Index10(15)
    Public SKSunET2Index1(15)
    Public SKSunET2Index2(15)
    Public SKSunET2Index3(15)
    Public SKSunET2Index4(15)
    Public SKSunET2Index5(15)
    Public SKSunET2Index6(15)
    Public SKSunET2Index7(15)
    Public SKSunET2Index8(15)
    Public SKSunET2Index9(15)
    Public SKSunET2Index10(15)
    ''' <summary>
    ''' The SK2 EST set, like its SK1 counterpart, keeps no D in its plain form, so its name is
    ''' SKEST2Index1 and not SKDEST2Index1.
    ''' </summary>
    Public SKEST2Index1(15)
    Public SKEST2Index2(15)
    Public SKEST2Index3(15)
    Public SKEST2Index4(15)
    Public SKEST2Index5(15)
    Public SKEST2Index6(15)
    Public SKEST2Index7(15)
    Public SKEST2Index8(15)
    Public SKEST2Index9(15)
    Public SKEST2Index10(15)
    Public SKSatEST2Index1(15)
    Public SKSatEST2Index2(15)
    Public SKSatEST2Index3(15)
    Public SKSatEST2Index4(15)
    Public SKSatEST2Index5(15)
    Public SKSatEST2Index6(15)
    Public SKSatEST2Index7(15)
    Public SKSatEST2Index8(15)
    Public SKSatEST2Index9(15)
    Public SKSatEST2Index10(15)
    Public SKSunEST2Index1(15)
    Public SKSunEST2Index2(15)
    Public SKSunEST2Index3(15)
    Public SKSunEST2Index4(15)
    Public SKSunEST2Index5(15)
    Public SKSunEST2Index6(15)
    Public SKSunEST2Index7(15)
    Public SKSunEST2Index8(15)
    Public SKSunEST2Index9(15)
    Public SKSunEST2Index10(15)
    Public SKEET2Index1(15)
    Public SKEET2Index2(15)
    Public SKEET2Index3(15)
    Public SKEET2Index4(15)
    Public SKEET2Index5(15)
    Public SKEET2Index6(15)
    Public SKEET2Index7(15)
    Public SKEET2Index8(15)
    Public SKEET2Index9(15)
    Public SKEET2Index10(15)
    Public SKSatEET2Index1(15)
    Public SKSatEET2Index2(15)
    Public SKSatEET2Index3(15)
    Public SKSatEET2Index4(15)
    Public SKSatEET2Index5(15)
    Public SKSatEET2Index6(15)
    Public SKSatEET2Index7(15)
    Public SKSatEET2Index8(15)
    Public SKSatEET2Index9(15)
    Public SKSatEET2Index10(15)
    Public SKSunEET2Index1(15)
    Public SKSunEET2Index2(15)
    Public SKSunEET2Index3(15)
    Public SKSunEET2Index4(15)
    Public SKSunEET2Index5(15)
    Public SKSunEET2Index6(15)
    Public SKSunEET2Index7(15)
    Public SKSunEET2Index8(15)
    Public SKSunEET2Index9(15)
    ''' <summary>
    ''' This is the last of the 120 SK2 arrays. The module then holds 144 K, 96 SH, 36 G, 120 SK1
    ''' and 120 SK2 arrays, 516 in all, which at 16 slots each is 8256 elements.
    ''' </summary>
    Public SKSunEET2Index10(15)
End Module
