/*
 * Computes cyclic redundancy checks over bytes fed one at a time, using its own MSB-first bitwise
 * register, a CRC_CCITT helper or an ISO_13239 helper, chosen by Init or InitCustom. Both set-up
 * methods reset the class's own fields through CleanUp and then set UsedAlgorithm, the direct-path
 * parameters or the bCcittIsUsed flag. crcNext and the crc property read those same values to
 * route each byte, and the final result, to the engine that was configured. The register state
 * carries over between calls, so a new checksum needs Init or InitCustom before bytes are fed.
 * GetFileCrc and the GetStreamCrc overloads feed every byte of a source through crcNext and then
 * read crc.
 */
using System.IO;
using System;



//***************************************************
//           CRC-Klasse zur Berechnung des CRC
//***************************************************

public class CRC
{

    /// <summary>
    /// Created by a field initializer, which runs before any constructor body, so Init can reset it
    /// at once; it also serves CRC_custom2 through InitCustom.
    /// </summary>
    ISO_13239 iso_13239 = new ISO_13239();


    public enum CRCalgorithm
    {
        CRC8,
        CRC8_reversed,
        CRC16,
        CRC16_arc,
        CRC16_reversed,
        CRC16_lha,
        CRC16_ccitt,
        CRC16_kermit,
        CRC16_ccitt_29B1,
        CRC16_ccitt_reversed,
        CRC16_zmodem,
        CRC16_ISO_13239,
        CRC24,
        CRC32,
        CRC32_reversed,
        CRC32_bzip2,
        CRC32_jamcrc,
        CRC_custom,
        CRC_custom2
    }

    /// <summary>
    /// True when bytes and the result go through ccitt; crcNext and crc test it before the built-in
    /// register, so it must be false for the direct presets.
    /// </summary>
    private bool bCcittIsUsed = false;

    // set when the Init procedure is called. 
    private CRCalgorithm UsedAlgorithm;


    /// <summary>
    /// crcNext shifts each byte left by cm_width - 8, so the direct path expects a width of at
    /// least 8, as every preset here sets.
    /// </summary>
    private int cm_width = 0;     // CRC-Width.
    private uint cm_poly = 0;       // CRC-Polynom
    private uint cm_init = 0;       // Wert des CRC-Registers initial.
    private uint cm_xorout = 0;     // Xor-Maske für Endergebnis
    /// <summary>
    /// Running remainder, masked back to cm_width bits after every shift in crcNext.
    /// </summary>
    private uint cm_reg = 0;      // CRC-Register

    /// <summary>
    /// Restores the direct-path parameters and the flag to neutral values; it touches neither
    /// UsedAlgorithm nor the two helper objects.
    /// </summary>
    private void CleanUp()
    {
        cm_width = 0;
        cm_poly = 0;
        cm_init = 0;
        cm_refin = true;
        cm_refout = true;
        cm_xorout = 0;
        cm_reg = 0;
        bCcittIsUsed = false;
    }

    /// <summary>
    /// CCITT-style helper whose register is set up only through its own Init calls, made from Init
    /// or InitCustom.
    /// </summary>
    CRC_CCITT ccitt = new CRC_CCITT();


    /// <summary>
    /// Constructor of CRC class which by default uses CRC-32
    /// </summary>
    public CRC()
    {
        CleanUp();

        // With no algorithm given, CRC-32 parameters are loaded, so a default-constructed object
        // is ready to accept bytes.
        Init(CRCalgorithm.CRC32);
    }

    /// <summary>
    /// Constructor of the CRC class
    /// </summary>
    public CRC(CRCalgorithm algorithm)
    {
        // Init performs the full reset itself, so no separate CleanUp is needed here.
        Init(algorithm);
    }

    /// <summary>
    /// Declared after the constructors, but field initializers still run before any constructor
    /// body.
    /// </summary>
    private bool cm_refin = true;  // Eingangswerte spiegeln.
    private bool cm_refout = true;  // Ausgangswert spiegeln.

    /// <summary>
    /// Initializes CRC class with use of custom parameters
    /// </summary>
    /// <param name="variant">
    /// Possible values for this parameter:
    /// 1 - User defined CCITT
    /// 2 - User defined ISO 13239
    /// </param>
    /// <param name="width">CRC-Width</param>
    /// <param name="poly">CRC-Polynom</param>
    /// <param name="reflectIn">Input value mirroring</param>
    /// <param name="reflectOut">Output value mirroring</param>
    /// <param name="xoroutMask">Xor-Mask for final result</param>
    /// <param name="InitValue">Value of CRC-register initial</param>
    public void InitCustom(int variant, int width, uint poly, bool reflectIn, bool reflectOut,
        uint xoroutMask, uint InitValue)
    {
        // Checked before CleanUp, so a rejected variant leaves the current configuration
        // untouched.
        if (variant != 1 && variant != 2)
            throw new Exception("variant can be only 1 or 2");

        CleanUp();

        // Variant 1 uses CRC_CCITT's augmented shift-in algorithm, in which InitValue is the
        // register's content before any message bits.
        if (variant == 1)
        {
            UsedAlgorithm = CRCalgorithm.CRC_custom;
            ccitt.Init(width, poly, reflectIn, reflectOut, xoroutMask, InitValue);
            bCcittIsUsed = true;
        }

        // Variant 2 leaves bCcittIsUsed false from CleanUp, so crcNext reaches its CRC_custom2
        // branch and uses the right-shifting ISO_13239 register.
        if (variant == 2)
        {
            UsedAlgorithm = CRCalgorithm.CRC_custom2;
            iso_13239.InitCustom(width, poly, reflectIn, reflectOut, xoroutMask, InitValue);
        }
    }

