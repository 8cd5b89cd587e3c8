/*
 * Reads and writes the record stream of a BIFF8 workbook. BiffReader pulls one record at a time
 * from a seekable stream and joins any CONTINUE records that follow onto its payload. Typed reads
 * then walk that joined buffer through one shared position, and the record classes parse from it
 * in their constructors. BiffWriter builds one record in memory between Open and Close, cutting it
 * into CONTINUE pieces of at most MAXBIFFLEN bytes as values are added, and only Close sends it to
 * the stream. OpaqueRecordList keeps unparsed records so they can be written back in the same
 * order.
 */
namespace C1.C1Excel
{
    using System;
    using System.Collections;
    using System.IO;
    using System.Text;

    // Record ids of the BIFF8 file format.
    internal enum BiffCode : ushort
    {
        FORMULA = 0x0006, EOF = 0x000A, HEADER = 0x0014, FOOTER = 0x0015, EXTERNSHEET = 0x0017, NAME = 0x0018,
        PROTECT = 0x0012, VERTICALPAGEBREAK = 0x001A, HORIZONTALPAGEBREAK = 0x001B, NOTE = 0x001C, EXTERNNAME = 0x0023,
        LEFTMARGIN = 0x0026, RIGHTMARGIN = 0x0027, TOPMARGIN = 0x0028, BOTTOMMARGIN = 0x0029, PRINTHEADERS = 0x002A,
        PRINTGRIDLINES = 0x002B, FONT = 0x0031, CONTINUE = 0x003C, WINDOW1 = 0x003D, PANE = 0x0041, DEFCOLWIDTH = 0x0055,
        XCT = 0x0059, CRN = 0x005A, WRITEACCESS = 0x005C, OBJ = 0x005D, OBJECTPROTECT = 0x0063, COLINFO = 0x007D,
        WSBOOL = 0x0081, HCENTER = 0x0083, VCENTER = 0x0084, BOUNDSHEET = 0x0085, STANDARDWIDTH = 0x0099,
        FILTERMODE = 0x009B, AUTOFILTERINFO = 0x009D, AUTOFILTER = 0x009E, SETUP = 0x00A1, MULRK = 0x00BD,
        MULBLANK = 0x00BE, SCENPROTECT = 0x00DD, XF = 0x00E0, MERGEDCELLS = 0x00E5, MSODRAWINGGROUP = 0x00EB,
        MSODRAWING = 0x00EC, MSODRAWINGSELECTION = 0x00ED, SST = 0x00FC, LABELSST = 0x00FD, SUPBOOK = 0x01AE,
        CONDFMT = 0x01B0, CF = 0x01B1, TXO = 0x01B6, HLINK = 0x01B8, DIMENSIONS = 0x0200, BLANK = 0x0201, NUMBER = 0x0203,
        LABEL = 0x0204, BOOLERR = 0x0205, STRING = 0x0207, ROWINFO = 0x0208, ARRAY = 0x0221, DEFROWHEIGHT = 0x0225,
        TABLE = 0x0236, WINDOW2 = 0x023E, RK = 0x027E, STYLE = 0x0293, FORMAT = 0x041E, SHRFMLA = 0x04BC,
        QUICKTIP = 0x0800, BOF = 0x0809,
    }

    // Substream types of the BOF record.
    internal enum StreamType : ushort
    {
        GLOBALS = 0x0005,
        SHEET = 0x0010,
    }

    // Reads one record at a time, with the CONTINUE records that follow it joined to its payload.
    internal class BiffReader
    {
        Stream _stream;
        BiffCode _code;
        byte[] _data = new byte[0];
        ArrayList _segments = new ArrayList();  // payload of the record and of each CONTINUE, as read
        ArrayList _segStarts = new ArrayList(); // offsets in _data where a CONTINUE payload starts
        /// <summary>
        /// Length of the first segment only; CONTINUE payloads are not counted, so size arithmetic
        /// in callers sees just the main record.
        /// </summary>
        int _size;
        /// <summary>
        /// Read position in _data, shared by every Read* method and reset to 0 by Read.
        /// </summary>
        int _pos;

        internal BiffReader(Stream stream)
        {
            _stream = stream;
        }

        internal BiffCode Code { get { return _code; } }
        internal int Size { get { return _size; } }
        internal int Position { get { return _pos; } set { _pos = value; } }
        internal ArrayList Segments { get { return _segments; } }

