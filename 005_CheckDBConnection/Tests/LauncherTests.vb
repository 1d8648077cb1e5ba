''' <summary>
''' The launcher as installed: started in a run folder laid out by stubs/layout.sh, it waits for the
''' database and starts c:\RES_POS\Restaurant_POS_F_PayBill.exe through CreateProcess.
''' </summary>
Public Class LauncherTests
    Private Shared Function Root() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(d, "RestaurantPOS.slnx"))
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    Private Shared Function Start(ByVal file As String, ByVal args As String, ByVal dir As String, Optional ByVal dbPort As String = Nothing) As Process
        Dim psi As New ProcessStartInfo(file, args) With {.WorkingDirectory = dir, .UseShellExecute = False}
        If dbPort IsNot Nothing Then psi.EnvironmentVariables("RES_POS_DB_PORT") = dbPort
        Return Process.Start(psi)
    End Function

    ''' <summary>Sends the signal (0: just ask) to the POS processes started in the run folder; True if there were any.</summary>
    Private Shared Function SignalPos(ByVal run As String, ByVal signal As Integer) As Boolean
        Dim script As String = "for p in $(pgrep -f Restaurant_POS_F_PayBill.exe); do [ ""$(readlink /proc/$p/cwd)"" = ""$1"" ] && kill -" & signal & " $p && f=1; done; [ -n ""$f"" ]"
        Using p As Process = Start("bash", "-c '" & script & "' _ " & run, "/")
            p.WaitForExit()
            Return p.ExitCode = 0
        End Using
    End Function

    Private Shared Function LaidOut(ByVal name As String) As String
        Dim run As String = Path.Combine(Root(), "run", name)
        Start("bash", "stubs/mariadb/start-db.sh", Root()).WaitForExit()
        Start("bash", "stubs/layout.sh " & run, Root()).WaitForExit()
        Return run
    End Function

    <Fact>
    Public Sub Starts_the_POS_once_the_database_answers_and_ends()
        Dim run As String = LaidOut("launcher")
        Dim launcher As Process = Start("mono", "c:/RES_POS/CheckDBConnection.exe", run)
        Try
            Assert.True(launcher.WaitForExit(20000))
            Assert.Equal(0, launcher.ExitCode)
            Threading.Thread.Sleep(1000)
            Assert.True(SignalPos(run, 0))
        Finally
            SignalPos(run, 9)
        End Try
    End Sub

    <Fact>
    Public Sub Gives_up_with_its_message_after_three_minutes_without_a_database()
        Dim run As String = LaidOut("launcher-nodb")
        Dim launcher As Process = Start("mono", "c:/RES_POS/CheckDBConnection.exe", run, dbPort:="1")
        Try
            ' 36 ticks of 5 s and the retries between them: the message shows after some 180 s and holds
            ' the launcher until it is answered.
            Assert.False(launcher.WaitForExit(175000))
            Assert.False(SignalPos(run, 0))
            Assert.NotNull(XWindow("資料庫未連線，請稍後再試!!!"))
            Start("xdotool", "mousemove --window " & XWindow("確定") & " 5 5 click 1", "/").WaitForExit()
            Assert.True(launcher.WaitForExit(10000))
        Finally
            If Not launcher.HasExited Then launcher.Kill()
        End Try
    End Sub
End Class
