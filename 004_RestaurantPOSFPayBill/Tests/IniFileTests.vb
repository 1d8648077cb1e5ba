''' <summary>
''' Checks that IniFile.GetString returns a key's stored value, and returns the default for a
''' commented-out key, an absent section or a missing file; a numeric default of 0 comes back as
''' "0".
''' </summary>
Public Class IniFileTests
    <Fact>
    Public Sub Missing_file_section_or_key_gives_the_default()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "[機器設定]" & vbCrLf & "收銀機號=07" & vbCrLf & "; 機器編號=9" & vbCrLf)
        Dim ini As New IniFile(path)
        Assert.Equal("07", ini.GetString("機器設定", "收銀機號", ""))
        Assert.Equal("", ini.GetString("機器設定", "機器編號", ""))
        Assert.Equal("0", ini.GetString("MENU_LOC", "MENU_LOC", 0))
        Assert.Equal("0", New IniFile(path & ".missing").GetString("MENU_LOC", "MENU_LOC", 0))
    End Sub
End Class
