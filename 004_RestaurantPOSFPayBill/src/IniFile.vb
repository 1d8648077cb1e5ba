Imports System.IO

''' <summary>
''' Reads an INI-style settings file such as c:\RES_POS\POS.conf: [section] lines, key=value lines,
''' ; comments. A missing file, section or key gives the caller's default, as text.
''' </summary>
Public Class IniFile
    Private ReadOnly values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal path As String)
        If Not File.Exists(path) Then Return
        Dim section As String = ""
        For Each line As String In File.ReadAllLines(path)
            Dim s As String = line.Trim()
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then
                section = s.Substring(1, s.Length - 2).Trim()
            ElseIf s.Contains("=") AndAlso Not s.StartsWith(";") Then
                Dim p As Integer = s.IndexOf("="c)
                values(section & ChrW(0) & s.Substring(0, p).Trim()) = s.Substring(p + 1).Trim()
            End If
        Next
    End Sub

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal defaultValue As Object) As String
        Dim value As String = Nothing
        If values.TryGetValue(section & ChrW(0) & key, value) Then Return value
        Return CStr(defaultValue)
    End Function
End Class
