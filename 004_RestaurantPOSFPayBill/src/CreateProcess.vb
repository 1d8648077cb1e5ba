' Starts a fixed external executable through the Win32 CreateProcess function called via P/Invoke.
' On success it closes the process and thread handles returned in PROCESS_INFORMATION; on failure
' it prints the Win32 error code. Main then waits for Enter so the console stays open. The
' structures copy the native field order because they are passed to the unmanaged call by
' reference.
Imports System.Runtime.InteropServices

Module CreateProcess

    Public Sub Main()
        StartupSelbefenSC()
        ' ReadLine blocks until Enter is pressed, so any failure message stays visible before the
        ' process exits.
        Console.ReadLine()
    End Sub

    Sub StartupSelbefenSC()
        Dim pi As New PROCESS_INFORMATION()
        Dim si As New STARTUPINFO()
        ' The full path goes in lpApplicationName and lpCommandLine is Nothing, so the child gets
        ' no arguments. A Nothing current directory makes it inherit this process's directory, and
        ' flags 0 means default creation.
        Dim ret As Boolean = Win32CreateProcess("c:\\SELBEFEN_AMHS\\SC\\SELBEFEN_SC.exe", Nothing, IntPtr.Zero, _
            IntPtr.Zero, False, 0, IntPtr.Zero, Nothing, si, pi)
        If ret Then
            ' Closing these handles only releases this process's references and does not stop the
            ' child. Without it they stay open until this process ends.
            NUM_PRINT.CloseHandle(pi.hProcess)
            NUM_PRINT.CloseHandle(pi.hThread)
        Else
            ' GetLastWin32Error is meaningful here only because the declaration sets
            ' SetLastError:=True. It must be read before any other interop call overwrites the
            ' value.
            Console.WriteLine("CreateProcess failed with error " & Marshal.GetLastWin32Error())
        End If

    End Sub

    ''' <summary>
    ''' No CharSet is given, so DllImport's default ANSI marshalling applies to the string
    ''' parameters.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="CreateProcess", SetLastError:=True)> _
    Public Function Win32CreateProcess(ByVal lpApplicationName As String, ByVal lpCommandLine As String, _
              ByVal lpProcessAttributes As IntPtr, ByVal lpThreadAttributes As IntPtr, _
              ByVal bInheritHandles As Boolean, ByVal dwCreationFlags As UInt32, _
              ByVal lpEnvironment As IntPtr, ByVal lpCurrentDirectory As String, _
              ByRef lpStartupInfo As STARTUPINFO, ByRef lpProcessInformation As PROCESS_INFORMATION) As Boolean
    End Function
    ''' <summary>
    ''' Field order and types must match the native STARTUPINFO, since the marshaller lays out
    ''' structure fields sequentially by default.
    ''' </summary>
    Public Structure STARTUPINFO
        Dim cb As UInt32
        Dim lpReserved As String
        Dim lpDesktop As String
        Dim lpTitle As String
        Dim dwX As UInt32
        Dim dwY As UInt32
        Dim dwXSize As UInt32
        Dim dwYSize As UInt32
        Dim dwXCountChars As UInt32
        Dim dwYCountChars As UInt32
        Dim dwFillAttribute As UInt32
        Dim dwFlags As UInt32
        Dim wShowWindow As Short
        Dim cbReserved2 As Short
        Dim lpReserved2 As IntPtr
        Dim hStdInput As IntPtr
        Dim hStdOutput As IntPtr
        Dim hStdError As IntPtr
    End Structure

    ''' <summary>
    ''' CreateProcess fills this with the new process and thread handles and IDs.
    ''' </summary>
    Public Structure PROCESS_INFORMATION
        Dim hProcess As IntPtr
        Dim hThread As IntPtr
        Dim dwProcessID As UInt32
        Dim dwThreadID As UInt32
    End Structure

    Public Structure SECURITY_ATTRIBUTES
        Dim nLength As Int32
        Dim lpSecurityDescriptor As IntPtr
        Dim bInheritHandle As Boolean
    End Structure


End Module
