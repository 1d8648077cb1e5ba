''' <summary>
''' Appends a fixed directory to the machine-wide PATH in the registry unless PATH already ends with
''' it, then tells running programs that the environment changed. The key is first read through a
''' read-only handle and reopened writable only when an append is needed.
''' </summary>
Module Module1
    Private Declare Auto Function SendMessageTimeout Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As String, ByVal fuFlags As Integer, ByVal uTimeout As Integer, ByRef lpdwResult As IntPtr) As IntPtr
 Sub Main()
        Dim Path0 As String = ""
        Dim Path1 As String = ""

        Using EnvKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Environment")
            ' Only Windows has the machine environment key; elsewhere there is no machine PATH to change.
            If EnvKey Is Nothing Then Exit Sub
            ' DoNotExpandEnvironmentNames keeps %VAR% references intact, so writing back as
            ' ExpandString preserves them.
            Path0 = CStr(EnvKey.GetValue("Path", "", RegistryValueOptions.DoNotExpandEnvironmentNames))
        End Using
        ' The directory is exactly 50 characters long, so this compares it with PATH's final
        ' entry.
        Path1 = Right(Path0, 50)
        If Path1.Equals("C:\RES_POS\db\app\oracle\product\10.2.0\server\bin") Then 
            Exit Sub
        End If

        Using EnvKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Environment", True)
            EnvKey.SetValue("Path", Path0 + ";C:\RES_POS\db\app\oracle\product\10.2.0\server\bin", RegistryValueKind.ExpandString)
        End Using
        ' Broadcasts WM_SETTINGCHANGE for "Environment" to all top-level windows, skipping hung
        ' ones and waiting at most 5000 ms each.
        SendMessageTimeout(New IntPtr(&HFFFF), &H1A, IntPtr.Zero, "Environment", 2, 5000, IntPtr.Zero)
     
  End Sub
End Module
