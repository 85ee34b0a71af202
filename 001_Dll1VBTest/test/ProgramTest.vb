''' <summary>
''' Redirects console output, runs the Dll1VBTest entry point with empty arguments, and requires the
''' trimmed output to end with a line feed then PASSED.
''' </summary>
Public Class ProgramTest
    <Fact>
    Sub RunEndsInPassed()
        Dim output As New IO.StringWriter()
        Console.SetOut(output)
        Reflection.Assembly.Load("Dll1VBTest").EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.EndsWith(vbLf & "PASSED", output.ToString().TrimEnd())
    End Sub
End Class
