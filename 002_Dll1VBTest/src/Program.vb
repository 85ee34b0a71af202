''' <summary>
''' The entry point calls the native CPUTest once, ignoring its returned Long.
''' </summary>
Module Program
    Sub Main(args As String())
        CPUTest()
    End Sub
End Module
