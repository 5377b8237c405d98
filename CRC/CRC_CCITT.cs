/// <summary>
/// Computes a CRC with the augmented shift-in algorithm: each message bit is shifted into the
/// bottom of the register, and the polynomial is XORed in whenever the bit leaving the top was set.
/// Init sets the parameters and loads the register, and ProceedOneByte advances it by eight message
/// bits. The crc property pushes _width zero bits through a copy of the register before applying
/// reflection and the xorout mask, so more bytes can still be added after a read.
/// </summary>
class CRC_CCITT  
{
    private int _width = 0;       // CRC-Width.
    private uint _poly = 0;       // CRC-Polynom
    private uint _crc = 0;        // CRC-Register
    private uint _crcInit = 0;    // Wert des CRC-Registers initial.
    private bool _reflectIn = false;   // Eingangswerte spiegeln.
    private bool _reflectOut = false;  // Ausgangswert spiegeln.
    private uint _cm_xorout = 0;    // Xor-Maske für Endergebnis

    public uint Reflect(uint v, int b)
    {
        int i;
        uint t = v;

        for (i = 0; i < b; i++)
        {
            if ((t & 0x01) != 0)
                v |= Bitmask(b - 1 - i);
            else
                v &= ~Bitmask(b - 1 - i);

            t >>= 1;
        }

        return v;
    }


    public CRC_CCITT()
    {
    }

    /// <summary>
    /// Loads the register directly with cmInit, so the start value is the augmented register's
    /// content before any message bits, not a value XORed into the first byte.
    /// </summary>
    public void Init(int width,
                    uint poly,
                    bool reflectIn,
                    bool reflectOut,
                    uint cm_xorout,
                    uint cmInit)
    {
        _width = width;
        _poly = poly;
        _reflectIn = reflectIn;
        _reflectOut = reflectOut;
        this._cm_xorout = cm_xorout;
        this._crc = cmInit;
        this._crcInit = cmInit;
    }

    public void Init()
    {
        Init(16, 0x1021, false, false, 0, 0xffff);
    }

    private uint WideMask(int width)
    {
        return (((uint)1) << (width - 1)) - 1 << 1 | 1;
    }

    private uint Bitmask(int offset)
    {
        return ((uint)1) << offset;
    }


    private uint OneByte(uint startcrc, byte b, int width)
    {
        // Uses the configured _width, while the width argument only counts how many data bits are
        // consumed.
        uint topbit = Bitmask(_width - 1);
        uint datatomix = b;

        if (_reflectIn)
            datatomix = (byte)Reflect(datatomix, 8);

        for (int i = 0; i < width; i++)
        {
            uint firstbit = startcrc & topbit;

            startcrc = startcrc << 1; // shift one bit left

            // Takes data bits from position width-1 down to 0, so a full byte goes in MSB first
            // and a call with width 4 uses only bits 3 to 0.
            uint datatomixbit = datatomix & Bitmask(width - 1 - i);

            if (datatomixbit != 0) datatomixbit = 1;

            startcrc = startcrc | datatomixbit;

            if (firstbit != 0)
                startcrc = startcrc ^ _poly; // XOR, the bit is not equal to zero

            startcrc = startcrc & WideMask(_width);
        }
        return startcrc;
    }



    public uint crc
    {
        get
        {
            int widthBits = _width;

            uint tempcrc = _crc;

            // Appends _width zero bits to complete the augmented division; width 16 means two zero
            // bytes, and width 12 means one byte plus four more bits.
            for (int i = 0; i < widthBits / 8; i++)
            {
                tempcrc = OneByte(tempcrc, 0x00, 8);
            }

            int nRestbits = widthBits % 8;

            if (nRestbits != 0)
            {
                tempcrc = OneByte(tempcrc, 0x00, nRestbits);
            }

            if (_reflectOut)
            {
                tempcrc = _cm_xorout ^ Reflect(tempcrc, _width);
            }
            else
            {
                tempcrc = _cm_xorout ^ tempcrc;
            }

            return tempcrc;
        }
    }


    public void ProceedOneByte(byte b)
    {
        _crc = OneByte(_crc, b, 8);
    }
}