        // Reads the next record; the end of the stream reads as EOF.
        internal void Read()
        {
            // Each call starts fresh and drops the previous record's segments and position, so
            // anything that must outlive this call has to copy them first (see
            // OpaqueRecordList.Read).
            _segments.Clear();
            _segStarts.Clear();
            _pos = 0;
            byte[] payload = ReadRecord(out _code);
            // A stream that ends before a full 4-byte header yields null, which reads as an empty
            // EOF record so callers' record loops stop.
            if (payload == null)
            {
                _code = BiffCode.EOF;
                payload = new byte[0];
            }
            _size = payload.Length;
            _segments.Add(payload);
            int total = payload.Length;
            // Looks ahead one record at a time and appends every CONTINUE found; the first record
            // that is not a CONTINUE, or the end, is put back by seeking to mark, so the stream
            // must be seekable. Example: an 8224-byte record and a 100-byte CONTINUE give _data of
            // 8324 bytes, _segStarts [8224] and Size 8224.
            while (true)
            {
                long mark = _stream.Position;
                BiffCode next;
                byte[] more = ReadRecord(out next);
                if (more == null || next != BiffCode.CONTINUE)
                {
                    _stream.Position = mark;
                    break;
                }
                _segStarts.Add(total);
                _segments.Add(more);
                total += more.Length;
            }
            // Joins all segments into one buffer, so typed reads can run across a CONTINUE
            // boundary without meeting its header.
            _data = new byte[total];
            int at = 0;
            foreach (byte[] seg in _segments)
            {
                Buffer.BlockCopy(seg, 0, _data, at, seg.Length);
                at += seg.Length;
            }
        }

        byte[] ReadRecord(out BiffCode code)
        {
            code = BiffCode.EOF;
            byte[] header = new byte[4];
            if (_stream.Read(header, 0, 4) < 4)
                return null;
            // The header is the record id, then the payload length, two bytes each.
            code = (BiffCode)BitConverter.ToUInt16(header, 0);
            int length = BitConverter.ToUInt16(header, 2);
            byte[] payload = new byte[length];
            int read = _stream.Read(payload, 0, length);
            // A payload cut short by the end of the stream is kept at the length actually read.
            if (read < length)
                Array.Resize(ref payload, read);
            return payload;
        }

        /// <summary>
        /// Typed reads take bytes from the joined _data at Position and move it on; reading past
        /// the end of _data throws and does not fetch another record.
        /// </summary>
        internal byte[] ReadBytes(int count)
        {
            byte[] bytes = new byte[count];
            Buffer.BlockCopy(_data, _pos, bytes, 0, count);
            _pos += count;
            return bytes;
        }

        internal byte ReadByte()
        {
            return _data[_pos++];
        }

        internal short ReadInt16()
        {
            short value = BitConverter.ToInt16(_data, _pos);
            _pos += 2;
            return value;
        }

        internal ushort ReadUInt16()
        {
            // Reinterprets the signed value's bits, so 0xFFFF reads as 65535.
            return (ushort)ReadInt16();
        }

        internal int ReadInt32()
        {
            int value = BitConverter.ToInt32(_data, _pos);
            _pos += 4;
            return value;
        }

        internal uint ReadUInt32()
        {
            return (uint)ReadInt32();
        }

        internal double ReadDouble()
        {
            double value = BitConverter.ToDouble(_data, _pos);
            _pos += 8;
            return value;
        }

        // Index of an XF record (2 bytes).
        internal int ReadIXFE()
        {
            return ReadUInt16();
        }

        internal string ReadString()
        {
            return ReadString(false);
        }

        // Reads a BIFF8 unicode string: count (16-bit, or 8-bit when shortCount is true), flags, [runs], [ext], chars,
        // [rich text runs], [phonetic data]. Where the chars run into a CONTINUE, that part starts with a new flag byte.
        internal string ReadString(bool shortCount)
        {
            int start = _pos;
            // Header: a char count, then a flag byte. Bit 0x01 means two bytes per char, 0x08
            // means a 2-byte count of rich text runs follows, and 0x04 means a 4-byte size of
            // phonetic data follows.
            int cch = shortCount ? ReadByte() : ReadUInt16();
            byte flags = ReadByte();
            int runs = (flags & 0x08) != 0 ? ReadUInt16() : 0;
            int ext = (flags & 0x04) != 0 ? ReadInt32() : 0;
            bool wide = (flags & 0x01) != 0;
            StringBuilder sb = new StringBuilder(cch);
            for (int i = 0; i < cch; i++)
            {
                // When a char would start exactly where a CONTINUE payload began, that payload
                // opens with its own flag byte, which sets the char width for the rest of the
                // string.
                if (_pos > start && _segStarts.Contains(_pos))
                    wide = (ReadByte() & 0x01) != 0;
                // A one-byte char maps to the code point of the same value.
                sb.Append(wide ? (char)ReadUInt16() : (char)ReadByte());
            }
            // Skips the rich text runs (4 bytes each) and the phonetic block after the chars; for
            // example, two runs and no phonetic data move Position 8 bytes further.
            _pos += runs * 4 + ext;
            return sb.ToString();
        }
    }

