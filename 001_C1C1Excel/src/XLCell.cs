/*
 * Holds a sheet's cell model and converts it to and from BIFF8 records. XLCell.Read decodes one
 * cell record, turns its XF index into a style from the book's _styles list and stores the value
 * in the sheet. Numbers whose style is a date become DateTime. WriteRecord does the reverse for
 * one cell, choosing the record type from the value's type. XLRowCollection grows on demand when
 * indexed and reads and writes ROW records. XLHyperlink parses an HLINK record into one link
 * string.
 */
namespace C1.C1Excel
{
    using System;
    using System.Collections;
    using System.Text;

    // A cell of a sheet: its value (string, number, DateTime, bool or null) and style.
    public class XLCell
    {
        object _value;
        XLStyle _style;
        string _hyperlink;
        /// <summary>
        /// The XF index that WriteRecord writes; it is not taken from Style there, so it must be
        /// set before saving.
        /// </summary>
        internal int _ixfe;

        public object Value
        {
            get { return _value; }
            set { _value = value; }
        }

        // A date needs a style whose Format shows a date, since the file keeps it as a number.
        public XLStyle Style
        {
            get { return _style; }
            set { _style = value; }
        }

        // Link target read from the file.
        public string Hyperlink
        {
            get { return _hyperlink; }
            internal set { _hyperlink = value; }
        }

        internal XLCell Clone()
        {
            // Shallow copy: the clone shares the same Style object and value.
            return (XLCell)MemberwiseClone();
        }

        // Reads a cell record (BLANK, MULBLANK, NUMBER, RK, MULRK, LABEL, LABELSST, BOOLERR, FORMULA).
        internal static void Read(XLSheet sheet, BiffReader br)
        {
            BiffCode code = br.Code;
            int row = br.ReadUInt16();
            int col = br.ReadUInt16();
            if (code == BiffCode.MULBLANK)
            {
                // MULBLANK holds the row, the first col, one 2-byte XF per cell and a 2-byte last
                // col, so it has (Size - 6) / 2 cells; for example, Size 12 gives 3 blank cells
                // starting at col.
                for (int i = 0; i < (br.Size - 6) / 2; i++)
                    Set(sheet, row, col + i, br.ReadIXFE(), null);
                return;
            }
            if (code == BiffCode.MULRK)
            {
                // Each MULRK entry is a 2-byte XF plus a 4-byte RK value, so Size 18 gives (18 -
                // 6) / 6 = 2 cells.
                for (int i = 0; i < (br.Size - 6) / 6; i++)
                    Set(sheet, row, col + i, br.ReadIXFE(), RkValue(br.ReadInt32()));
                return;
            }

            int ixfe = br.ReadIXFE();
            object value = null;
            switch (code)
            {
                case BiffCode.NUMBER:
                    value = br.ReadDouble();
                    break;
                case BiffCode.RK:
                    value = RkValue(br.ReadInt32());
                    break;
                case BiffCode.LABEL:
                    value = br.ReadString();
                    break;
                case BiffCode.LABELSST:
                    // LABELSST holds an index into the book's shared string list, which must
                    // already be loaded.
                    value = sheet.Book._sst[br.ReadInt32()];
                    break;
                case BiffCode.BOOLERR:
                    value = BoolErr(br.ReadByte(), br.ReadByte() != 0);
                    break;
                case BiffCode.FORMULA:
                    byte[] result = br.ReadBytes(8);
                    // Bytes 6 and 7 both 0xFF mark a result that is not a number. Its kind is in
                    // byte 0: 1 is a bool, 2 an error, 3 an empty string, and anything else a
                    // string.
                    if (result[6] != 0xFF || result[7] != 0xFF)
                        value = BitConverter.ToDouble(result, 0);
                    else if (result[0] == 1 || result[0] == 2)
                        value = BoolErr(result[2], result[0] == 2);
                    else if (result[0] == 3)
                        value = "";
                    else
                    {
                        // A string result is held by the STRING record that follows.
                        do
                            br.Read();
                        while (br.Code == BiffCode.SHRFMLA || br.Code == BiffCode.ARRAY || br.Code == BiffCode.TABLE);
                        // The loop has already read past the formula record, so the reader now
                        // holds the next record; the value is taken only when that record is a
                        // STRING.
                        if (br.Code == BiffCode.STRING)
                            value = br.ReadString();
                    }
                    break;
            }
            Set(sheet, row, col, ixfe, value);
        }

