using System.IO;
using System.Text;
using Xunit;

public class CrcTests
{
    static readonly byte[] Check = Encoding.ASCII.GetBytes("123456789");

    // Each algorithm's published check value of "123456789", through crcNext, a stream and a file.
    [Theory]
    [InlineData(CRC.CRCalgorithm.CRC8, 0xF4u)]
    [InlineData(CRC.CRCalgorithm.CRC16, 0xFEE8u)]               // CRC-16/UMTS (BUYPASS)
    [InlineData(CRC.CRCalgorithm.CRC16_arc, 0xBB3Du)]
    [InlineData(CRC.CRCalgorithm.CRC16_ccitt_29B1, 0x29B1u)]    // CRC-16/CCITT-FALSE
    [InlineData(CRC.CRCalgorithm.CRC24, 0x21CF02u)]             // CRC-24/OPENPGP
    [InlineData(CRC.CRCalgorithm.CRC32, 0xCBF43926u)]
    [InlineData(CRC.CRCalgorithm.CRC32_bzip2, 0xFC891918u)]
    [InlineData(CRC.CRCalgorithm.CRC32_jamcrc, 0x340BC6D9u)]
    [InlineData(CRC.CRCalgorithm.CRC16_ccitt, 0xE5CCu)]         // CCITT family: CRC-16/AUG-CCITT
    [InlineData(CRC.CRCalgorithm.CRC16_zmodem, 0x31C3u)]        // CRC-16/XMODEM
    [InlineData(CRC.CRCalgorithm.CRC16_kermit, 0x2189u)]
    [InlineData(CRC.CRCalgorithm.CRC16_ISO_13239, 0x906Eu)]     // CRC-16/IBM-SDLC
    public void CheckValue(CRC.CRCalgorithm algorithm, uint expected)
    {
        var crc = new CRC(algorithm);
        foreach (byte b in Check) crc.crcNext(b);
        Assert.Equal(expected, crc.crc);

        crc.Init(algorithm);
        Assert.Equal(expected, crc.GetStreamCrc(new MemoryStream(Check)));

        string path = Path.GetTempFileName();
        File.WriteAllBytes(path, Check);
        crc.Init(algorithm);
        Assert.Equal(expected, crc.GetFileCrc(path));
    }

    // Variant 1 runs the CCITT engine, variant 2 the reflected ISO_13239 engine.
    [Theory]
    [InlineData(1, 16, 0x1021u, false, false, 0u, 0u, 0x31C3u)]                       // CRC-16/XMODEM
    [InlineData(1, 16, 0x1021u, true, true, 0u, 0u, 0x2189u)]                         // CRC-16/KERMIT
    [InlineData(2, 32, 0xEDB88320u, false, false, 0xFFFFFFFFu, 0xFFFFFFFFu, 0xCBF43926u)] // CRC-32
    [InlineData(2, 16, 0xA001u, false, false, 0u, 0u, 0xBB3Du)]                       // CRC-16/ARC
    public void CustomCheckValue(int variant, int width, uint poly, bool refIn, bool refOut, uint xorOut, uint init, uint expected)
    {
        var crc = new CRC(CRC.CRCalgorithm.CRC8);
        crc.InitCustom(variant, width, poly, refIn, refOut, xorOut, init);
        foreach (byte b in Check) crc.crcNext(b);
        Assert.Equal(expected, crc.crc);
    }
}
