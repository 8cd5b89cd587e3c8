/*
 * Holds a sheet's print options and maps them to BIFF8 print records. Read takes one record at a
 * time and keeps the margins, the flags, the header and footer text, the WSBOOL word and the raw
 * SETUP payload. Write emits them again, so page setup read from a file goes back out byte for
 * byte. A new object starts with the field defaults and a 34-byte SETUP payload built in the
 * constructor.
 */
namespace C1.C1Excel
{
    using System;

    // How a sheet is printed: headings and grid lines; the margins, header and footer, centering and page setup
    // (paper, orientation, scale) read from a file are written back unchanged.
    public class XLPrintSettings
    {
        bool _printHeaders, _printGridlines, _centerHorizontal, _centerVertical;
        double _marginLeft = 0.75, _marginRight = 0.75, _marginTop = 1, _marginBottom = 1;
        string _header, _footer;
        ushort _wsBool = 0x04C1;
        byte[] _setup;   // SETUP record payload

        public XLPrintSettings()
        {
            _setup = new byte[34];
            Array.Copy(BitConverter.GetBytes((ushort)9), 0, _setup, 0, 2);      // A4
            Array.Copy(BitConverter.GetBytes((ushort)100), 0, _setup, 2, 2);    // scale
            Array.Copy(BitConverter.GetBytes((ushort)1), 0, _setup, 4, 2);      // first page number
            Array.Copy(BitConverter.GetBytes((ushort)1), 0, _setup, 6, 2);      // fit to width
            Array.Copy(BitConverter.GetBytes((ushort)1), 0, _setup, 8, 2);      // fit to height
            Array.Copy(BitConverter.GetBytes((ushort)0x02), 0, _setup, 10, 2);  // portrait
            Array.Copy(BitConverter.GetBytes(0.5), 0, _setup, 16, 8);           // header margin
            Array.Copy(BitConverter.GetBytes(0.5), 0, _setup, 24, 8);           // footer margin
            Array.Copy(BitConverter.GetBytes((ushort)1), 0, _setup, 32, 2);     // copies
        }

        public bool PrintHeaders { get { return _printHeaders; } set { _printHeaders = value; } }
        public bool PrintGridlines { get { return _printGridlines; } set { _printGridlines = value; } }

        public XLPrintSettings Clone()
        {
            XLPrintSettings settings = (XLPrintSettings)MemberwiseClone();
            // MemberwiseClone would share the SETUP array, so it is copied; the other fields are
            // values or immutable strings.
            settings._setup = (byte[])_setup.Clone();
            return settings;
        }

        // Reads one of the print records.
        internal void Read(BiffReader br)
        {
            switch (br.Code)
            {
                case BiffCode.LEFTMARGIN: _marginLeft = br.ReadDouble(); break;
                case BiffCode.RIGHTMARGIN: _marginRight = br.ReadDouble(); break;
                case BiffCode.TOPMARGIN: _marginTop = br.ReadDouble(); break;
                case BiffCode.BOTTOMMARGIN: _marginBottom = br.ReadDouble(); break;
                case BiffCode.PRINTHEADERS: _printHeaders = br.ReadUInt16() != 0; break;
                case BiffCode.PRINTGRIDLINES: _printGridlines = br.ReadUInt16() != 0; break;
                case BiffCode.HCENTER: _centerHorizontal = br.ReadUInt16() != 0; break;
                case BiffCode.VCENTER: _centerVertical = br.ReadUInt16() != 0; break;
                case BiffCode.WSBOOL: _wsBool = br.ReadUInt16(); break;
                // An empty HEADER or FOOTER record means no text.
                case BiffCode.HEADER: _header = br.Size > 0 ? br.ReadString() : null; break;
                case BiffCode.FOOTER: _footer = br.Size > 0 ? br.ReadString() : null; break;
                case BiffCode.SETUP:
                    // A SETUP shorter than 34 bytes leaves the current payload in place; a longer
                    // one is cut to its first 34 bytes.
                    if (br.Size >= _setup.Length)
                        _setup = br.ReadBytes(_setup.Length);
                    break;
            }
        }

        // Writes the print records other than PRINTHEADERS and PRINTGRIDLINES, which the sheet writes.
        internal void Write(BiffWriter bw)
        {
            WriteRecord(bw, BiffCode.WSBOOL, _wsBool);
            // Header and footer records are left out when their text is null or empty.
            if (!string.IsNullOrEmpty(_header))
                WriteRecord(bw, BiffCode.HEADER, _header);
            if (!string.IsNullOrEmpty(_footer))
                WriteRecord(bw, BiffCode.FOOTER, _footer);
            WriteRecord(bw, BiffCode.HCENTER, (ushort)(_centerHorizontal ? 1 : 0));
            WriteRecord(bw, BiffCode.VCENTER, (ushort)(_centerVertical ? 1 : 0));
            WriteRecord(bw, BiffCode.LEFTMARGIN, _marginLeft);
            WriteRecord(bw, BiffCode.RIGHTMARGIN, _marginRight);
            WriteRecord(bw, BiffCode.TOPMARGIN, _marginTop);
            WriteRecord(bw, BiffCode.BOTTOMMARGIN, _marginBottom);
            // SETUP is written last, as the stored 34 bytes.
            bw.Open(BiffCode.SETUP);
            bw.WriteBytes(_setup);
            bw.Close();
        }

        static void WriteRecord(BiffWriter bw, BiffCode code, object value)
        {
            bw.Open(code);
            // A value that is neither a string nor a double must be a boxed ushort, since the
            // unboxing cast accepts no other type.
            if (value is string)
                bw.Write((string)value);
            else if (value is double)
                bw.WriteDouble((double)value);
            else
                bw.Write((ushort)value);
            bw.Close();
        }
    }
}
