/*
 * Keeps a cell, row or column style as a 20-byte XF payload, plus the font and number format it
 * refers to, and writes FONT and XF records. A style read from a file resolves its font and format
 * indexes against the book's tables. A style edited in code must go through UpdateBiff, which adds
 * its font and format to those tables and writes their indexes into the payload, before Save
 * copies that payload out as it stands. Equality and hashing look only at the payload, so they see
 * font and format changes only after UpdateBiff. XLFont converts between FONT records and
 * System.Drawing fonts, with sizes in twentieths of a point.
 */
namespace C1.C1Excel
{
    using System;
    using System.Collections;
    using System.Drawing;
    using System.Text;

    // The look of a cell, row or column: its font and number format (an XF record in the file).
    public class XLStyle
    {
        C1XLBook _book;
        XLFont _font;     // null: the book's default font
        string _format;   // null: General
        byte[] _xf;       // XF record payload; the font and format indexes are set by UpdateBiff

        /// <summary>
        /// Font 0, format 0 (General), type and protection word 1 (only bit 0 set), and no
        /// used-attribute flags.
        /// </summary>
        public XLStyle(C1XLBook book) : this(book, 0, 0, 1, 0)
        {
        }

        // A fixed XF: font and format index, type and protection word, used-attribute flags.
        internal XLStyle(C1XLBook book, int font, int format, int typeProt, int used)
        {
            _book = book;
            _xf = new byte[20];
            SetWord(0, font);
            SetWord(2, format);
            SetWord(4, typeProt);
            _xf[6] = 0x20;          // aligned to the bottom
            _xf[9] = (byte)used;
            SetWord(18, 0x20C0);    // automatic pattern colours
        }

        internal XLStyle(C1XLBook book, BiffReader rdr)
        {
            _book = book;
            _xf = rdr.ReadBytes(20);
            // An index past the end of the font table leaves _font null, so Font returns null and
            // the book's default font applies.
            int font = BitConverter.ToUInt16(_xf, 0);
            if (font < book._fonts.Count)
                _font = (XLFont)book._fonts[font];
            // Anything in the format table that isn't a string gives null, which is read as
            // General.
            _format = book._formats[BitConverter.ToInt16(_xf, 2)] as string;
        }

        public Font Font
        {
            get { return _font == null ? null : _font.Font; }
            // The colour passed here is ignored, so the new font keeps colour index 0x7FFF.
            set { _font = value == null ? null : new XLFont(value, Color.Black); }
        }

        // Number format, such as "0.00" or "yyyy-mm-dd".
        public string Format
        {
            get { return _format; }
            set { _format = value; }
        }

        public override bool Equals(object obj)
        {
            XLStyle style = obj as XLStyle;
            if (style == null)
                return false;
            // Two styles with different _font or _format objects still compare equal until
            // UpdateBiff has written different indexes.
            for (int i = 0; i < _xf.Length; i++)
                if (_xf[i] != style._xf[i])
                    return false;
            return true;
        }

        public override int GetHashCode()
        {
            // Hashes bytes 0 to 3, the font and format index words, which Equals also compares.
            return BitConverter.ToInt32(_xf, 0);
        }

        // Registers the font and format in the book's tables and puts their indexes into the XF of a cell style.
        internal void UpdateBiff()
        {
            ArrayList fonts = _book._fonts;
            int font = 0;
            if (_font != null)
            {
                font = -1;
                // Finds the first equal font. Index 4 is never matched, so a font equal to that
                // entry is appended again.
                for (int i = 0; i < fonts.Count && font < 0; i++)
                    if (i != 4 && _font.Equals(fonts[i]))
                        font = i;
                if (font < 0)
                {
                    fonts.Add(_font);
                    font = fonts.Count - 1;
                }
            }

            int format = 0;
            if (!string.IsNullOrEmpty(_format))
            {
                format = -1;
                // If two entries hold the same format string, the last one enumerated wins.
                foreach (DictionaryEntry entry in _book._formats)
                    if ((string)entry.Value == _format)
                        format = (short)entry.Key;
                if (format < 0)
                {
                    // A new format id is one past the largest key and at least 164. For example,
                    // keys {0, 14, 164, 165} give 166.
                    short id = 164;
                    foreach (short key in _book._formats.Keys)
                        if (key >= id)
                            id = (short)(key + 1);
                    _book._formats[id] = _format;
                    format = id;
                }
            }

            SetWord(0, font);
            SetWord(2, format);
            // Keeps only the low two bits of the word and clears all the rest.
            SetWord(4, BitConverter.ToUInt16(_xf, 4) & 0x0003); // cell XF, parent style 0
            // These only set the used-attribute bits. A style whose font or format goes back to
            // index 0 keeps the bit from an earlier call.
            if (font != 0)
                _xf[9] |= 0x08;
            if (format != 0)
                _xf[9] |= 0x04;
        }

        internal void Save(BiffWriter wr)
        {
            wr.Open(BiffCode.XF);
            wr.WriteBytes(_xf);
            wr.Close();
        }

        void SetWord(int offset, int value)
        {
            // Little-endian, so only the low 16 bits of value are stored.
            _xf[offset] = (byte)value;
            _xf[offset + 1] = (byte)(value >> 8);
        }

