Public Class IniFile
    Private Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    Dim m_FileName As String    ' the name of the INI file to read from/write to

    Public Sub New(ByVal fileName As String)
        m_FileName = fileName
    End Sub

    ' read an INI key's setting from the specified section (optionally returning a default value)
    Public Function Read(ByVal sezione As String, ByVal chiave As String) As String
        Return Read(sezione, chiave, "")
    End Function

    Public Function Read(ByVal sezione As String, ByVal chiave As String, ByVal ValDefault As String) As String
        Dim s As String = New String(" "c, 255)
        Dim retVal As Integer = GetPrivateProfileString(sezione, chiave, ValDefault, s, s.Length, m_FileName)
        Return s.Substring(0, retVal)
    End Function

    ' write an INI key value (section will be created if it doesn't exist)
    Public Sub Write(ByVal sezione As String, ByVal chiave As String, ByVal stringa As String)
        WritePrivateProfileString(sezione, chiave, stringa, m_FileName)
    End Sub

End Class
