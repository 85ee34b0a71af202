''' <summary>
''' Passes only if running the Dll1VBTest entry point with empty arguments throws nothing.
''' </summary>
Public Class ProgramTest
    <Fact>
    Sub MainLoadsDll1()
        Assert.Null(Record.Exception(Sub() Reflection.Assembly.Load("Dll1VBTest").EntryPoint.Invoke(Nothing, {New String() {}})))
    End Sub
End Class
