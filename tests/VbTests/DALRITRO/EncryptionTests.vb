Imports System.IO

Public Class DalEncryptionTests
    <Fact>
    Public Sub StringAndFileRoundTrip()
        ' The same password must be given to decrypt. The cipher text must differ from the input.
        Dim cipher As String = DALRITRO.Encryption.Encryption.EncryptString("Utente: admin", "pwd")
        Assert.NotEqual("Utente: admin", cipher)
        Assert.Equal("Utente: admin", DALRITRO.Encryption.Encryption.DecryptString(cipher, "pwd"))

        Dim plain As String = Path.GetTempFileName(), enc As String = Path.GetTempFileName(), back As String = Path.GetTempFileName()
        File.WriteAllText(plain, "riga uno" & vbCrLf & "riga due")
        ' The file variants read one path and write another. The text survives both files
        ' unchanged, including the CRLF between lines.
        DALRITRO.Encryption.Encryption.EncryptFile(plain, enc, "pwd")
        Assert.NotEqual(File.ReadAllText(plain), File.ReadAllText(enc))
        DALRITRO.Encryption.Encryption.DecryptFile(enc, back, "pwd")
        Assert.Equal(File.ReadAllText(plain), File.ReadAllText(back))
    End Sub
End Class
