Imports System.IO

Public Class IniFileTests
    <Fact>
    Public Sub WriteThenReadAndDefault()
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllText(path, "[Other]" & vbLf & "Culture=de" & vbLf)
        Dim ini As New DALRITRO.IniFile(path)

        ' The key exists only under [Other], so a Settings lookup falls back to the default "en".
        Assert.Equal("en", ini.Read("Settings", "Culture", "en"))
        ini.Write("Settings", "Culture", "it-it")
        ini.Write("Settings", "Port", "COM3")
        ' A second write to the same key replaces the value instead of adding a line.
        ini.Write("Settings", "Culture", "fr")
        Assert.Equal("fr", ini.Read("Settings", "Culture", "en"))
        ' Lowercase section and key still find the value, so lookups ignore case. A missing key
        ' with no default gives "".
        Assert.Equal("COM3", ini.Read("settings", "port"))
        Assert.Equal("de", ini.Read("Other", "Culture"))
        Assert.Equal("", ini.Read("Settings", "Missing"))
    End Sub
End Class
