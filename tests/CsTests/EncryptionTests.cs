/*
 * Round-trips a string and a file through Encryption with a password, checking that the ciphertext
 * differs from the input and decrypts back unchanged.
 */
using System.IO;
using Xunit;

public class EncryptionTests
{
    [Fact]
    public void StringRoundTrip()
    {
        // The text holds non-ASCII characters, so the round trip also covers characters outside
        // ASCII.
        string cipher = Encryption.Encryption.EncryptString("Zone 1 – détecteur", "pwd");
        Assert.NotEqual("Zone 1 – détecteur", cipher);
        Assert.Equal("Zone 1 – détecteur", Encryption.Encryption.DecryptString(cipher, "pwd"));
    }

    [Fact]
    public void FileRoundTrip()
    {
        string plain = Path.GetTempFileName(), cipher = Path.GetTempFileName(), back = Path.GetTempFileName();
        File.WriteAllText(plain, "line one\nline two");
        Encryption.Encryption.EncryptFile(plain, cipher, "pwd");
        Assert.NotEqual(File.ReadAllBytes(plain), File.ReadAllBytes(cipher));
        Encryption.Encryption.DecryptFile(cipher, back, "pwd");
        Assert.Equal("line one\nline two", File.ReadAllText(back));
    }

    [Fact]
    public void DecryptStringOfForeignTextGivesEmpty()
    {
        // The test expects an empty string, not an exception, both for input that is not base64
        // and for a wrong password.
        Assert.Equal("", Encryption.Encryption.DecryptString("not base64 at all!", "pwd"));
        Assert.Equal("", Encryption.Encryption.DecryptString(Encryption.Encryption.EncryptString("x", "pwd"), "other"));
    }
}
