/// <summary>
/// Computes a CRC with a right-shifting register: the polynomial is given in bit-reversed form, and
/// each byte is XORed into the low bits before eight shift steps. The constructor loads poly 0x8408
/// with start and xorout 0xFFFF and no reflection. InitCustom replaces these and restarts the
/// register, and crcNext advances it. The crc property applies optional reflection, the xorout mask
/// and a width mask without changing the register.
/// </summary>
class ISO_13239  
{
    private int cm_width = 0;     // CRC-Width.
    private uint cm_poly = 0;       // CRC-Polynom
    private uint cm_init = 0;       // Wert des CRC-Registers initial.
    private bool cm_refin = true;  // Eingangswerte spiegeln.
    private bool cm_refout = true;  // Ausgangswert spiegeln.
    private uint cm_xorout = 0;     // Xor-Maske für Endergebnis
    private uint cm_reg = 0;      // CRC-Register
    

    static private uint crcBitmask(int offset)
    {
        return ((uint)1) << offset;
    }

    static private uint crcReflect(uint v, int b)
    {
        int i;
        uint t = v;

        for (i = 0; i < b; i++)
        {
            if ((t & 0x01) != 0)
                v |= crcBitmask(b - 1 - i);
            else
                v &= ~crcBitmask(b - 1 - i);

            t >>= 1;
        }

        return v;
    }


    private uint crcWideMask(int width)
    {
        return (((uint)1) << (width - 1)) - 1 << 1 | 1;
    }

    public ISO_13239()
    {
        Init();
    }

    private void InitISO_13239()
    {
        InitCustom(16, 0x8408, false, false, 0xffff, 0xffff);
    }


    public void InitCustom(int width,
                           uint poly,
                           bool reflectIn,
                           bool reflectOut,
                           uint xoroutMask,
                           uint InitValue)
    {
        cm_width = width;
        cm_poly = poly;
        // The start value is truncated to width bits; 0x1FFFF becomes 0xFFFF for width 16.
        cm_init = InitValue & crcWideMask(width);
        cm_refin = reflectIn;
        cm_refout = reflectOut;
        cm_xorout = xoroutMask;
        cm_reg = cm_init;
    }


    public void Init()
    {
        InitISO_13239();
    }

    public void crcNext(byte ch)
    {
        // Because the polynomial is already reversed, reflection is normally off; turning it on
        // reverses each byte first.
        if (cm_refin)
            ch = (byte)crcReflect(ch, 8);

        cm_reg ^= ch;

        for (int i = 0; i < 8; ++i)
        {
            // Tests the low bit before shifting because the register processes bits LSB first;
            // register 0x0001 with poly 0x8408 becomes 0x8408.
            if ((cm_reg & 1)!=0)
                cm_reg = (cm_reg >> 1) ^ cm_poly;
            else
                cm_reg >>= 1;
        }
    }

    public uint crc
    {
        get
        {
            uint rt = 0;

            if (cm_refout == true)
                rt = cm_xorout ^ crcReflect(cm_reg, cm_width);
            else
                rt = cm_xorout ^ cm_reg;

            // Clears any bits above the width, including bits set by an xorout wider than the
            // register.
            rt &= crcWideMask(cm_width);

            return rt;
        }
    }

    /// <summary>
    /// Stops on EndOfStreamException from BinaryReader.ReadByte; the register is not reset first,
    /// so bytes fed earlier still count.
    /// </summary>
    public uint GetStreamCrc(System.IO.BinaryReader binaryReader)
    {
        try
        {
            while (true)
            {
                crcNext(binaryReader.ReadByte());
            }
        }
        catch (System.IO.EndOfStreamException)
        {
            return this.crc;
        }
    }


    /// <summary>
    /// Reads until ReadByte returns -1; an empty stream yields the CRC of the current register.
    /// </summary>
    public uint GetStreamCrc(System.IO.Stream stream)
    {
        int elem;
        while (true)
        {
            elem = stream.ReadByte();
            if (elem == -1)
                break;
            else
                crcNext((byte)elem);
        }
        return this.crc;
    }
}
