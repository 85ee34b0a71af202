''' <summary>
''' Declares three parameterless native entry points from Dll1.dll through Visual Basic Declare
''' statements.
''' </summary>
Module Module1
    Public Declare Sub CPULoad Lib "Dll1.dll" ()

    Public Declare Sub GPUCompute Lib "Dll1.dll" ()

    Public Declare Function CPUTest Lib "Dll1.dll" () As Long



End Module