        static void Set(XLSheet sheet, int row, int col, int ixfe, object value)
        {
            XLCell cell = sheet[row, col];
            ArrayList styles = sheet.Book._styles;
            // An XF index past the end of the style list leaves the cell without a style and does
            // not throw.
            cell._style = ixfe < styles.Count ? (XLStyle)styles[ixfe] : null;
            // A double whose style is a date becomes DateTime through FromOADate; with any other
            // style it stays a double.
            if (value is double && cell._style != null && cell._style.IsDate)
                value = DateTime.FromOADate((double)value);
            cell._value = value;
        }

        static double RkValue(int rk)
        {
            // With bit 1 set, the upper 30 bits are a signed integer; with it clear, they are the
            // top 30 bits of a double whose low 34 bits are zero. Bit 0 then divides by 100.
            // Example: 0x193 is 100 shifted left by 2 with both bits set, giving 1.0.
            double value = (rk & 0x02) != 0 ? (double)(rk >> 2) : BitConverter.Int64BitsToDouble((long)(rk & ~0x03) << 32);
            return (rk & 0x01) != 0 ? value / 100 : value;
        }

        static object BoolErr(byte value, bool error)
        {
            if (!error)
                return value != 0;
            // Error codes map to their display text; any code not listed reads as #N/A.
            switch (value)
            {
                case 0x00: return "#NULL!";
                case 0x07: return "#DIV/0!";
                case 0x0F: return "#VALUE!";
                case 0x17: return "#REF!";
                case 0x1D: return "#NAME?";
                case 0x24: return "#NUM!";
                default: return "#N/A";
            }
        }

        // Writes the record of one cell; returns the number of columns written.
        internal static int WriteRecord(XLSheet sheet, BiffWriter wr, int row, int col)
        {
            XLCell cell = sheet.GetCell(row, col);
            // A cell with neither a value nor a style writes nothing, yet still counts as one
            // column.
            if (cell == null || (cell._value == null && cell._style == null))
                return 1;

            object value = cell._value;
            TypeCode type = value == null ? TypeCode.Empty : Type.GetTypeCode(value.GetType());
            if (value == null)
                Start(wr, BiffCode.BLANK, row, col, cell._ixfe);
            else if (type == TypeCode.Boolean)
            {
                Start(wr, BiffCode.BOOLERR, row, col, cell._ixfe);
                wr.Write((byte)((bool)value ? 1 : 0));
                wr.Write((byte)0);
            }
            else if (type == TypeCode.DateTime || (type >= TypeCode.SByte && type <= TypeCode.Decimal))
            {
                // A DateTime is stored as its OLE Automation day number, and any numeric type from
                // SByte to Decimal as a double; both go in a NUMBER record.
                Start(wr, BiffCode.NUMBER, row, col, cell._ixfe);
                wr.WriteDouble(type == TypeCode.DateTime ? ((DateTime)value).ToOADate() : Convert.ToDouble(value));
            }
            else if (C1XLBook.SAVESST && value is string && ((string)value).Length > 0)
            {
                // Only non-empty strings use the shared list; the string must already be in _sst,
                // because its IndexOf result is what gets written.
                Start(wr, BiffCode.LABELSST, row, col, cell._ixfe);
                wr.Write(sheet.Book._sst.IndexOf(value));
            }
            else
            {
                // Empty strings and any other type go inline as LABEL text, through ToString.
                Start(wr, BiffCode.LABEL, row, col, cell._ixfe);
                wr.Write(value.ToString());
            }
            wr.Close();
            return 1;
        }

        static void Start(BiffWriter wr, BiffCode code, int row, int col, int ixfe)
        {
            wr.Open(code);
            wr.Write((ushort)row);
            wr.Write((ushort)col);
            wr.Write((ushort)ixfe);
        }
    }

    public class XLRowCollection : IEnumerable
    {
        XLSheet _sheet;
        ArrayList _list = new ArrayList();
        int _frozen;

