/*
 * Encrypts and decrypts files and strings with Rijndael, using a key and IV derived from a
 * password by PasswordDeriveBytes. Every method derives these in the same way, so output from one
 * method can only be read back by its matching partner given the same password. File methods
 * stream bytes through a CryptoStream. The string methods carry ciphertext as Base64 and plaintext
 * as UTF-16. The two-argument DecryptFile reads a file of Base64 text, as EncryptString produces,
 * and returns the plaintext through a reader.
 */
using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace Encryption {
    public class Encryption {
        public static void EncryptFile(string FileLocation, string FileDestination, string Password) {
            RijndaelManaged myRijndael = new RijndaelManaged();
            FileStream fsInput = new FileStream(FileLocation, FileMode.Open, FileAccess.Read);
            FileStream fsEncrypted = new FileStream(FileDestination, FileMode.Create, FileAccess.Write);
            // The salt is the ASCII text of the password's length, so "secret" (6 characters)
            // gives the single byte for "6".
            byte[] salt = Encoding.ASCII.GetBytes(Password.Length.ToString());
            PasswordDeriveBytes secretKey = new PasswordDeriveBytes(Password, salt);
            // Both values come from one derivation stream, so the order matters: the first 32
            // bytes become a 256-bit key and the next 16 become the IV, matching Rijndael's
            // default 128-bit block. The decrypt methods must keep this same order.
            ICryptoTransform encryptor = myRijndael.CreateEncryptor(secretKey.GetBytes(32), secretKey.GetBytes(16));
            CryptoStream cryptostream = new CryptoStream(fsEncrypted, encryptor, CryptoStreamMode.Write);
            int data;
            while ((data = fsInput.ReadByte()) != -1) {
                cryptostream.WriteByte((byte)data);
            }

            // Closing the CryptoStream first writes the final padded block. Without this, the last
            // partial block would be lost.
            cryptostream.Close();
            fsInput.Close();
            fsEncrypted.Close();
        }

        public static void DecryptFile(string FileLocation, string FileDestination, string Password) {
            RijndaelManaged myRijndael = new RijndaelManaged();
            FileStream fsInput = new FileStream(FileLocation, FileMode.Open, FileAccess.Read);
            FileStream fsDecrypted = new FileStream(FileDestination, FileMode.Create, FileAccess.Write);
            byte[] salt = Encoding.ASCII.GetBytes(Password.Length.ToString());
            PasswordDeriveBytes secretKey = new PasswordDeriveBytes(Password, salt);
            ICryptoTransform decryptor = myRijndael.CreateDecryptor(secretKey.GetBytes(32), secretKey.GetBytes(16));
            CryptoStream cryptostream = new CryptoStream(fsInput, decryptor, CryptoStreamMode.Read);
            int data;
            // Each ReadByte decrypts on demand. The padding is removed at the end of the stream,
            // and a wrong password or damaged input can throw here.
            while ((data = cryptostream.ReadByte()) != -1) {
                fsDecrypted.WriteByte((byte)data);
            }

            cryptostream.Close();
            fsInput.Close();
            fsDecrypted.Close();
        }

        public static string EncryptString(string InputText, string Password) {
            RijndaelManaged myRijndael = new RijndaelManaged();
            // UTF-16 gives two bytes per character, so "ab" becomes 4 bytes, which pad to one
            // 16-byte block and encode as 24 Base64 characters.
            byte[] originalBytes = Encoding.Unicode.GetBytes(InputText);
            byte[] salt = Encoding.ASCII.GetBytes(Password.Length.ToString());
            PasswordDeriveBytes secretKey = new PasswordDeriveBytes(Password, salt);
            ICryptoTransform encryptor = myRijndael.CreateEncryptor(secretKey.GetBytes(32), secretKey.GetBytes(16));
            MemoryStream memoryStream = new MemoryStream();
            CryptoStream cryptostream = new CryptoStream(memoryStream, encryptor, CryptoStreamMode.Write);
            cryptostream.Write(originalBytes, 0, originalBytes.Length);
            // The final padded block must be flushed before ToArray. Otherwise the returned
            // ciphertext is incomplete.
            cryptostream.FlushFinalBlock();
            byte[] encryptedBytes = memoryStream.ToArray();
            memoryStream.Close();
            cryptostream.Close();
            return System.Convert.ToBase64String(encryptedBytes);
        }

        public static string DecryptString(string InputText, string Password) {
            RijndaelManaged myRijndael = new RijndaelManaged();
            try {
                byte[] encryptedBytes = System.Convert.FromBase64String(InputText);
                byte[] salt = Encoding.ASCII.GetBytes(Password.Length.ToString());
                PasswordDeriveBytes secretKey = new PasswordDeriveBytes(Password, salt);
                ICryptoTransform decryptor = myRijndael.CreateDecryptor(secretKey.GetBytes(32), secretKey.GetBytes(16));
                MemoryStream memoryStream = new MemoryStream(encryptedBytes);
                CryptoStream cryptostream = new CryptoStream(memoryStream, decryptor, CryptoStreamMode.Read);
                // Padding makes the ciphertext at least as long as the plaintext, so a buffer of
                // the ciphertext's length always suffices. The loop tracks the actual decrypted
                // length in read.
                byte[] originalBytes = new byte[encryptedBytes.Length];
                int read = 0, n;
                while ((n = cryptostream.Read(originalBytes, read, originalBytes.Length - read)) > 0) read += n;
                memoryStream.Close();
                cryptostream.Close();
                return Encoding.Unicode.GetString(originalBytes, 0, read);
            } catch {
                // Any exception, such as invalid Base64 or a failed padding check, yields an empty
                // string rather than an error.
                return "";
            }
        }

        public static StringReader DecryptFile(string FileLocation, string Password) {
            StreamReader reader = File.OpenText(FileLocation);
            // The whole file is read as text and decrypted in one go, so a failure gives a reader
            // over an empty string.
            string decryptedText = DecryptString(reader.ReadToEnd(), Password);
            reader.Close();
            return new StringReader(decryptedText);
        }
    }
}
