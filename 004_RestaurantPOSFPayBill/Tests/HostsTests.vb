Imports System.IO
Imports System.Linq
Imports System.Text

''' <summary>The program's start on a fresh machine, and the devices it reaches through the stand-ins.</summary>
Public Class HostsTests
    Inherits SysUi

    ''' <summary>The POS started from the README's command (stubs/run.sh pos) in the run folder run/name.</summary>
    Private Shared Function StartPos(ByVal name As String) As Process
        Dim psi As New ProcessStartInfo("bash", "stubs/run.sh pos") With {.WorkingDirectory = TestEnv.RepoRoot, .UseShellExecute = False}
        psi.EnvironmentVariables("RES_POS_RUN") = Path.Combine(TestEnv.RepoRoot, "run", name)
        Return Process.Start(psi)
    End Function

    <Fact>
    Public Sub The_started_program_greets_on_the_customer_display()
        Dim log As String = Path.Combine(TestEnv.RepoRoot, "run", "display", "display.log")
        If File.Exists(log) Then File.WriteAllBytes(log, {})
        Using pos As Process = StartPos("display")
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

    ''' <summary>ST-2: a second POS started beside a running one says 系統已開啟!!! and ends; the first runs on.</summary>
    <Fact>
    Public Sub A_second_start_is_refused_while_the_first_runs()
        Using first As Process = StartPos("twice")
            Try
                Assert.NotNull(XWindow("請輸入啟用碼："))
                Using second As Process = StartPos("twice")
                    Assert.NotNull(XWindow("系統已開啟!!!"))
                    Process.Start("xdotool", "mousemove --window " & XWindow("確定") & " 5 5 click 1").WaitForExit()
                    Assert.True(second.WaitForExit(20000))
                End Using
                Assert.False(first.HasExited)
            Finally
                first.Kill()
            End Try
        End Using
    End Sub

    ''' <summary>ST-6: at the backup minute the popup shows, the timer shells c:\\RES_POS\\AutoDumpDB.exe (Oracle's exp
    ''' stand-in on PATH) and today's dump is written; the program runs on.</summary>
    <Fact>
    Public Sub The_backup_minute_writes_todays_dump()
        Dim m As Object = MainUp()
        Dim dump As String = "c:/RES_POS/DB_BACKUP/PosDataAutoExport" & Format(Now, "yyyyMMdd") & ".DMP"
        File.Delete(dump)
        Environment.SetEnvironmentVariable("PATH", Path.Combine(TestEnv.RepoRoot, "stubs", "oracle") & ":" & Environ("PATH"))
        Dim before As String = Sql("select BACKUP_TIME from DB_BACKUP").Rows(0)(0)
        ' The tick compares hour and minute: keep clear of a minute's end.
        If Now.Second >= 57 Then Threading.Thread.Sleep(4000)
        ReportTests.Sql("update DB_BACKUP set BACKUP_TIME = ?", Format(Now, "HHmm"))
        Try
            m.Get_Backup_Time()
            Run(m, "Get_Time_Tick")
            Assert.Contains("執行資料庫備份，請稍候!", Application.OpenForms.OfType(Of fm_PopupMessage).Select(Function(p) CStr(Ctl(p, "lbl_Msg").Text)))
            ' Timer4 fires 3 s later and its Shell waits for the dump program, so the file is whole once it is there.
            For i As Integer = 1 To 600
                If File.Exists(dump) Then Exit For
                Application.DoEvents()
                Threading.Thread.Sleep(100)
            Next
            Assert.Contains("CREATE TABLE", File.ReadAllText(dump), StringComparison.OrdinalIgnoreCase)
            Assert.False(CType(m, Form).IsDisposed)
        Finally
            ReportTests.Sql("update DB_BACKUP set BACKUP_TIME = ?", before)
            m.Get_Backup_Time()
        End Try
    End Sub
End Class