        internal XLRowCollection(XLSheet sheet)
        {
            _sheet = sheet;
        }

        public int Count
        {
            get { return _list.Count; }
        }

        // Gets a row; rows up to it are added as needed.
        public XLRow this[int index]
        {
            get
            {
                // Indexing past the end appends empty rows up to index, so reading row 10 of an
                // empty collection leaves 11 rows.
                while (Count <= index)
                    Add();
                return (XLRow)_list[index];
            }
        }

        // Number of rows frozen at the top of the sheet.
        public int Frozen
        {
            get { return _frozen; }
            // Negative values are stored as 0.
            set { _frozen = Math.Max(0, value); }
        }

        public XLRow Add()
        {
            XLRow row = new XLRow();
            row._sheet = _sheet;
            _list.Add(row);
            return row;
        }

        public IEnumerator GetEnumerator()
        {
            return _list.GetEnumerator();
        }

        internal XLRowCollection Clone(XLSheet sheet)
        {
            XLRowCollection rows = new XLRowCollection(sheet);
            rows._frozen = _frozen;
            foreach (XLRow row in _list)
            {
                // Each row is cloned through XLRow.Clone and pointed at the new sheet.
                XLRow copy = row.Clone();
                copy._sheet = sheet;
                rows._list.Add(copy);
            }
            return rows;
        }

        // Reads a ROW record.
        internal void Load(BiffReader br)
        {
            // ROW layout as read here: row, first col, last col + 1, height, two skipped words,
            // flags, then the XF in the low 12 bits.
            int index = br.ReadUInt16();
            br.ReadUInt16();
            br.ReadUInt16();
            int height = br.ReadUInt16();
            br.ReadUInt16();
            br.ReadUInt16();
            int flags = br.ReadUInt16();
            int ixfe = br.ReadUInt16() & 0x0FFF;

            XLRow row = this[index];
            // The height is kept only when flag 0x40 is set, with bit 15 masked off; 0x20 marks a
            // hidden row and 0x80 a row with its own style.
            if ((flags & 0x40) != 0)
                row._height = height & 0x7FFF;
            row._hidden = (flags & 0x20) != 0;
            if ((flags & 0x80) != 0)
                row._style = _sheet.Book._styles[ixfe] as XLStyle;
        }

        // Writes a ROW record for each row that has cells or settings of its own.
        internal void Save(BiffWriter bw)
        {
            for (int i = 0; i < Count; i++)
            {
                XLRow row = (XLRow)_list[i];
                int first = -1, last = -1;
                // Finds the first and last non-null cell slots; for example, cells at 2 and 5 give
                // first 2 and a written end of 6.
                for (int j = 0; row._cells != null && j < row._cells.Count; j++)
                {
                    if (row._cells[j] == null)
                        continue;
                    if (first < 0)
                        first = j;
                    last = j;
                }
                // A row with no cells, a default (negative) height, no hidden flag and no style
                // gets no record.
                if (first < 0 && row._height < 0 && !row._hidden && row._style == null)
                    continue;

                int flags = 0x0100;
                if (row._hidden)
                    flags |= 0x20;
                if (row._height >= 0)
                    flags |= 0x40;
                if (row._style != null)
                    flags |= 0x80;
                bw.Open(BiffCode.ROWINFO);
                bw.Write((ushort)i);
                // A row with settings but no cells writes 0 for both column bounds, since first
                // and last stay -1.
                bw.Write((ushort)Math.Max(first, 0));
                bw.Write((ushort)(last + 1));
                // A row without its own height writes the sheet's default height.
                bw.Write((ushort)(row._height >= 0 ? row._height : _sheet._defRowHeight));
                bw.Write((ushort)0);
                bw.Write((ushort)0);
                bw.Write((ushort)flags);
                // XF 15 is written for a row without a style of its own; a styled row writes its
                // _ixfe.
                bw.Write((ushort)(row._style != null ? row._ixfe : 15));
                bw.Close();
            }
        }
    }

    // A block of cells, such as a merged range.
    public class XLCellRange
    {
        int _rowFrom, _rowTo, _colFrom, _colTo;

