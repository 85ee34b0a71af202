''' <summary>
''' Declares three parameterless routines exported by Dll1.dll so other modules can call them
''' directly.
''' </summary>
Module Module1
    Public Declare Sub CPULoad Lib "Dll1.dll" ()
    Public Declare Sub GPUCompute Lib "Dll1.dll" ()
    Public Declare Function CPUTest Lib "Dll1.dll" () As Long
End Module