    /// <summary>
    /// Initializes CRC class with use of the predifined parameters.
    /// </summary>
    /// <param name="Alg">Predefined algorithm</param>
    public void Init(CRCalgorithm Alg)
    {
        CleanUp();

        // Resets the ISO helper to its defaults for every algorithm, including those that never
        // use it.
        iso_13239.Init();
        // The custom values are rejected after the resets, so the fields are already cleared when
        // the exception is thrown.
        if (Alg == CRCalgorithm.CRC_custom)
            throw new Exception("The CRCalgorithm.CRC_custom value can not be used in this function");
        if (Alg == CRCalgorithm.CRC_custom2)
            throw new Exception("The CRCalgorithm.CRC_custom2 value can not be used in this function");

        UsedAlgorithm = Alg;

        bCcittIsUsed = false;

        switch (Alg)
        {

            // Each direct preset writes all six parameters and loads cm_reg with cm_init, because
            // CleanUp leaves both reflection flags true.
            case CRCalgorithm.CRC16_ccitt_29B1:

                cm_width = 16;
                cm_poly = 0x1021;
                cm_init = 0xffff;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0;

                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC8:

                cm_width = 8;
                cm_poly = 0x07;
                cm_init = 0;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0;

                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC8_reversed:

                cm_width = 8;
                cm_poly = 0xe0;
                cm_init = 0;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0;

                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC32_reversed:

                cm_width = 32;
                cm_poly = 0xedb88320;
                cm_init = 0xffffffff;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0xffffffff;

                cm_reg = cm_init;

                break;



            case CRCalgorithm.CRC32:

                cm_width = 32;
                cm_poly = 0x04c11db7;
                cm_init = 0xffffffff;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0xffffffff;

                cm_reg = cm_init;

                break;


            case CRCalgorithm.CRC32_bzip2:

                cm_width = 32;
                cm_poly = 0x04c11db7;
                cm_init = 0xffffffff;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0xffffffff;

                cm_reg = cm_init;

                break;

            // Same as CRC32 except that xorout is zero, so the result is the bitwise complement of
            // the CRC32 result.
            case CRCalgorithm.CRC32_jamcrc:

                cm_width = 32;
                cm_poly = 0x04c11db7;
                cm_init = 0xffffffff;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0x00000000;

                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC16_arc:

                cm_width = 16;
                cm_poly = 0x8005;
                cm_init = 0;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0;

                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC16:

                cm_width = 16;
                cm_poly = 0x8005;
                cm_init = 0;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0;
                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC16_reversed:

                cm_width = 16;
                cm_poly = 0xa001;
                cm_init = 0;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0;
                cm_reg = cm_init;

                break;

            case CRCalgorithm.CRC16_lha:

                cm_width = 16;
                cm_poly = 0x4003;
                cm_init = 0x0;
                cm_refin = true;
                cm_refout = true;
                cm_xorout = 0;

                cm_reg = cm_init;

                break;

            // The polynomial constant includes bit 24; the shifted-out top bit cancels it and
            // crcWideMask clears it, so only the low 24 bits act on the register.
            case CRCalgorithm.CRC24:

                cm_width = 24;
                cm_poly = 0x1864cfb;
                cm_init = 0xb704ce;
                cm_refin = false;
                cm_refout = false;
                cm_xorout = 0;
                cm_reg = cm_init;

                break;

            // These CCITT variants bypass the direct fields, which stay as CleanUp left them; only
            // the helper holds the parameters.
            case CRCalgorithm.CRC16_zmodem:

                bCcittIsUsed = true;
                ccitt.Init(16, 0x1021, false, false, 0, 0);

                break;

            case CRCalgorithm.CRC16_kermit:

                bCcittIsUsed = true;
                ccitt.Init(16, 0x1021, true, true, 0, 0);

                break;

            // The parameterless helper Init uses width 16, poly 0x1021, no reflection, xorout 0
            // and start value 0xFFFF.
            case CRCalgorithm.CRC16_ccitt:

                bCcittIsUsed = true;
                ccitt.Init();


                break;


            case CRCalgorithm.CRC16_ccitt_reversed:

                bCcittIsUsed = true;
                ccitt.Init(16, 0x8408, true, true, 0, 0);

                break;

            // ISO_13239.Init uses the reflected poly 0x8408 in its right-shifting register (no extra
            // reflection), init 0xFFFF and xorout 0xFFFF.
            case CRCalgorithm.CRC16_ISO_13239:

                bCcittIsUsed = false;
                iso_13239.Init();

                break;
            // Reached only by a value cast from outside the enum; the fields then keep the values
            // CleanUp set.
            default:
                break;
        }

    }


