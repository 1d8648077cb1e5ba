Module CreateProcess

    ''' <summary>
    ''' A Declare with no Ansi or Unicode keyword marshals strings as ANSI. The ByRef structures are
    ''' passed to the API as pointers it fills in. The two strings passed as vbNullString go as plain
    ''' ANSI pointers, not copied back: Mono fails copying a null string back after the call.
    ''' </summary>
    Public Declare Function CreateProcess Lib "kernel32.dll" Alias "CreateProcess" ( _
     ByVal lpApplicationName As String, _
     <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpCommandLine As String, _
     ByVal lpProcessAttributes As IntPtr, _
     ByVal lpThreadAttributes As IntPtr, _
     ByVal bInheritHandles As Boolean, _
     ByVal dwCreationFlags As UInt32, _
     ByVal lpEnvironment As IntPtr, _
     <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpCurrentDirectory As String, _
     ByRef lpStartupInfo As STARTUPINFO, _
     ByRef lpProcessInformation As PROCESS_INFORMATION) As Boolean


    'STARTUPINFO 結構，描述新行程進入主視窗的屬性
    Public Structure STARTUPINFO
        Public cb As UInteger 'STARTUPINFO 結構的長度
        Public lpReserved As String
        Public lpDesktop As String
        Public lpTitle As String
        Public dwX As UInteger
        Public dwY As UInteger
        Public dwXSize As UInteger
        Public dwYSize As UInteger
        Public dwXCountChars As UInteger
        Public dwYCountChars As UInteger
        Public dwFillAttribute As UInteger
        Public dwFlags As UInteger
        Public wShowWindow As Short
        Public cbReserved2 As Short
        Public lpReserved2 As IntPtr
        Public hStdInput As IntPtr
        Public hStdOutput As IntPtr
        Public hStdError As IntPtr
    End Structure

    'PROCESS_INFORMATION 結構，傳回新行程和它的主執行緒資訊
    Public Structure PROCESS_INFORMATION
        Public hProcess As IntPtr
        Public hThread As IntPtr
        Public dwProcessID As UInteger
        Public dwThreadID As UInteger
    End Structure


    'SECURITY_ATTRIBUTES mySA 結構，表示是否將物件控制代碼設定為可繼承
    Public Structure SECURITY_ATTRIBUTES
        Public nLength As Integer
        Public lpSecurityDescriptor As IntPtr
        Public bInheritHandle As Boolean
    End Structure


    ''' <summary>
    ''' ReadLine holds the process open until Enter is pressed after the launch.
    ''' </summary>
    Public Sub Main()

        StartupPOS()

        Console.ReadLine()

    End Sub

    Public Sub StartupPOS()

        Dim ProcessInfo As New PROCESS_INFORMATION

        Dim RST As Boolean

        Dim StartupInfo As New STARTUPINFO

        ' VB strings have no escape sequences, so each \\ stays two characters, and Windows treats
        ' the doubled separators as one. This path also appears in Timer4_Tick, so change both
        ' together.
        RST = CreateProcess("c:\\RES_POS\\Restaurant_POS_F_PayBill.exe", vbNullString, IntPtr.Zero, _
            IntPtr.Zero, 0, 0, IntPtr.Zero, _
            vbNullString, StartupInfo, ProcessInfo)

    End Sub

End Module
