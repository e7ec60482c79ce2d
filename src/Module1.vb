' Holds program-wide state as public module fields and has no methods, so any code in the project
' can read or change these values and they persist between calls and forms. Option Strict Off lets
' the fields declared without a type act as late-bound Object values.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module Module1
	''' <summary>
	''' Bounds are upper indices, so this untyped array has 4372 rows by 16 columns, indexed 0 to
	''' 4371 and 0 to 15.
	''' </summary>
	Public DataTable(4371, 15)
	Public TargetRec1
	Public MaxRec1
	''' <summary>
	''' Both arrays are untyped, so each of their 16 elements is an Object that may hold any value.
	''' </summary>
	Public Situnai(15)
	Public Situgai(15)
	Public SFilename(1000) As String
	Public Takasa As Single
	Public Haba As Single
	
	Public KISYONEN As String
	Public Kisyocount As Integer
	Public Hanehaba1 As Integer
	Public Hanehaba1CHG As String
	Public Sou1 As Boolean
	Public Sou2 As Boolean
	Public Sou3 As Boolean
	Public Sou4 As Boolean
	Public SyohinIndex1 As Integer
	Public Yoko1B As Boolean
	Public Yoko2B As Boolean
	Public Tate1B As Boolean
	Public Tate2B As Boolean
	Public Roll1B As Boolean
	Public Roll2B As Boolean
	Public Pleats1B As Boolean
	Public Pleats2B As Boolean
	Public Curtain1B As Boolean
	Public Curtain2B As Boolean
	Public Pic1 As Integer
	Public Pic2 As Integer
	Public Pic3 As Integer
	Public Pic4 As Integer
	Public Pic5 As Integer
	Public Pic6 As Integer
	Public Pic1A As Integer
	Public Pic2A As Integer
	Public Pic3A As Integer
	Public Pic4A As Integer
	Public Pic5A As Integer
	Public Pic6A As Integer
	Public Sirusi As Integer
	
	Public SyaheiListNumber As Integer
	Public SumiKakunin As Integer
	Public MaxRec1CHG As Object
	Public ResultCounter As Short
	Public Futu25 As Boolean
	Public Syahei25 As Boolean
	Public Futu35 As Boolean
	Public Futu50 As Boolean
	Public Wood50 As Boolean
	Public Syahei50 As Boolean
	Public Tate50 As Boolean
	Public Tate75 As Boolean
	Public Tate100 As Boolean
	Public Tate125 As Boolean
	Public Roll1Sonotahandan As Boolean
	Public PleatSonotahandan As Boolean
	Public CurtainSonotahandan As Boolean
	Public Stiten As String
	
	Public KisyoName As String
	
	Public RHansya1 As Single
	Public RTouka1 As Single
	Public RHansya1CHG As String
	Public RTouka1CHG As String
	''' <summary>
	''' Each of these arrays has 51 elements, indexed 0 to 50.
	''' </summary>
	Public HanehabaSOU1(50) As Integer
	Public HanehabaSOU2(50) As Integer
	Public HanehabaSOU3(50) As Integer
	Public HanehabaSOU4(50) As Integer
	Public RToukaSOU1(50) As Single
	Public RHansyaSOU1(50) As Single
	Public RToukaSOU2(50) As Single
	Public RHansyaSOU2(50) As Single
	Public RToukaSOU3(50) As Single
	Public RHansyaSOU3(50) As Single
	Public RToukaSOU4(50) As Single
	Public RHansyaSOU4(50) As Single
	''' <summary>
	''' One instance is created when the module is first used, and it is shared through this field,
	''' which has the same name as its type.
	''' </summary>
	Public frmTani As frmTani = New frmTani()
End Module
