''' <summary>The X display the tests' programs show on; also compiled into the POS's tests.</summary>
Public Module XDisplay
    ''' <summary>Id of the visible X window named name (Mono names a control's window by its text), waiting up to 60 s; Nothing if none.</summary>
    Public Function XWindow(ByVal name As String) As String
        Dim script As String = "for i in $(seq 60); do for w in $(xdotool search --onlyvisible --name .); do [ ""$(xdotool getwindowname $w)"" = ""$1"" ] && echo $w && exit 0; done; sleep 1; done; exit 1"
        Dim psi As New ProcessStartInfo("bash", "-c '" & script & "' _ '" & name & "'") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(psi)
            Dim id As String = p.StandardOutput.ReadToEnd().Trim()
            p.WaitForExit()
            Return If(p.ExitCode = 0, id, Nothing)
        End Using
    End Function
End Module