    /// <summary>
    /// Single-bit mask; for uint, C# masks the shift count to five bits, so an offset of 32 yields
    /// 1 rather than 0.
    /// </summary>
    private UInt32 crcBitmask(int offset)
    {
        return ((uint)1) << offset;
    }


    /// <summary>
    /// calculates one byte of data in the processing
    /// </summary>
    public void crcNext(byte ch)
    {
        // bCcittIsUsed is false for CRC16_ISO_13239 and CRC_custom2, so with this order each byte
        // reaches exactly one engine.
        if (UsedAlgorithm == CRCalgorithm.CRC16_ISO_13239)
        {
            iso_13239.crcNext(ch);
            return;
        }

        if (bCcittIsUsed)
        {
            ccitt.ProceedOneByte(ch);
            return;
        }

        if (UsedAlgorithm == CRCalgorithm.CRC_custom2)
        {
            iso_13239.crcNext(ch);
            return;
        }


        // Direct MSB-first CRC: the byte is XORed into the top eight bits of the register and
        // eight shift-and-conditional-XOR steps follow, so no zero bits need appending at the end.
        int i;
        uint u16Data = ch;
        // For width 16 this is 0x8000, the bit whose loss on the left shift decides whether the
        // polynomial is applied.
        uint top_bit = crcBitmask(cm_width - 1);

        // Reflecting turns an LSB-first byte into MSB-first order; for example 0x01 becomes 0x80.
        if (cm_refin == true)
            u16Data = crcReflect(u16Data, 8);

        // For width 8 the shift is zero; for width 32 the byte lands in bits 24 to 31.
        cm_reg ^= u16Data << (cm_width - 8);

        for (i = 0; i < 8; ++i)
        {
            if ((cm_reg & top_bit) != 0)
                cm_reg = (cm_reg << 1) ^ cm_poly;
            else
                cm_reg <<= 1;
            // Drops the bit shifted past the width; for width 32 the mask is all ones and changes
            // nothing.
            cm_reg &= crcWideMask();
        }
    }

    /// <summary>
    /// Gets the calculated CRC value
    /// </summary>
    public UInt32 crc
    {
        get
        {
            UInt32 rt = 0;


            // Returns before the flag test, so the ISO result is never mixed with the other paths.
            if (UsedAlgorithm == CRCalgorithm.CRC16_ISO_13239)
            {
                return iso_13239.crc;
            }


            if (bCcittIsUsed)
            {
                rt = ccitt.crc;
            }
            else
            {
                // The final register is reflected across its full width before xorout is applied;
                // CRC32, for instance, reverses all 32 bits and then inverts them with 0xFFFFFFFF.
                if (cm_refout == true)
                    rt = cm_xorout ^ crcReflect(cm_reg, cm_width);
                else
                    rt = cm_xorout ^ cm_reg;
            }

            // For CRC_custom2 the value computed above from the unused direct fields is replaced
            // by the helper's result.
            if (UsedAlgorithm == CRCalgorithm.CRC_custom2)
            {
                rt = iso_13239.crc;
            }

            return rt;
        }
    }


    /// <summary>
    /// Builds a mask of the low cm_width bits without shifting by the full width: for width 16,
    /// (0x8000 - 1) &lt;&lt; 1 | 1 gives 0xFFFF, and for 32 it gives 0xFFFFFFFF, where 1u &lt;&lt;
    /// 32 would give 1.
    /// </summary>
    private uint crcWideMask()
    {
        return (((UInt32)1) << (cm_width - 1)) - 1 << 1 | 1;
    }


    /// <summary>
    /// Reverses the low b bits of v and leaves higher bits unchanged, reading t from the bottom
    /// while writing v from the top; crcReflect(0x3, 4) returns 0xC.
    /// </summary>
    private UInt32 crcReflect(UInt32 v, int b)
    {
        int i;
        UInt32 t = v;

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

    /// <summary>
    /// Calculates CRC for the file with the given path.
    /// </summary>
    /// <param name="FileName">Full path to the file</param>
    /// <returns>Calculated CRC</returns>
    public uint GetFileCrc(string FileName)
    {
        uint res;
        // FileMode.Open requires the file to exist; the register continues from any bytes fed
        // earlier, so call Init first to get a fresh checksum.
        FileStream f = new FileStream(FileName, FileMode.Open, FileAccess.Read);
        BinaryReader binReader = new BinaryReader(f);
        res = GetStreamCrc(binReader);
        f.Close();
        binReader.Close();

        return res;
    }

    public uint GetStreamCrc(System.IO.BinaryReader binaryReader)
    {
        try
        {
            // BinaryReader.ReadByte throws EndOfStreamException at the end of the data, and
            // catching it ends the loop and yields the result; other exceptions propagate.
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
    /// Stream.ReadByte returns -1 at the end and 0 to 255 otherwise, so the cast to byte loses
    /// nothing; an empty stream returns the CRC of the configured start state.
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
