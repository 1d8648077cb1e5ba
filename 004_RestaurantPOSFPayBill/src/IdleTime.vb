' Measures milliseconds or seconds since the last keyboard or mouse input by calling User32
' GetLastInputInfo and subtracting its tick stamp from Environment.TickCount. The shared GetIdle,
' Win32Wrapper.GetIdle and the instance property IdleTime do the same sum with different field
' types and units. Application_Idle only shows a message box when attached to an idle event.
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Public Class IdleTime

	<StructLayout(LayoutKind.Sequential)> _
	Public Structure LASTINPUTINFO
		Public cbSize As Integer
		Public dwTime As Integer
	End Structure

	Public Sub Application_Idle(ByVal sender As Object, ByVal e As System.EventArgs)
		MsgBox("You are in the Application.Idle event.", MsgBoxStyle.Information, "訊息")
	End Sub


	Public Shared Function GetIdle() As UInt32
		Dim lastInputInfo As LASTINPUTINFO = New LASTINPUTINFO()
		' GetLastInputInfo needs cbSize set to the structure size before the call.
		lastInputInfo.cbSize = Marshal.SizeOf(lastInputInfo)

		GetLastInputInfo(lastInputInfo)

		' Values are in milliseconds. The difference is taken modulo 2^32, so a tick
		' count that has gone negative or wrapped still gives the elapsed time.
		Return CUInt((CType(Environment.TickCount, System.Int64) - CType(lastInputInfo.dwTime, System.Int64)) And &HFFFFFFFFL)
	End Function

	Public Class Win32Wrapper
		<StructLayout(LayoutKind.Sequential)> _
		Public Structure LASTINPUTINFO
			Public cbSize As UInteger
			Public dwTime As UInteger
		End Structure

		Public Shared Function GetIdle() As UInt32
			Dim lastInputInfo As New LASTINPUTINFO()

			lastInputInfo.cbSize = Convert.ToUInt32(Marshal.SizeOf(lastInputInfo))

			GetLastInputInfo(lastInputInfo)

			' UInteger fields give the same masked result; TickCount -2,147,483,000 and dwTime
			' 2,147,483,000 give -4,294,966,000, masked to 1,296 ms.
			Return CUInt((CType(Environment.TickCount, System.Int64) - CType(lastInputInfo.dwTime, System.Int64)) And &HFFFFFFFFL)
		End Function

		<DllImport("User32.dll")> _
		Private Shared Function GetLastInputInfo(ByRef lii As LASTINPUTINFO) As Boolean
		End Function
	End Class

	<DllImport("User32.dll", CharSet:=CharSet.Ansi, SetLastError:=True, ExactSpelling:=True)> _
	Private Shared Function GetLastInputInfo(ByRef lastInput As LASTINPUTINFO) As Boolean
	End Function


	' Get the number of seconds since last user input. '
	Public ReadOnly Property IdleTime() As Integer
		Get
			Dim lastInputInfo As New LASTINPUTINFO()
			lastInputInfo.cbSize = Marshal.SizeOf(lastInputInfo)
			If GetLastInputInfo(lastInputInfo) Then
				' "/" divides as Double and CInt rounds to even, so 6,500 ms gives 6 and 7,500 ms
				' gives 8.
				Return CInt(((CType(Environment.TickCount, System.Int64) - CType(lastInputInfo.dwTime, System.Int64)) And &HFFFFFFFFL) / 1000)
			End If
			' Nothing for an Integer is 0, so a failed call reads as no idle time.
			Return Nothing
		End Get
	End Property

End Class
