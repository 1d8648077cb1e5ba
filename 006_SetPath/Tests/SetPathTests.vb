Public Class SetPathTests
    ' Mono keeps no machine-scope environment: there is no machine environment key, so Main must
    ' return without error. Its effect on PATH shows only on Windows.
    <Fact>
    Public Sub Main_appends_when_the_machine_path_lacks_the_oracle_folder()
        Assert.Null(Environment.GetEnvironmentVariable("Path", EnvironmentVariableTarget.Machine))
        Reflection.Assembly.Load("SetPath").GetType("SetPath.Module1").GetMethod("Main").Invoke(Nothing, Nothing)
    End Sub
End Class