        public XLCellRange(int rowFrom, int rowTo, int colFrom, int colTo)
        {
            _rowFrom = rowFrom;
            _rowTo = rowTo;
            _colFrom = colFrom;
            _colTo = colTo;
        }

        public int RowFrom { get { return _rowFrom; } }
        public int RowTo { get { return _rowTo; } }
        public int ColumnFrom { get { return _colFrom; } }
        public int ColumnTo { get { return _colTo; } }
    }

    public class XLCellRangeCollection : IEnumerable
    {
        ArrayList _list = new ArrayList();

        internal XLCellRangeCollection(XLSheet sheet)
        {
        }

        public int Count
        {
            get { return _list.Count; }
        }

        public XLCellRange this[int index]
        {
            get { return (XLCellRange)_list[index]; }
        }

        public void Add(XLCellRange range)
        {
            _list.Add(range);
        }

        public IEnumerator GetEnumerator()
        {
            return _list.GetEnumerator();
        }

        internal XLCellRangeCollection Clone(XLSheet sheet)
        {
            XLCellRangeCollection ranges = new XLCellRangeCollection(sheet);
            // The clone shares the same XLCellRange objects, which have no setters.
            ranges._list.AddRange(_list);
            return ranges;
        }
    }

    // HLINK record: a link on a block of cells. _link holds the URL or file path, with "#" and the place in the
    // document where there is one.
    internal class XLHyperlink
    {
        static readonly Guid UrlMoniker = new Guid("79EAC9E0-BAF9-11CE-8C82-00AA004BA90B");
        static readonly Guid FileMoniker = new Guid("00000303-0000-0000-C000-000000000046");

        internal int _rowFirst, _rowLast, _colFirst, _colLast;
        internal string _link;

        internal XLHyperlink(BiffReader br)
        {
            _rowFirst = br.ReadUInt16();
            _rowLast = br.ReadUInt16();
            _colFirst = br.ReadUInt16();
            _colLast = br.ReadUInt16();
            br.ReadBytes(16 + 4);       // class id, version
            int flags = br.ReadInt32();
            if ((flags & 0x10) != 0)    // display name
                ReadLinkString(br);
            if ((flags & 0x80) != 0)    // target frame
                ReadLinkString(br);
            string target = null;
            // Flags 0x100 and 0x01 together mean the target is a length-prefixed UTF-16 string;
            // 0x01 alone means a moniker GUID says how the target is stored.
            if ((flags & 0x101) == 0x101)
                target = ReadLinkString(br);
            else if ((flags & 0x01) != 0)
            {
                Guid moniker = new Guid(br.ReadBytes(16));
                // URL moniker: a byte count, then UTF-16 text with its trailing nulls trimmed.
                if (moniker == UrlMoniker)
                    target = Encoding.Unicode.GetString(br.ReadBytes(br.ReadInt32())).TrimEnd('\0');
                else if (moniker == FileMoniker)
                {
                    // File moniker: a count of parent-folder steps, then an 8-bit path in the
                    // system default encoding; a later UTF-16 path, when its block size is
                    // positive, replaces it.
                    int up = br.ReadUInt16();
                    target = Encoding.Default.GetString(br.ReadBytes(br.ReadInt32())).TrimEnd('\0');
                    br.ReadBytes(2 + 2 + 20);
                    if (br.ReadInt32() > 0)
                    {
                        int bytes = br.ReadInt32();
                        br.ReadUInt16();
                        target = Encoding.Unicode.GetString(br.ReadBytes(bytes));
                    }
                    // Each step adds a parent prefix: 2 steps and a.xls give ..\..\a.xls.
                    for (int i = 0; i < up; i++)
                        target = @"..\" + target;
                }
            }
            // When no target was read, null plus the text gives just "#" and the location, for
            // example #Sheet2!A1.
            if ((flags & 0x08) != 0)    // place in the document
                target += "#" + ReadLinkString(br);
            _link = target;
        }

        static string ReadLinkString(BiffReader br)
        {
            // The count is in UTF-16 chars, so twice as many bytes are read, and trailing nulls
            // are trimmed.
            int count = br.ReadInt32();
            return Encoding.Unicode.GetString(br.ReadBytes(count * 2)).TrimEnd('\0');
        }
    }
}