    // Writes records; each record goes to the stream when it is closed. A payload longer than MAXBIFFLEN goes on in
    // CONTINUE records; a string is never split in its header, and its chars go on after a new flag byte.
    internal class BiffWriter
    {
        Stream _stream;
        BiffCode _code;
        /// <summary>
        /// Holds the record being built, from Open until Close.
        /// </summary>
        MemoryStream _buf = new MemoryStream();
        /// <summary>
        /// Offsets in _buf where each CONTINUE piece begins; _segStart is the start of the current
        /// piece.
        /// </summary>
        ArrayList _segStarts = new ArrayList();
        int _segStart;

        internal BiffWriter(Stream stream)
        {
            _stream = stream;
        }

        internal void Open(BiffCode code)
        {
            _code = code;
            // Open discards whatever was written since the last Open, so records cannot be nested.
            _buf.SetLength(0);
            _segStarts.Clear();
            _segStart = 0;
        }

        internal void Close()
        {
            byte[] data = _buf.ToArray();
            // The end of the data is added as the last cut, so each pair of cuts gives one record:
            // the first carries _code and the rest CONTINUE. Example: cuts [8224] on 8300 bytes
            // write an 8224-byte record, then a 76-byte CONTINUE.
            _segStarts.Add(data.Length);
            int from = 0;
            BiffCode code = _code;
            foreach (int to in _segStarts)
            {
                WriteRecord(code, data, from, to - from);
                code = BiffCode.CONTINUE;
                from = to;
            }
        }

        // Writes a record that was read, with its CONTINUE records, unchanged.
        internal void WriteRecord(BiffCode code, ArrayList segments)
        {
            // Segments go out exactly as read, keeping their original split points.
            foreach (byte[] seg in segments)
            {
                WriteRecord(code, seg, 0, seg.Length);
                code = BiffCode.CONTINUE;
            }
        }

        void WriteRecord(BiffCode code, byte[] data, int offset, int length)
        {
            _stream.Write(BitConverter.GetBytes((ushort)code), 0, 2);
            _stream.Write(BitConverter.GetBytes((ushort)length), 0, 2);
            _stream.Write(data, offset, length);
        }

        // Starts a CONTINUE when the next count bytes don't fit in the current segment.
        void Room(int count)
        {
            // Counts only the bytes of the current piece; starting a new piece before the write
            // keeps a multi-byte value from being split across records.
            if (_buf.Length - _segStart + count > C1XLBook.MAXBIFFLEN)
                NewSegment();
        }

        void NewSegment()
        {
            _segStart = (int)_buf.Length;
            _segStarts.Add(_segStart);
        }

        void Put(byte[] bytes)
        {
            Room(bytes.Length);
            _buf.Write(bytes, 0, bytes.Length);
        }

        internal void Write(byte value) { Room(1); _buf.WriteByte(value); }
        internal void Write(short value) { Put(BitConverter.GetBytes(value)); }
        internal void Write(ushort value) { Put(BitConverter.GetBytes(value)); }
        internal void Write(int value) { Put(BitConverter.GetBytes(value)); }
        internal void Write(uint value) { Put(BitConverter.GetBytes(value)); }
        internal void WriteDouble(double value) { Put(BitConverter.GetBytes(value)); }
        internal void WriteBytes(byte[] value) { Put(value); }

        // Writes a string with a 16-bit count; chars go as single bytes when all are below 0x100.
        internal void Write(string value)
        {
            bool wide = IsWide(value);
            // Reserves room for the count, the flag and the first char together, so a string never
            // begins at the end of a piece with its header cut off.
            Room(3 + (value.Length > 0 ? (wide ? 2 : 1) : 0));
            Write((ushort)value.Length);
            Write((byte)(wide ? 1 : 0));
            foreach (char c in value)
            {
                // Checked for each char: when the next char does not fit, a new piece starts with
                // a flag byte written straight to the buffer, which is what BiffReader.ReadString
                // expects at a CONTINUE start.
                if (_buf.Length - _segStart + (wide ? 2 : 1) > C1XLBook.MAXBIFFLEN)
                {
                    NewSegment();
                    _buf.WriteByte((byte)(wide ? 1 : 0));
                }
                WriteChar(c, wide);
            }
        }

