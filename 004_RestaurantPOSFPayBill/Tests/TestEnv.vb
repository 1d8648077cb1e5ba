Imports System.IO
Imports System.Linq
Imports Xunit.Abstractions

' The tests share one database and the program's default form instances: run them one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("Restaurant_POS_F_PayBill.Tests.ByName", "RestaurantPOSFPayBill.Tests")>

''' <summary>Runs the test classes in name order, so every run meets the program's shared forms in the same state.</summary>
Public Class ByName
    Implements ITestCollectionOrderer

    Public Function OrderTestCollections(ByVal collections As IEnumerable(Of ITestCollection)) As IEnumerable(Of ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return collections.OrderBy(Function(c) c.DisplayName)
    End Function
End Class

''' <summary>
''' Set-up shared by the 004 tests: the font stand-ins (stubs/fonts.conf), the stand-in database
''' (stubs/mariadb/start-db.sh) and a run folder standing in for drive C: (stubs/layout.sh), made the working
''' folder so c:\RES_POS\... paths resolve, and the device stand-ins there (stubs/devices.sh: printer queues,
''' the invoice printer's port file).
''' </summary>
Public Module TestEnv
    Private started As Boolean

    Public ReadOnly Property RepoRoot As String
        Get
            Dim d As String = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(d, "RestaurantPOS.slnx"))
                d = Path.GetDirectoryName(d.TrimEnd("/"c, "\"c))
            Loop
            Return d
        End Get
    End Property

    Public Sub Start()
        If started Then Return
        ' The stand-ins for the fonts the forms name; fontconfig reads this once, when the first Font is made.
        Environment.SetEnvironmentVariable("FONTCONFIG_FILE", Path.Combine(RepoRoot, "stubs", "fonts.conf"))
        Dim dir As String = Path.Combine(RepoRoot, "run", "tests")
        Bash("stubs/mariadb/start-db.sh")
        Bash("stubs/layout.sh """ & dir & """")
        Bash("-c 'source stubs/devices.sh """ & dir & """'")
        Environment.CurrentDirectory = dir
        started = True
    End Sub

    ''' <summary>Drops and reloads the schema and seed rows, for a test that needs the fresh-install state.</summary>
    Public Sub ResetDb()
        Start()
        Bash("stubs/mariadb/start-db.sh --reset")
    End Sub

    Private Sub Bash(ByVal args As String)
        Dim psi As New ProcessStartInfo("bash", args) With {.WorkingDirectory = RepoRoot, .UseShellExecute = False}
        Using p As Process = Process.Start(psi)
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("bash " & args & " exited " & p.ExitCode)
        End Using
    End Sub
End Module
