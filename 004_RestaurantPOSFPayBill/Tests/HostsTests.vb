Imports System.IO
Imports System.Linq
Imports System.Text

''' <summary>The program's start on a fresh machine, and the devices it reaches through the stand-ins.</summary>
Public Class HostsTests
    Inherits SysUi

    <Fact>
    Public Sub The_started_program_greets_on_the_customer_display()
        Dim run As String = Path.Combine(TestEnv.RepoRoot, "run", "display")
        Dim log As String = Path.Combine(run, "display.log")
        If File.Exists(log) Then File.WriteAllBytes(log, {})
        Dim psi As New ProcessStartInfo("bash", "stubs/run.sh pos") With {.WorkingDirectory = TestEnv.RepoRoot, .UseShellExecute = False}
        psi.EnvironmentVariables("RES_POS_RUN") = run
        Using pos As Process = Process.Start(psi)
            Try
                Dim welcome As Byte() = Encoding.GetEncoding(950).GetBytes("歡迎光臨")
                For i As Integer = 1 To 120
                    Threading.Thread.Sleep(500)
                    If File.Exists(log) AndAlso Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(log)).Contains(Encoding.GetEncoding(28591).GetString(welcome)) Then Exit For
                Next
                Assert.Contains(Encoding.GetEncoding(28591).GetString(welcome), Encoding.GetEncoding(28591).GetString(File.ReadAllBytes(log)))
            Finally
                pos.Kill()
            End Try
        End Using
    End Sub
End Class