        // Writes a string with an 8-bit count.
        internal void WriteShortString(string value)
        {
            bool wide = IsWide(value);
            Write((byte)value.Length);
            Write((byte)(wide ? 1 : 0));
            foreach (char c in value)
                WriteChar(c, wide);
        }

        void WriteChar(char c, bool wide)
        {
            // Low byte first. In narrow mode only the low byte is written, and it holds the whole
            // char, since IsWide found none at 0x100 or above.
            _buf.WriteByte((byte)c);
            if (wide)
                _buf.WriteByte((byte)(c >> 8));
        }

        static bool IsWide(string value)
        {
            foreach (char c in value)
                if (c >= 0x100)
                    return true;
            return false;
        }
    }

    // BOF record: the start of a substream.
    internal class BiffRecordBOF
    {
        /// <summary>
        /// Defaults to 0x0600, the value IsExcel97 checks for; a record that was read overwrites
        /// it.
        /// </summary>
        ushort _version = 0x0600;
        StreamType _type;

        internal BiffRecordBOF(BiffReader rdr)
        {
            _version = rdr.ReadUInt16();
            _type = (StreamType)rdr.ReadUInt16();
        }

        internal BiffRecordBOF(StreamType type)
        {
            _type = type;
        }

        internal StreamType StreamType { get { return _type; } }
        internal bool IsExcel97 { get { return _version == 0x0600; } }

        internal void Save(BiffWriter wr)
        {
            wr.Open(BiffCode.BOF);
            wr.Write(_version);
            wr.Write((ushort)_type);
            wr.Write((ushort)0x0DBB); // build
            wr.Write((ushort)0x07CC); // year
            wr.Write((uint)0);        // file history
            wr.Write((uint)0x0006);   // lowest version that can read the file
            wr.Close();
        }
    }

    // STYLE record: names an XF as a built-in or user-defined style.
    internal class BiffRecordStyle
    {
        ushort _ixfe;    // bit 15: built-in
        byte _builtIn;
        byte _level;
        string _name;

        internal BiffRecordStyle(BiffReader rdr)
        {
            _ixfe = rdr.ReadUInt16();
            // Built-in styles carry an id byte and a level byte; user styles carry a name instead,
            // and Save takes the same branch.
            if ((_ixfe & 0x8000) != 0)
            {
                _builtIn = rdr.ReadByte();
                _level = rdr.ReadByte();
            }
            else
                _name = rdr.ReadString();
        }

        /// <summary>
        /// No name is set here, so the ixfe given needs bit 15 set for Save to take the built-in
        /// branch.
        /// </summary>
        internal BiffRecordStyle(uint ixfe, int builtIn, int level)
        {
            _ixfe = (ushort)ixfe;
            _builtIn = (byte)builtIn;
            _level = (byte)level;
        }

        internal void Save(BiffWriter wr)
        {
            wr.Open(BiffCode.STYLE);
            wr.Write(_ixfe);
            if ((_ixfe & 0x8000) != 0)
            {
                wr.Write(_builtIn);
                wr.Write(_level);
            }
            else
                wr.Write(_name);
            wr.Close();
        }
    }

    // Records that are kept as read and written back unchanged, in order.
    internal class OpaqueRecordList
    {
        ArrayList _codes = new ArrayList();
        ArrayList _records = new ArrayList();

        internal void Read(BiffReader rdr)
        {
            _codes.Add(rdr.Code);
            // The segment list is copied because BiffReader clears its own list on the next Read;
            // the byte arrays themselves are shared.
            _records.Add(new ArrayList(rdr.Segments));
        }

        internal void Save(BiffWriter wr)
        {
            for (int i = 0; i < _codes.Count; i++)
                wr.WriteRecord((BiffCode)_codes[i], (ArrayList)_records[i]);
        }

        internal object Clone()
        {
            OpaqueRecordList list = new OpaqueRecordList();
            list._codes.AddRange(_codes);
            // The clone gets its own lists, holding the same per-record segment lists.
            list._records.AddRange(_records);
            return list;
        }
    }
}
