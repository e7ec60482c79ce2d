' Shares the selected input and output unit codes and two fixed conversion factors program-wide.
Option Strict Off
Option Explicit On

Module taniModule

    Public InputTani As Short       '単位選択用
    Public OutputTani As Short      '単位選択用

End Module

Module tanichangeModule
    Public Const NetuyoChange As Double = 4.186
    Public Const NetuDenChange As Short = 1

End Module
