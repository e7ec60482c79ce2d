Option Strict Off
Option Explicit On
Partial Friend Class frmDomaYuka
	Inherits System.Windows.Forms.Form

	'土間床データの DataTable 列（GetDomaYukaData と同じ並び：1行4列）
	Private Enum DomaYuk
		DYkNM1 = 564
		DYkArea1 = 565
		DYkHekiNo1 = 566
		DYkHekiMenseki1 = 567
		DYkNM2 = 568
		DYkArea2 = 569
		DYkHekiNo2 = 570
		DYkHekiMenseki2 = 571
		DYkNM3 = 572
		DYkArea3 = 573
		DYkHekiNo3 = 574
		DYkHekiMenseki3 = 575
		DYkNM4 = 576
		DYkArea4 = 577
		DYkHekiNo4 = 578
		DYkHekiMenseki4 = 579
		DYkNMKosu = 1094
	End Enum

	'PSD の行：壁体名称
	Private Enum Hekitai
		Name = 2
	End Enum

	'DataTable の列：スペース名、土間床の確認済み（GetOKData が lblOK(8) に読む列）
	Private Enum Datashori
		SpaceNM1 = 3
		RecNo = 1074
	End Enum
End Class
