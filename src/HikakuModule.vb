' Declares program-wide storage and holds no methods. Every member is a Public field of a module,
' so any code in the project can read or write it without qualification, and only one copy exists.
' Fields with no As clause are Object. Being Partial, the module can gain members from other
' declarations of the same name.
Partial Module HikakuModule
    Public HikakuNumber As Short
    ''' <summary>
    ''' Upper bounds are inclusive, so this holds 1302 rows (0 to 1301) by 16 columns (0 to 15) of
    ''' Object.
    ''' </summary>
    Public DataTableH(1301, 15)
    '*********************************** Cリスト ***************************************************************
    Public PSDH(34, 50)
    Public CnameH(50)
    Public HTypeH(50) As String
    ''' <summary>
    ''' Each array has 51 slots, indices 0 to 50, the same as CnameH and HTypeH, so one index can
    ''' reach them all.
    ''' </summary>
    Public NetudentatuH(50), ZenSosuH(50), CAtusaH(50), CNetudenH(50), CNetuyoryoH(50)
    ''' <summary>
    ''' KageH is 14 by 21, and HGH shares its second bound of 20. MaxRec1H is a single Object value.
    ''' </summary>
    Public KageH(13, 20), HGH(20), MaxRec1H
    ''' <summary>
    ''' Each family numbered 1 to 12 is a set of separate 16-slot arrays, indices 0 to 15. Code
    ''' chooses a member by its name, not by an index.
    ''' </summary>
    Public YaneHeki1H(15), YaneHeki2H(15), YaneHeki3H(15), YaneHeki4H(15), YaneHeki5H(15), YaneHeki6H(15), YaneHeki7H(15), YaneHeki8H(15), _
    YaneHeki9H(15), YaneHeki10H(15), YaneHeki11H(15), YaneHeki12H(15)
    Public YaneKage1H(15), YaneKage2H(15), YaneKage3H(15), YaneKage4H(15), YaneKage5H(15), YaneKage6H(15), YaneKage7H(15), YaneKage8H(15), _
    YaneKage9H(15), YaneKage10H(15), YaneKage11H(15), YaneKage12H(15)
    Public GHeki1H(15), GHeki2H(15), GHeki3H(15), GHeki4H(15), GHeki5H(15), GHeki6H(15), GHeki7H(15), GHeki8H(15), _
    GHeki9H(15), GHeki10H(15), GHeki11H(15), GHeki12H(15)
    Public Gkage1H(15), Gkage2H(15), Gkage3H(15), Gkage4H(15), Gkage5H(15), Gkage6H(15), Gkage7H(15), Gkage8H(15), _
    Gkage9H(15), Gkage10H(15), Gkage11H(15), Gkage12H(15)
    Public UHeki1H(15), UHeki2H(15), UHeki3H(15), UHeki4H(15), UHeki5H(15), UHeki6H(15), UHeki7H(15), UHeki8H(15), _
    UHeki9H(15), UHeki10H(15), UHeki11H(15), UHeki12H(15)
    Public Ukage1H(15), Ukage2H(15), Ukage3H(15), Ukage4H(15), Ukage5H(15), Ukage6H(15), Ukage7H(15), Ukage8H(15), _
    Ukage9H(15), Ukage10H(15), Ukage11H(15), Ukage12H(15)
    Public Glass1H(15), Glass2H(15), Glass3H(15), Glass4H(15), Glass5H(15), Glass6H(15), Glass7H(15), Glass8H(15), _
     Glass9H(15), Glass10H(15), Glass11H(15), Glass12H(15)
    Public Glasskage1H(15), Glasskage2H(15), Glasskage3H(15), Glasskage4H(15), Glasskage5H(15), Glasskage6H(15), _
    Glasskage7H(15), Glasskage8H(15), Glasskage9H(15), Glasskage10H(15), Glasskage11H(15), Glasskage12H(15)
    Public Ten2Heki1H(15), Ten2Heki2H(15), Ten2Heki3H(15), Ten2Heki4H(15), Ten2Heki5H(15), Ten2Heki6H(15), Ten2Heki7H(15), _
        Ten2Heki8H(15), Ten2Heki9H(15), Ten2Heki10H(15), Ten2Heki11H(15), Ten2Heki12H(15)
    Public Yuka2Heki1H(15), Yuka2Heki2H(15), Yuka2Heki3H(15), Yuka2Heki4H(15), Yuka2Heki5H(15), Yuka2Heki6H(15), Yuka2Heki7H(15), _
        Yuka2Heki8H(15), Yuka2Heki9H(15), Yuka2Heki10H(15), Yuka2Heki11H(15), Yuka2Heki12H(15)
    ''' <summary>
    ''' This family has four members, unlike the twelve of the other families.
    ''' </summary>
    Public DomaHeki1H(15), DomaHeki2H(15), DomaHeki3H(15), DomaHeki4H(15)
    Public Maji2Heki1H(15), Maji2Heki2H(15), Maji2Heki3H(15), Maji2Heki4H(15), Maji2Heki5H(15), Maji2Heki6H(15), Maji2Heki7H(15), _
           Maji2Heki8H(15), Maji2Heki9H(15), Maji2Heki10H(15), Maji2Heki11H(15), Maji2Heki12H(15)
    Public Shomei1H(15), Shomei2H(15), Shomei3H(15), Shomei4H(15), Shomei5H(15), Shomei6H(15)
    Public Shomei7H(15), Shomei8H(15)
    Public ON1H(15), ON2H(15), ON3H(15), ON4H(15), ON5H(15), ON6H(15), ON7H(15), ON8H(15), ON9H(15), ON10H(15), ON11H(15), ON12H(15)
    Public OFF1H(15), OFF2H(15), OFF3H(15), OFF4H(15), OFF5H(15), OFF6H(15), OFF7H(15), OFF8H(15), OFF9H(15), OFF10H(15), OFF11H(15), OFF12H(15)
    ''' <summary>
    ''' An As clause applies back to the previous clause. So NenH, TukiH and NitiH are Object, and
    ''' NamaeH, TimeiH and TatemonoH are String. The names from SpaceKazuH onward are Object.
    ''' </summary>
    Public NenH, TukiH, NitiH As Object, NamaeH, TimeiH, TatemonoH As String, SpaceKazuH, IdoH, KeidoH, Tuki2H, Niti2H, Tuki3H, Niti3H, Tuki4H, Niti4H, _
      Tuki5H, Niti5H, NisuH, YobiNisuH, SyuruiH, HyojiH, maxrecH, MaxH
    ''' <summary>
    ''' By the same rule, SpaceM, SpaceK and every name from SpaceYane to SpaceKigu are Short, in
    ''' the range -32768 to 32767.
    ''' </summary>
    Public SpaceM, SpaceK As Short, SpaceNumber As Object, SpaceYane, SpaceGaiheki, SpaceUGaiheki, SpaceGlass, SpaceTenjyo, SpaceYuka, SpaceDomayuka, _
           SpaceMajikiri, SpaceUMajikiri, SpaceSukima1, SpaceSukima2, SpaceShomei, SpaceJintai, SpaceKigu As Short
    Public Chk1AH, Chk2AH, Chk3AH, Chk4AH, Chk5AH, Chk6AH, Chk7AH, Chk8AH, Chk9AH, Chk10AH, Chk11AH, Chk12AH, Chk13AH

End Module
