' Copies the program's current inputs, master data and load-calculation tables into a parallel set
' of module-level variables whose names end in H, inside a single Sub. Scalars are assigned
' directly. Arrays are copied element by element from index 1 up to the counts maxrec, Max and
' MaxRec1, and each count is also stored in its H copy. Because the copy stops at those counts,
' element 0 and any slots beyond the count keep whatever the H arrays already held. The H arrays
' must already be dimensioned at least as large as the source counts.
Option Strict Off
Option Explicit On
Partial Module HikakuModule
	
	''' <summary>
	''' Call this only after the source variables and counts are filled, because the loop bounds are
	''' read from the counts at call time.
	''' </summary>
	Public Sub Fukusya()
		''入力データのコピー
		
		TimeiH = Timei
		TatemonoH = Tatemono
		NenH = Nen
		TukiH = Tuki
		NitiH = Niti
		NamaeH = Namae
		IdoH = Ido
		KeidoH = Keido
		''熱負荷条件
		Tuki2H = Tuki2
		Niti2H = Niti2
		Tuki3H = Tuki3
		Niti3H = Niti3
		Tuki4H = Tuki4
		Niti4H = Niti4
		Tuki5H = Tuki5
		Niti5H = Niti5
		''空調条件
		NisuH = Nisu
		YobiNisuH = YobiNisu
		SyuruiH = Syurui
		HyojiH = Hyoji
		''その他入力
		Chk1AH = Chk1A
		Chk2AH = Chk2A
		Chk3AH = Chk3A
		Chk4AH = Chk4A
		Chk5AH = Chk5A
		Chk6AH = Chk6A
		Chk7AH = Chk7A
		Chk8AH = Chk8A
		Chk9AH = Chk9A
		Chk10AH = Chk10A
		Chk11AH = Chk11A
		Chk12AH = Chk12A
		Chk13AH = Chk13A
		'' ------------
		''マスターデータ
		maxrecH = maxrec
		' In VB.NET a single As clause applies to every name in the list, so all six loop
		' variables are Short.
		Dim k, l, m, i, j, K1 As Short
		' CShort throws an OverflowException if maxrec is above 32767. A count of 0 or less skips
		' the loop, and the bound is evaluated once when the loop starts.
		For k = 1 To CShort(maxrec)
			HTypeH(k) = HType(k)
			NetudentatuH(k) = Netudentatu(k)
			ZenSosuH(k) = ZenSosu(k)
			' PSD is indexed as (row, record), so each record copies a fixed 34 rows; with maxrec
			' = 5, for example, that is 170 elements.
			For l = 1 To 34
				PSDH(l, k) = PSD(l, k)
			Next 
			CnameH(k) = Cname(k)
			CAtusaH(k) = CAtusa(k)
			CNetuyoryoH(k) = CNetuyoryo(k)
			CNetudenH(k) = CNetuden(k)
		Next 
		MaxH = Max
		' Kage uses the same layout with 13 rows per entry, and the count is Max rather than
		' maxrec.
		For m = 1 To CShort(Max)
			For i = 1 To 13
				KageH(i, m) = Kage(i, m)
			Next 
			HGH(m) = HG(m)
		Next 
		''負荷計算シートテーブル
		MaxRec1H = MaxRec1
		' Every per-record sheet column below shares the single bound MaxRec1, so each of those
		' arrays must hold at least MaxRec1 + 1 elements.
		For j = 1 To CShort(MaxRec1)
			'屋内
			ON1H(j) = ON1(j)
			ON2H(j) = ON2(j)
			ON3H(j) = ON3(j)
			ON4H(j) = ON4(j)
			ON5H(j) = ON5(j)
			ON6H(j) = ON6(j)
			ON7H(j) = ON7(j)
			ON8H(j) = ON8(j)
			ON9H(j) = ON9(j)
			ON10H(j) = ON10(j)
			ON11H(j) = ON11(j)
			ON12H(j) = ON12(j)
			OFF1H(j) = OFF1(j)
			OFF2H(j) = OFF2(j)
			OFF3H(j) = OFF3(j)
			OFF4H(j) = OFF4(j)
			OFF5H(j) = OFF5(j)
			OFF6H(j) = OFF6(j)
			OFF7H(j) = OFF7(j)
			OFF8H(j) = OFF8(j)
			OFF9H(j) = OFF9(j)
			OFF10H(j) = OFF10(j)
			OFF11H(j) = OFF11(j)
			OFF12H(j) = OFF12(j)
			'屋根壁
			YaneHeki1H(j) = YaneHeki1(j)
			YaneHeki2H(j) = YaneHeki2(j)
			YaneHeki3H(j) = YaneHeki3(j)
			YaneHeki4H(j) = YaneHeki4(j)
			YaneHeki5H(j) = YaneHeki5(j)
			YaneHeki6H(j) = YaneHeki6(j)
			YaneHeki7H(j) = YaneHeki7(j)
			YaneHeki8H(j) = YaneHeki8(j)
			YaneHeki9H(j) = YaneHeki9(j)
			YaneHeki10H(j) = YaneHeki10(j)
			YaneHeki11H(j) = YaneHeki11(j)
			YaneHeki12H(j) = YaneHeki12(j)
			YaneKage1H(j) = YaneKage1(j)
			YaneKage2H(j) = YaneKage2(j)
			YaneKage3H(j) = YaneKage3(j)
			YaneKage4H(j) = YaneKage4(j)
			YaneKage5H(j) = YaneKage5(j)
			YaneKage6H(j) = YaneKage6(j)
			YaneKage7H(j) = YaneKage7(j)
			YaneKage8H(j) = YaneKage8(j)
			YaneKage9H(j) = YaneKage9(j)
			YaneKage10H(j) = YaneKage10(j)
			YaneKage11H(j) = YaneKage11(j)
			YaneKage12H(j) = YaneKage12(j)
			'外壁
			GHeki1H(j) = GHeki1(j)
			GHeki2H(j) = GHeki2(j)
			GHeki3H(j) = GHeki3(j)
			GHeki4H(j) = GHeki4(j)
			GHeki5H(j) = GHeki5(j)
			GHeki6H(j) = GHeki6(j)
			GHeki7H(j) = GHeki7(j)
			GHeki8H(j) = GHeki8(j)
			GHeki9H(j) = GHeki9(j)
			GHeki10H(j) = GHeki10(j)
			GHeki11H(j) = GHeki11(j)
			GHeki12H(j) = GHeki12(j)
			Gkage1H(j) = Gkage1(j)
			Gkage2H(j) = Gkage2(j)
			Gkage3H(j) = Gkage3(j)
			Gkage4H(j) = Gkage4(j)
			Gkage5H(j) = Gkage5(j)
			Gkage6H(j) = Gkage6(j)
			Gkage7H(j) = Gkage7(j)
			Gkage8H(j) = Gkage8(j)
			Gkage9H(j) = Gkage9(j)
			Gkage10H(j) = Gkage10(j)
			Gkage11H(j) = Gkage11(j)
			Gkage12H(j) = Gkage12(j)
			'土
			UHeki1H(j) = UHeki1(j)
			UHeki2H(j) = UHeki2(j)
			UHeki3H(j) = UHeki3(j)
			UHeki4H(j) = UHeki4(j)
			UHeki5H(j) = UHeki5(j)
			UHeki6H(j) = UHeki6(j)
			UHeki7H(j) = UHeki7(j)
			UHeki8H(j) = UHeki8(j)
			UHeki9H(j) = UHeki9(j)
			UHeki10H(j) = UHeki10(j)
			UHeki11H(j) = UHeki11(j)
			UHeki12H(j) = UHeki12(j)
			Ukage1H(j) = Ukage1(j)
			Ukage2H(j) = Ukage2(j)
			Ukage3H(j) = Ukage3(j)
			Ukage4H(j) = Ukage4(j)
			Ukage5H(j) = Ukage5(j)
			Ukage6H(j) = Ukage6(j)
			Ukage7H(j) = Ukage7(j)
			Ukage8H(j) = Ukage8(j)
			Ukage9H(j) = Ukage9(j)
			Ukage10H(j) = Ukage10(j)
			Ukage11H(j) = Ukage11(j)
			Ukage12H(j) = Ukage12(j)
			'窓
			Glass1H(j) = Glass1(j)
			Glass2H(j) = Glass2(j)
			Glass3H(j) = Glass3(j)
			Glass4H(j) = Glass4(j)
			Glass5H(j) = Glass5(j)
			Glass6H(j) = Glass6(j)
			Glass7H(j) = Glass7(j)
			Glass8H(j) = Glass8(j)
			Glass9H(j) = Glass9(j)
			Glass10H(j) = Glass10(j)
			Glass11H(j) = Glass11(j)
			Glass12H(j) = Glass12(j)
			Glasskage1H(j) = Glasskage1(j)
			Glasskage2H(j) = Glasskage2(j)
			Glasskage3H(j) = Glasskage3(j)
			Glasskage4H(j) = Glasskage4(j)
			Glasskage5H(j) = Glasskage5(j)
			Glasskage6H(j) = Glasskage6(j)
			Glasskage7H(j) = Glasskage7(j)
			Glasskage8H(j) = Glasskage8(j)
			Glasskage9H(j) = Glasskage9(j)
			Glasskage10H(j) = Glasskage10(j)
			Glasskage11H(j) = Glasskage11(j)
			Glasskage12H(j) = Glasskage12(j)
			''2階以上の天井
			Ten2Heki1H(j) = Ten2Heki1(j)
			Ten2Heki2H(j) = Ten2Heki2(j)
			Ten2Heki3H(j) = Ten2Heki3(j)
			Ten2Heki4H(j) = Ten2Heki4(j)
			Ten2Heki5H(j) = Ten2Heki5(j)
			Ten2Heki6H(j) = Ten2Heki6(j)
			Ten2Heki7H(j) = Ten2Heki7(j)
			Ten2Heki8H(j) = Ten2Heki8(j)
			Ten2Heki9H(j) = Ten2Heki9(j)
			Ten2Heki10H(j) = Ten2Heki10(j)
			Ten2Heki11H(j) = Ten2Heki11(j)
			Ten2Heki12H(j) = Ten2Heki12(j)
			'2階以上の床
			Yuka2Heki1H(j) = Yuka2Heki1(j)
			Yuka2Heki2H(j) = Yuka2Heki2(j)
			Yuka2Heki3H(j) = Yuka2Heki3(j)
			Yuka2Heki4H(j) = Yuka2Heki4(j)
			Yuka2Heki5H(j) = Yuka2Heki5(j)
			Yuka2Heki6H(j) = Yuka2Heki6(j)
			Yuka2Heki7H(j) = Yuka2Heki7(j)
			Yuka2Heki8H(j) = Yuka2Heki8(j)
			Yuka2Heki9H(j) = Yuka2Heki9(j)
			Yuka2Heki10H(j) = Yuka2Heki10(j)
			Yuka2Heki11H(j) = Yuka2Heki11(j)
			Yuka2Heki12H(j) = Yuka2Heki12(j)
			'土間床
			DomaHeki1H(j) = DomaHeki1(j)
			DomaHeki2H(j) = DomaHeki2(j)
			DomaHeki3H(j) = DomaHeki3(j)
			DomaHeki4H(j) = DomaHeki4(j)
			'間仕切壁(2階以上)
			Maji2Heki1H(j) = Maji2Heki1(j)
			Maji2Heki2H(j) = Maji2Heki2(j)
			Maji2Heki3H(j) = Maji2Heki3(j)
			Maji2Heki4H(j) = Maji2Heki4(j)
			Maji2Heki5H(j) = Maji2Heki5(j)
			Maji2Heki6H(j) = Maji2Heki6(j)
			Maji2Heki7H(j) = Maji2Heki7(j)
			Maji2Heki8H(j) = Maji2Heki8(j)
			Maji2Heki9H(j) = Maji2Heki9(j)
			Maji2Heki10H(j) = Maji2Heki10(j)
			Maji2Heki11H(j) = Maji2Heki11(j)
			Maji2Heki12H(j) = Maji2Heki12(j)
			'照明
			Shomei1H(j) = Shomei1(j)
			Shomei2H(j) = Shomei2(j)
			Shomei3H(j) = Shomei3(j)
			Shomei4H(j) = Shomei4(j)
			Shomei5H(j) = Shomei5(j)
			Shomei6H(j) = Shomei6(j)
			Shomei7H(j) = Shomei7(j)
			Shomei8H(j) = Shomei8(j)
			''負荷計算シートテーブル1
			For K1 = 1 To 1301
				DataTableH(K1, j) = DataTable(K1, j)
			Next 
		Next 
	End Sub
End Module