        // True when the format shows a date or time.
        internal bool IsDate
        {
            get
            {
                if (_format == null)
                    return false;
                StringBuilder sb = new StringBuilder();
                string fmt = _format;
                // Skips quoted text, the character after \, _ and *, and bracketed sections not
                // followed by h, m or s. So "[Red]0.00" and "0\"days\"" give no date, while
                // "[h]:mm" does. An unmatched quote or bracket skips only itself.
                for (int i = 0; i < fmt.Length; i++)
                {
                    char c = fmt[i];
                    if (c == '"')
                        i = Math.Max(fmt.IndexOf('"', i + 1), i);
                    else if (c == '\\' || c == '_' || c == '*')
                        i++;
                    else if (c == '[' && fmt.IndexOfAny("hHmMsS".ToCharArray(), i + 1) != i + 1)
                        i = Math.Max(fmt.IndexOf(']', i + 1), i);
                    else
                        sb.Append(char.ToLowerInvariant(c));
                }
                string s = sb.ToString();
                // The letters are already lowercased, so "General" and "D" also match.
                return s.IndexOf("general") < 0 && s.IndexOfAny("dmyhs".ToCharArray()) >= 0;
            }
        }

        // Replaces pattern in fmt, except inside quoted text.
        internal static string ReplaceUnquoted(string fmt, string pattern, string replacement)
        {
            StringBuilder sb = new StringBuilder();
            bool quoted = false;
            for (int i = 0; i < fmt.Length; )
            {
                // The quote flag flips before the match test, so a pattern is never replaced
                // inside "...". For example, fmt m "m" with pattern m and replacement M gives M
                // "m".
                if (fmt[i] == '"')
                    quoted = !quoted;
                if (!quoted && string.CompareOrdinal(fmt, i, pattern, 0, pattern.Length) == 0)
                {
                    sb.Append(replacement);
                    i += pattern.Length;
                }
                else
                    sb.Append(fmt[i++]);
            }
            return sb.ToString();
        }
    }

    // A font of the book's font table (FONT record).
    internal class XLFont
    {
        Font _font;
        string _name;
        ushort _color = 0x7FFF;   // colour index: automatic (black text)
        byte _family;
        byte _charSet;

        // The book's fonts are black, which the file gives as the automatic colour.
        internal XLFont(Font font, Color color)
        {
            _font = font;
            // OriginalFontName is the family asked for; Name may be a substitute where the system
            // lacks that family.
            _name = string.IsNullOrEmpty(font.OriginalFontName) ? font.Name : font.OriginalFontName;
        }

        internal XLFont(BiffReader rdr)
        {
            // Height is in twentieths of a point, so 220 becomes an 11-point font.
            int height = rdr.ReadUInt16();
            int flags = rdr.ReadUInt16();
            _color = rdr.ReadUInt16();
            int weight = rdr.ReadUInt16();
            // Escapement is read and dropped; Save writes 0 in its place.
            rdr.ReadUInt16();                   // super/subscript
            int underline = rdr.ReadByte();
            _family = rdr.ReadByte();
            _charSet = rdr.ReadByte();
            rdr.ReadByte();
            _name = rdr.ReadString(true);

            FontStyle style = FontStyle.Regular;
            // Weight 700 or more is bold. Save writes only 700 or 400 back.
            if (weight >= 700)
                style |= FontStyle.Bold;
            if ((flags & 0x02) != 0)
                style |= FontStyle.Italic;
            if ((flags & 0x08) != 0)
                style |= FontStyle.Strikeout;
            if (underline != 0)
                style |= FontStyle.Underline;
            _font = new Font(_name, height / 20f, style);
        }

        internal Font Font
        {
            get { return _font; }
        }

        int Height
        {
            // SizeInPoints is rounded to twentieths of a point; for example, 10.5 points gives
            // 210.
            get { return (int)Math.Round(_font.SizeInPoints * 20); }
        }

        public override bool Equals(object obj)
        {
            XLFont font = obj as XLFont;
            // Names compare without case. Family and character set are not compared, so two fonts
            // that differ only in those count as equal.
            return font != null && string.Compare(font._name, _name, true) == 0 && font.Height == Height &&
                font._font.Style == _font.Style && font._color == _color;
        }

        public override int GetHashCode()
        {
            return Height;
        }

        internal void Save(BiffWriter wr)
        {
            wr.Open(BiffCode.FONT);
            wr.Write((ushort)Height);
            // Bit 0x01 is bold, 0x02 italic and 0x08 strikeout, the same bits the reading
            // constructor tests for italic and strikeout.
            wr.Write((ushort)((_font.Bold ? 0x01 : 0) | (_font.Italic ? 0x02 : 0) | (_font.Strikeout ? 0x08 : 0)));
            wr.Write(_color);
            wr.Write((ushort)(_font.Bold ? 700 : 400));
            wr.Write((ushort)0);
            wr.Write((byte)(_font.Underline ? 1 : 0));
            wr.Write(_family);
            wr.Write(_charSet);
            wr.Write((byte)0);
            wr.WriteShortString(_name);
            wr.Close();
        }
    }
}
