Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Namespace Encryption
''' <summary>
''' Helper class to encrypt and decrypt to and from files and strings
''' </summary>
Public Class Encryption

    ''' <summary>
    ''' Reads the whole source file as text, encrypts it with EncryptString and writes the Base64
    ''' result to the destination, overwriting it.
    ''' </summary>
    Public Shared Sub EncryptFile(FileLocation As String, FileDestination As String, Password As String)
        Dim OriginalText As String = File.ReadAllText(FileLocation)
        Dim EncryptedText As String = EncryptString(OriginalText, Password)
        File.WriteAllText(FileDestination, EncryptedText)
    End Sub

    ''' <summary>
    ''' If DecryptString throws internally it returns an empty string, so a wrong password or
    ''' damaged input leaves an empty destination file instead of raising an error.
    ''' </summary>
    Public Shared Sub DecryptFile(FileLocation As String, FileDestination As String, Password As String)
        Dim EncryptedText As String = File.ReadAllText(FileLocation)
        Dim DecryptedText As String = DecryptString(EncryptedText, Password)
        File.WriteAllText(FileDestination, DecryptedText)
    End Sub

    ''' <summary>
    ''' The text is encoded as UTF-16 (Encoding.Unicode), encrypted with a 32-byte key and a 16-byte
    ''' IV, and returned as Base64. DecryptString must use the same encoding, salt and derivation
    ''' order to get the text back.
    ''' </summary>
    Public Shared Function EncryptString(InputText As String, Password As String) As String
        Dim RijndaelCipher As New RijndaelManaged()

        Dim PlainText As Byte() = Encoding.Unicode.GetBytes(InputText)
        ' The salt is the ASCII digits of the password length. For example, a 7-character password
        ' gives one byte for "7", and a 12-character one gives the two bytes for "1" and "2".
        Dim Salt As Byte() = Encoding.ASCII.GetBytes(Password.Length.ToString())

        Dim SecretKey As New PasswordDeriveBytes(Password, Salt)

        ' Successive GetBytes calls continue the same derived stream, so the first 32 bytes become
        ' the key and the next 16 the IV. Swapping the calls would stop earlier ciphertext from
        ' decrypting.
        Dim Encryptor As ICryptoTransform = RijndaelCipher.CreateEncryptor(SecretKey.GetBytes(32), SecretKey.GetBytes(16))

        Dim memoryStream As New MemoryStream()
        Dim cryptoStream As New CryptoStream(memoryStream, Encryptor, CryptoStreamMode.Write)
        cryptoStream.Write(PlainText, 0, PlainText.Length)
        ' FlushFinalBlock pads and writes the last block into memoryStream before its bytes are
        ' read.
        cryptoStream.FlushFinalBlock()

        Dim CipherBytes As Byte() = memoryStream.ToArray()

        memoryStream.Close()
        cryptoStream.Close()

        Dim EncryptedData As String = Convert.ToBase64String(CipherBytes)

        Return EncryptedData
    End Function

    ''' <summary>
    ''' Reverses EncryptString. Any exception inside the Try, such as bad Base64 or a padding
    ''' failure, returns "", so callers cannot tell a failure from an empty plaintext.
    ''' </summary>
    Public Shared Function DecryptString(InputText As String, Password As String) As String
        Dim RijndaelCipher As New RijndaelManaged()
        Try
            Dim EncryptedData As Byte() = Convert.FromBase64String(InputText)
            Dim Salt As Byte() = Encoding.ASCII.GetBytes(Password.Length.ToString())

            Dim SecretKey As New PasswordDeriveBytes(Password, Salt)

            Dim Decryptor As ICryptoTransform = RijndaelCipher.CreateDecryptor(SecretKey.GetBytes(32), SecretKey.GetBytes(16))
            Dim memoryStream As New MemoryStream(EncryptedData)
            Dim cryptoStream As New CryptoStream(memoryStream, Decryptor, CryptoStreamMode.Read)
            ' Padding only adds bytes, so the ciphertext length is always enough room for the
            ' plaintext.
            Dim PlainText As Byte() = New Byte(EncryptedData.Length - 1) {}

            ' Read may return fewer bytes than requested, so reading continues into the remaining
            ' space until it returns 0, with DecryptedCount summing the bytes.
            Dim DecryptedCount As Integer = cryptoStream.Read(PlainText, 0, PlainText.Length)
            Dim n As Integer = DecryptedCount
            While n > 0
                n = cryptoStream.Read(PlainText, DecryptedCount, PlainText.Length - DecryptedCount)
                DecryptedCount += n
            End While

            memoryStream.Close()
            cryptoStream.Close()

            ' Only the first DecryptedCount bytes are decoded, so the unused tail of the buffer is
            ' not turned into characters.
            Dim DecryptedData As String = Encoding.Unicode.GetString(PlainText, 0, DecryptedCount)

            Return DecryptedData
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the decrypted contents as a reader instead of writing a file; on failure the reader
    ''' is empty.
    ''' </summary>
    Public Shared Function DecryptFile(FileLocation As String, Password As String) As StringReader
        Dim ReadFile As StreamReader = File.OpenText(FileLocation)
        Dim DecryptedText As String = DecryptString(ReadFile.ReadToEnd(), Password)
        ReadFile.Close()
        Return New StringReader(DecryptedText)
    End Function

    ''' <summary>
    ''' Assigns by reference and returns the same value, so an assignment can sit inside an
    ''' expression.
    ''' </summary>
    Private Shared Function InlineAssignHelper(Of T)(ByRef target As T, ByVal value As T) As T
        target = value
        Return value
    End Function

End Class
End Namespace
