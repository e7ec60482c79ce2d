' Holds program-wide lookup data as module members: named Single constant sets with slots numbered
' 3 to 14 or 9 to 14, and, per suffix, 101-row arrays for slots 1, 2, 15, 16 and sometimes 17.
' Module members exist once, so every form reads and writes the same copy of these arrays and
' flags, and a value one form stores is what the next reader sees. No statement in this module
' assigns the arrays or flags, so they start as Nothing, zero or False. The X arrays give slots 3
' to 14 one Single per row, in the same numbering as the constant sets.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
''' <summary>
''' Module members are implicitly Shared and need no instance, and Public ones can be named
''' unqualified from any code in the project.
''' </summary>
Module glassList
	
	''' <summary>
	''' First full set, slots 3 to 14 for the A suffix; Single keeps about seven significant digits,
	''' which matches the widest figures here such as 13.61717, so digits added beyond that would be
	''' lost.
	''' </summary>
	Public Const GlassYoso3A As Single = -5.14579
	Public Const GlassYoso4A As Single = 13.61717
	Public Const GlassYoso5A As Single = -11.38765
	Public Const GlassYoso6A As Single = 1.36447
	Public Const GlassYoso7A As Single = 2.5518
	''' <summary>
	''' Slot 8 is 0 in every full set in this module, so editing it here breaks that uniformity with
	''' the other suffixes.
	''' </summary>
	Public Const GlassYoso8A As Single = 0
	''' <summary>
	''' Slots 9 to 14 of A reappear unchanged in B and F, so an edit here without the matching edits
	''' makes those sets differ.
	''' </summary>
	Public Const GlassYoso9A As Single = -3.4608
	Public Const GlassYoso10A As Single = 11.85106
	Public Const GlassYoso11A As Single = -16.59348
	Public Const GlassYoso12A As Single = 12.39244
	Public Const GlassYoso13A As Single = -5.18922
	''' <summary>
	''' Slot 14 is 1 in every set in this module, including the sets that start at slot 9.
	''' </summary>
	Public Const GlassYoso14A As Single = 1
	
	''' <summary>
	''' B shares slots 8 to 14 with A but differs in slots 3 to 7; for example slot 3 is -6.05175
	''' here against -5.14579 in A.
	''' </summary>
	Public Const GlassYoso3B As Single = -6.05175
	Public Const GlassYoso4B As Single = 16.42207
	Public Const GlassYoso5B As Single = -14.90105
	Public Const GlassYoso6B As Single = 3.77037
	Public Const GlassYoso7B As Single = 1.76036
	Public Const GlassYoso8B As Single = 0
	Public Const GlassYoso9B As Single = -3.4608
	Public Const GlassYoso10B As Single = 11.85106
	Public Const GlassYoso11B As Single = -16.59348
	Public Const GlassYoso12B As Single = 12.39244
	Public Const GlassYoso13B As Single = -5.18922
	Public Const GlassYoso14B As Single = 1
	
	''' <summary>
	''' S differs from A in every nonzero slot, and its values in slots 9 to 13 are larger in
	''' magnitude, for example slot 10 is 22.804 here against 11.85106 in A.
	''' </summary>
	Public Const GlassYoso3S As Single = -1.7277
	Public Const GlassYoso4S As Single = 0.8861
	Public Const GlassYoso5S As Single = 6.6699
	Public Const GlassYoso6S As Single = -10.17
	Public Const GlassYoso7S As Single = 5.3423
	Public Const GlassYoso8S As Single = 0
	Public Const GlassYoso9S As Single = -7.085
	Public Const GlassYoso10S As Single = 22.804
	Public Const GlassYoso11S As Single = -28.982
	Public Const GlassYoso12S As Single = 18.722
	Public Const GlassYoso13S As Single = -6.4591
	Public Const GlassYoso14S As Single = 1
	
	''' <summary>
	''' SA gives the S suffix a second set covering only slots 9 to 14, with no slots 3 to 8.
	''' </summary>
	Public Const GlassYoso9SA As Single = -16.314
	Public Const GlassYoso10SA As Single = 50.413
	Public Const GlassYoso11SA As Single = -59.993
	Public Const GlassYoso12SA As Single = 33.681
	Public Const GlassYoso13SA As Single = -9.1869
	Public Const GlassYoso14SA As Single = 1
	
	''' <summary>
	''' F repeats A value for value in all twelve slots; they are separate literals, so changing one
	''' without the other makes them diverge.
	''' </summary>
	Public Const GlassYoso3F As Single = -5.14579
	Public Const GlassYoso4F As Single = 13.61717
	Public Const GlassYoso5F As Single = -11.38765
	Public Const GlassYoso6F As Single = 1.36447
	Public Const GlassYoso7F As Single = 2.5518
	Public Const GlassYoso8F As Single = 0
	Public Const GlassYoso9F As Single = -3.4608
	Public Const GlassYoso10F As Single = 11.85106
	Public Const GlassYoso11F As Single = -16.59348
	Public Const GlassYoso12F As Single = 12.39244
	Public Const GlassYoso13F As Single = -5.18922
	Public Const GlassYoso14F As Single = 1
	''' <summary>
	''' T is the base of the T family: TLG, TLS, TLNG, TLC, TLCB and TLCG below copy its twelve
	''' values exactly.
	''' </summary>
	Public Const GlassYoso3T As Single = -3.5387
	Public Const GlassYoso4T As Single = 7.0275
	Public Const GlassYoso5T As Single = -1.3528
	Public Const GlassYoso6T As Single = -5.2899
	Public Const GlassYoso7T As Single = 4.154
	Public Const GlassYoso8T As Single = 0
	Public Const GlassYoso9T As Single = -4.3307
	Public Const GlassYoso10T As Single = 14.862
	Public Const GlassYoso11T As Single = -20.567
	Public Const GlassYoso12T As Single = 14.816
	Public Const GlassYoso13T As Single = -5.7816
	Public Const GlassYoso14T As Single = 1
	''' <summary>
	''' TA is the T counterpart of SA, slots 9 to 14 only, and each of TALG, TALS, TALNG, TALC,
	''' TALCB and TALCG below repeats it exactly.
	''' </summary>
	Public Const GlassYoso9TA As Single = -15.176
	Public Const GlassYoso10TA As Single = 47.05
	Public Const GlassYoso11TA As Single = -55.934
	Public Const GlassYoso12TA As Single = 31.953
	Public Const GlassYoso13TA As Single = -8.8995
	Public Const GlassYoso14TA As Single = 1
	
	''' <summary>
	''' Copy of T and TA under the TLG and TALG names; a change to T or TA must be repeated here to
	''' keep them equal.
	''' </summary>
	Public Const GlassYoso3TLG As Single = -3.5387
	Public Const GlassYoso4TLG As Single = 7.0275
	Public Const GlassYoso5TLG As Single = -1.3528
	Public Const GlassYoso6TLG As Single = -5.2899
	Public Const GlassYoso7TLG As Single = 4.154
	Public Const GlassYoso8TLG As Single = 0
	Public Const GlassYoso9TLG As Single = -4.3307
	Public Const GlassYoso10TLG As Single = 14.862
	Public Const GlassYoso11TLG As Single = -20.567
	Public Const GlassYoso12TLG As Single = 14.816
	Public Const GlassYoso13TLG As Single = -5.7816
	Public Const GlassYoso14TLG As Single = 1
	Public Const GlassYoso9TALG As Single = -15.176
	Public Const GlassYoso10TALG As Single = 47.05
	Public Const GlassYoso11TALG As Single = -55.934
	Public Const GlassYoso12TALG As Single = 31.953
	Public Const GlassYoso13TALG As Single = -8.8995
	Public Const GlassYoso14TALG As Single = 1
	
	''' <summary>
	''' Same values as T and TA again, under the TLS and TALS names.
	''' </summary>
	Public Const GlassYoso3TLS As Single = -3.5387
	Public Const GlassYoso4TLS As Single = 7.0275
	Public Const GlassYoso5TLS As Single = -1.3528
	Public Const GlassYoso6TLS As Single = -5.2899
	Public Const GlassYoso7TLS As Single = 4.154
	Public Const GlassYoso8TLS As Single = 0
	Public Const GlassYoso9TLS As Single = -4.3307
	Public Const GlassYoso10TLS As Single = 14.862
	Public Const GlassYoso11TLS As Single = -20.567
	Public Const GlassYoso12TLS As Single = 14.816
	Public Const GlassYoso13TLS As Single = -5.7816
	Public Const GlassYoso14TLS As Single = 1
	Public Const GlassYoso9TALS As Single = -15.176
	Public Const GlassYoso10TALS As Single = 47.05
	Public Const GlassYoso11TALS As Single = -55.934
	Public Const GlassYoso12TALS As Single = 31.953
	Public Const GlassYoso13TALS As Single = -8.8995
	Public Const GlassYoso14TALS As Single = 1
	
	''' <summary>
	''' Same values as T and TA, under the TLNG and TALNG names.
	''' </summary>
	Public Const GlassYoso3TLNG As Single = -3.5387
	Public Const GlassYoso4TLNG As Single = 7.0275
	Public Const GlassYoso5TLNG As Single = -1.3528
	Public Const GlassYoso6TLNG As Single = -5.2899
	Public Const GlassYoso7TLNG As Single = 4.154
	Public Const GlassYoso8TLNG As Single = 0
	Public Const GlassYoso9TLNG As Single = -4.3307
	Public Const GlassYoso10TLNG As Single = 14.862
	Public Const GlassYoso11TLNG As Single = -20.567
	Public Const GlassYoso12TLNG As Single = 14.816
	Public Const GlassYoso13TLNG As Single = -5.7816
	Public Const GlassYoso14TLNG As Single = 1
	Public Const GlassYoso9TALNG As Single = -15.176
	Public Const GlassYoso10TALNG As Single = 47.05
	Public Const GlassYoso11TALNG As Single = -55.934
	Public Const GlassYoso12TALNG As Single = 31.953
	Public Const GlassYoso13TALNG As Single = -8.8995
	Public Const GlassYoso14TALNG As Single = 1
	
	''' <summary>
	''' Same values as T and TA, under the TLC and TALC names.
	''' </summary>
	Public Const GlassYoso3TLC As Single = -3.5387
	Public Const GlassYoso4TLC As Single = 7.0275
	Public Const GlassYoso5TLC As Single = -1.3528
	Public Const GlassYoso6TLC As Single = -5.2899
	Public Const GlassYoso7TLC As Single = 4.154
	Public Const GlassYoso8TLC As Single = 0
	Public Const GlassYoso9TLC As Single = -4.3307
	Public Const GlassYoso10TLC As Single = 14.862
	Public Const GlassYoso11TLC As Single = -20.567
	Public Const GlassYoso12TLC As Single = 14.816
	Public Const GlassYoso13TLC As Single = -5.7816
	Public Const GlassYoso14TLC As Single = 1
	Public Const GlassYoso9TALC As Single = -15.176
	Public Const GlassYoso10TALC As Single = 47.05
	Public Const GlassYoso11TALC As Single = -55.934
	Public Const GlassYoso12TALC As Single = 31.953
	Public Const GlassYoso13TALC As Single = -8.8995
	Public Const GlassYoso14TALC As Single = 1
	
	''' <summary>
	''' Same values as T and TA, under the TLCB and TALCB names.
	''' </summary>
	Public Const GlassYoso3TLCB As Single = -3.5387
	Public Const GlassYoso4TLCB As Single = 7.0275
	Public Const GlassYoso5TLCB As Single = -1.3528
	Public Const GlassYoso6TLCB As Single = -5.2899
	Public Const GlassYoso7TLCB As Single = 4.154
	Public Const GlassYoso8TLCB As Single = 0
	Public Const GlassYoso9TLCB As Single = -4.3307
	Public Const GlassYoso10TLCB As Single = 14.862
	Public Const GlassYoso11TLCB As Single = -20.567
	Public Const GlassYoso12TLCB As Single = 14.816
	Public Const GlassYoso13TLCB As Single = -5.7816
	Public Const GlassYoso14TLCB As Single = 1
	Public Const GlassYoso9TALCB As Single = -15.176
	Public Const GlassYoso10TALCB As Single = 47.05
	Public Const GlassYoso11TALCB As Single = -55.934
	Public Const GlassYoso12TALCB As Single = 31.953
	Public Const GlassYoso13TALCB As Single = -8.8995
	Public Const GlassYoso14TALCB As Single = 1
	
	''' <summary>
	''' Same values as T and TA, under the TLCG and TALCG names.
	''' </summary>
	Public Const GlassYoso3TLCG As Single = -3.5387
	Public Const GlassYoso4TLCG As Single = 7.0275
	Public Const GlassYoso5TLCG As Single = -1.3528
	Public Const GlassYoso6TLCG As Single = -5.2899
	Public Const GlassYoso7TLCG As Single = 4.154
	Public Const GlassYoso8TLCG As Single = 0
	Public Const GlassYoso9TLCG As Single = -4.3307
	Public Const GlassYoso10TLCG As Single = 14.862
	Public Const GlassYoso11TLCG As Single = -20.567
	Public Const GlassYoso12TLCG As Single = 14.816
	Public Const GlassYoso13TLCG As Single = -5.7816
	Public Const GlassYoso14TLCG As Single = 1
	Public Const GlassYoso9TALCG As Single = -15.176
	Public Const GlassYoso10TALCG As Single = 47.05
	Public Const GlassYoso11TALCG As Single = -55.934
	Public Const GlassYoso12TALCG As Single = 31.953
	Public Const GlassYoso13TALCG As Single = -8.8995
	Public Const GlassYoso14TALCG As Single = 1
	
	''' <summary>
	''' Each (100) is an upper bound, so every array here has 101 rows indexed 0 to 100, and an
	''' index outside that throws IndexOutOfRangeException; slot 1 is a String that stays Nothing
	''' until assigned.
	''' </summary>
	Public GlassYoso1A(100) As String
	''' <summary>
	''' With Option Strict Off, elements of these Object arrays take any value and can be used in
	''' arithmetic or late-bound calls without casts; a value that cannot convert fails only at run
	''' time.
	''' </summary>
	Public GlassYoso2A(100) As Object
	Public GlassYoso15A(100) As Object
	Public GlassYoso16A(100) As Object
	Public GlassYoso1B(100) As String
	Public GlassYoso2B(100) As Object
	Public GlassYoso15B(100) As Object
	Public GlassYoso16B(100) As Object
	
	''' <summary>
	''' The suffixes that have a second constant set for slots 9 to 14 (S with SA, each T variant
	''' with its TA set, FL with FLA) are exactly those given a slot-17 array; A, B, F and X have
	''' none.
	''' </summary>
	Public GlassYoso1S(100) As String
	Public GlassYoso2S(100) As Object
	Public GlassYoso15S(100) As Object
	Public GlassYoso16S(100) As Object
	Public GlassYoso17S(100) As Object
	
	''' <summary>
	''' F rows follow A's layout with no slot 17, in line with F's constants equalling A's.
	''' </summary>
	Public GlassYoso1F(100) As String
	Public GlassYoso2F(100) As Object
	Public GlassYoso15F(100) As Object
	Public GlassYoso16F(100) As Object
	
	''' <summary>
	''' Each T-family suffix gets its own five arrays, so rows stored under T and under TLG stay
	''' independent even though their constant sets are equal.
	''' </summary>
	Public GlassYoso1T(100) As String
	Public GlassYoso2T(100) As Object
	Public GlassYoso15T(100) As Object
	Public GlassYoso16T(100) As Object
	Public GlassYoso17T(100) As Object
	
	Public GlassYoso1TLG(100) As String
	Public GlassYoso2TLG(100) As Object
	Public GlassYoso15TLG(100) As Object
	Public GlassYoso16TLG(100) As Object
	Public GlassYoso17TLG(100) As Object
	
	Public GlassYoso1TLS(100) As String
	Public GlassYoso2TLS(100) As Object
	Public GlassYoso15TLS(100) As Object
	Public GlassYoso16TLS(100) As Object
	Public GlassYoso17TLS(100) As Object
	
	Public GlassYoso1TLNG(100) As String
	Public GlassYoso2TLNG(100) As Object
	Public GlassYoso15TLNG(100) As Object
	Public GlassYoso16TLNG(100) As Object
	Public GlassYoso17TLNG(100) As Object
	
	Public GlassYoso1TLC(100) As String
	Public GlassYoso2TLC(100) As Object
	Public GlassYoso15TLC(100) As Object
	Public GlassYoso16TLC(100) As Object
	Public GlassYoso17TLC(100) As Object
	
	Public GlassYoso1TLCB(100) As String
	Public GlassYoso2TLCB(100) As Object
	Public GlassYoso15TLCB(100) As Object
	Public GlassYoso16TLCB(100) As Object
	Public GlassYoso17TLCB(100) As Object
	
	Public GlassYoso1TLCG(100) As String
	Public GlassYoso2TLCG(100) As Object
	Public GlassYoso15TLCG(100) As Object
	Public GlassYoso16TLCG(100) As Object
	Public GlassYoso17TLCG(100) As Object
	
	''' <summary>
	''' X stores every slot per row: besides String slot 1 and Object slots 2, 15 and 16, slots 3 to
	''' 14 are Single arrays, so each of the 101 rows carries its own twelve numbers, all starting
	''' at 0.0.
	''' </summary>
	Public GlassYoso1X(100) As String
	Public GlassYoso2X(100) As Object
	Public GlassYoso3X(100) As Single
	Public GlassYoso4X(100) As Single
	Public GlassYoso5X(100) As Single
	Public GlassYoso6X(100) As Single
	Public GlassYoso7X(100) As Single
	Public GlassYoso8X(100) As Single
	Public GlassYoso9X(100) As Single
	Public GlassYoso10X(100) As Single
	Public GlassYoso11X(100) As Single
	Public GlassYoso12X(100) As Single
	Public GlassYoso13X(100) As Single
	Public GlassYoso14X(100) As Single
	Public GlassYoso15X(100) As Object
	Public GlassYoso16X(100) As Object
	
	''' <summary>
	''' In VB.NET one As clause covers every name in the list, so GlassSO1 and GlassSO2 are Boolean
	''' as well, not Object, and all three start False.
	''' </summary>
	Public GlassSO1, GlassSO2, GlassSO3 As Boolean
	''' <summary>
	''' Short starts at 0 and covers -32768 to 32767, while the arrays in this module accept only 0
	''' to 100 as an index.
	''' </summary>
	Public GlassIndex As Short
	
	''' <summary>
	''' One As clause types all thirteen flags as Boolean; they start False and, as module fields,
	''' keep their value for the program's lifetime.
	''' </summary>
	Public GOP1, GOP2, GOP3, GOP4, GOP5, GOP6, GOP7, GOP8, GOP9, GOP10, GOP11, GOP12, GOP13 As Boolean
	
	''' <summary>
	''' FL is a full set with its own values in every nonzero slot, for example slot 4 is 15.80008
	''' against 13.61717 in A, while slot 8 is still 0 and slot 14 is 1.
	''' </summary>
	Public Const GlassYoso3FL As Single = -5.05444
	Public Const GlassYoso4FL As Single = 15.80008
	Public Const GlassYoso5FL As Single = -17.72375
	Public Const GlassYoso6FL As Single = 7.31764
	Public Const GlassYoso7FL As Single = 0.66047
	Public Const GlassYoso8FL As Single = 0
	Public Const GlassYoso9FL As Single = -4.47946
	Public Const GlassYoso10FL As Single = 13.66134
	Public Const GlassYoso11FL As Single = -16.59669
	Public Const GlassYoso12FL As Single = 10.94403
	Public Const GlassYoso13FL As Single = -4.52922
	Public Const GlassYoso14FL As Single = 1
	
	''' <summary>
	''' FLA is FL's second set for slots 9 to 14; its values sit close to A's slots 9 to 14, for
	''' example slot 9 is -3.83288 against -3.4608.
	''' </summary>
	Public Const GlassYoso9FLA As Single = -3.83288
	Public Const GlassYoso10FLA As Single = 11.55698
	Public Const GlassYoso11FLA As Single = -14.00706
	Public Const GlassYoso12FLA As Single = 9.50622
	Public Const GlassYoso13FLA As Single = -4.22326
	Public Const GlassYoso14FLA As Single = 1
	
	''' <summary>
	''' FL rows get a slot-17 array, like every other suffix that has a second constant set.
	''' </summary>
	Public GlassYoso1FL(100) As String
	Public GlassYoso2FL(100) As Object
	Public GlassYoso15FL(100) As Object
	Public GlassYoso16FL(100) As Object
	Public GlassYoso17FL(100) As Object
	
	''' <summary>
	''' Three more shared flags, all Boolean through the single As clause and False until set.
	''' </summary>
	Public Kuki1, Kuki2, Kuki3 As Boolean
End Module
