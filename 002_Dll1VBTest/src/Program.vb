Module Program
    Sub Main(args As String())
        ' Dll1.dll loads on this first call; if it is missing, DllNotFoundException is thrown.
        Dim t As Long = CPUTest()
    End Sub
End Module
