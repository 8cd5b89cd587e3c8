/*
 * Reads and writes workbooks held as a "Workbook" stream inside an OLE compound file. Loading runs
 * StartLoad, then a pass over the global BIFF records that fills the font, XF, STYLE, format,
 * shared-string, sheet and opaque link/drawing tables, then each sheet's own load, then
 * FinishLoad. Saving runs StartSave, which seeds those same tables with fixed defaults and gathers
 * every style and string the sheets use, then writes the global records and each sheet, then
 * FinishSave. The tables are working state that holds data only between a Start and its Finish
 * call, so that order must be kept.
 */
namespace C1.C1Excel
{
	using System;
	using System.Runtime.InteropServices;
	using System.ComponentModel;
	using System.ComponentModel.Design;
	using System.Collections;
	using System.Collections.Specialized;
    using System.Drawing;
    using System.IO;

	// ==============================================================
	// C1XLBook
	// ==============================================================

    [LicenseProviderAttribute(typeof(LicenseProvider))]
    [ToolboxBitmap(typeof(C1XLBook))]
    [Designer(typeof(C1.C1Excel.Design.C1XLBookDesigner))]
	public partial class C1XLBook : System.ComponentModel.Component
	{
		internal const int MAXBIFFLEN = 8224;
		internal const bool SAVESST = true;
        internal XLSheetCollection _sheets;
        /// <summary>
        /// Number format strings keyed by format code; each working set starts as a copy of the
        /// built-in table, and FORMAT records read from a file overwrite entries with the same
        /// code.
        /// </summary>
        internal ListDictionary _formats;
        internal SharedStringTable _sst;
        /// <summary>
        /// XF records in file order; a position in this list is the style index stored in columns,
        /// rows and cells.
        /// </summary>
        internal ArrayList _styles;
        internal ArrayList _nStyles;
        /// <summary>
        /// Font table whose list index matches the font index XF records use; index 4 is a
        /// placeholder, filled by a duplicate when loading and skipped when saving.
        /// </summary>
        internal ArrayList _fonts;
        internal XLFont _defaultFont;
		internal int _twipsPerChar;
        internal string _author;
        internal bool _keepFormulas;
        /// <summary>
        /// Link and name records from a loaded file, kept unparsed and written back only when
        /// KeepFormulas is set.
        /// </summary>
        OpaqueRecordList _linkTable;
        OpaqueRecordList _opaqueTable;

		// ------------------------------------------------------------
		// C1XLBook: ctor
		// ------------------------------------------------------------

		public C1XLBook()
		{
			C1.Win.ProviderInfo.Validate(typeof(C1XLBook), this);

            // Clear replaces the sheet collection and adds one sheet, so a new book starts with a
            // single sheet.
            Clear();
			_keepFormulas = true;
		}

	    [Browsable(false)]
		public XLSheetCollection Sheets
		{
			get { return _sheets; }
		}

		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(false)]
        public System.Drawing.Font DefaultFont
		{
			get { return _defaultFont.Font; }
			set 
			{
                // A null font falls back to Arial 10 rather than failing.
                if (value == null)
                    value = new Font("Arial", 10);

                _defaultFont = new XLFont(value, Color.Black);
				// Rough estimate, 0.55 of the size in twips, e.g. 10 pt gives 10 * 20 * 0.55 =
				// 110; it is replaced by the measured value below.
				_twipsPerChar = (int)(value.Size * 20f * 0.55f);

                // A Graphics for the null window handle measures with screen metrics.
                using (Graphics g = Graphics.FromHwnd(IntPtr.Zero))
				{
					string s = "01213456789";
                    float f = g.MeasureString(s, value, PointF.Empty, StringFormat.GenericTypographic).Width;
                    // Average width of one of the 11 characters, converted to twips, minus one;
                    // e.g. 77 px at 96 dpi gives 77 * 1440 / 96 = 1155 twips, then 1155 / 11 =
                    // 105, then 104.
                    _twipsPerChar = C1XLBook.PixelsToTwips(f) / s.Length - 1;
				}
			}
		}

		[DefaultValue(true)]
        public bool KeepFormulas
		{
			get { return _keepFormulas; }
			set { _keepFormulas = value; }
		}

        // Clears the data and resets properties.
        public void Clear()
        {
            Reset();

            Sheets.Add();
        }

        #region Load

        // Loads the specified file.
		public void Load(string fileName)
        {
            Load(fileName, true);
        }

        // Loads the specified file.
        public void Load(string fileName, bool fillSheets)
		{
            // The book is reset before the file is opened, so a failed load still leaves the
            // earlier contents discarded.
            StartLoad();

            try
			{
                using (C1OleStorage ole = C1OleStorage.Open(fileName))
                {
                    using (C1OleStream str = ole.OpenStream("Workbook"))
                    {
                        Load(str, fillSheets);
                    }
                }
			}
            catch (COMException ex)
            {
                // This COM error code is reported as an invalid format only when the file exists;
                // any other COM error is rethrown.
                if (ex.ErrorCode == -2147287038 && File.Exists(fileName))
                    throw new ApplicationException("Invalid File Format.");
                else
                    throw ex;
            }

            // FinishLoad reads _styles[0], which only exists when XF records were read, and
            // without fillSheets only BOUNDSHEET records are processed.
            if (fillSheets)
                FinishLoad();
        }

        #endregion

        #region Save

        // Saves the data as a Biff file.		
		public void Save(string fileName)
		{
			// Both checks raise ArgumentException through Throw, before any file is created.
			if (Sheets.Count == 0)
				Throw("Cannot save empty book (need at least one sheet).", true);

            bool haveVisibleSheet = false;
            foreach (XLSheet sheet in Sheets)
            {
                if (sheet.Visible)
                {
                    haveVisibleSheet = true;
                    break;
                }
            }
            if (!haveVisibleSheet)
                Throw("Cannot save book without any visible sheets.", true);

			StartSave();
            using (C1OleStorage ole = C1OleStorage.Create(fileName))
			{
                using (C1OleStream str = ole.CreateStream("Workbook"))
				{
					Save(str);
				}
			}
			FinishSave();
		}

        #endregion

        #region Conversion

        // Pixels <==> Twips

        public static int PixelsToTwips(double pix)
        {
            // 1440 twips per inch using only the horizontal dpi, truncated; e.g. 96 px at 96 dpi
            // gives 1440.
            PointF dpi = GetDpi();
            return (int)(pix * 1440 / dpi.X);
        }

        public static int TwipsToPixels(double twip)
        {
            PointF dpi = GetDpi();
            // Inverse of PixelsToTwips, also truncated; 1440 twips at 96 dpi gives 96 px.
            return (int)(twip / 1440 * dpi.X);
        }
        #endregion

        internal void Reset()
        {
            _sst = new SharedStringTable();
            _styles = new ArrayList();
            _nStyles = new ArrayList();
            _linkTable = null;
            _opaqueTable = null;

            _sheets = new XLSheetCollection(this);
            // The DefaultFont setter rebuilds _defaultFont, which must happen before the font
            // table below takes it as entry 0.
            DefaultFont = new Font("Arial", 10);

            // A separate dictionary, so formats added to a book never change the shared built-in
            // table.
            _formats = new ListDictionary();
            IDictionary formats = BuiltInFormats.GetFormats();
            foreach (short xlFmt in formats.Keys)
                _formats[xlFmt] = formats[xlFmt];

            _fonts = new ArrayList();
            _fonts.Add(_defaultFont);
        }

        internal int TwipsPerChar
        {
            get { return _twipsPerChar; }
        }

        private static PointF _dpi = Point.Empty;


        // Throws an exception.
        internal void Throw(string msg)
        {
            Throw(msg, false);
        }

        /// <summary>
        /// Always throws; callers rely on it never returning. The message goes through the
        /// localizer first.
        /// </summary>
        internal void Throw(string msg, bool badArgument)
        {
            msg = C1.Util.Localization.C1Localizer.GetString(msg);
            if (badArgument)
                throw new ArgumentException(msg);
            else
                throw new ApplicationException(msg);
        }


        // Loads the book from the specified stream.
        void Load(Stream stream, bool fillSheets)
        {
            BiffReader rdr = new BiffReader(stream);
            rdr.Read();
            // The stream must open with a BOF for the workbook globals in the Excel 97 format;
            // anything else is rejected.
            if (rdr.Code != BiffCode.BOF)
                Throw("Invalid File Format.");
            BiffRecordBOF BOF = new BiffRecordBOF(rdr);

            if (BOF.StreamType != StreamType.GLOBALS || !BOF.IsExcel97)
                Throw("Invalid File Format.");

            while (true)
            {
                rdr.Read();
                if (rdr.Code == BiffCode.EOF)
                    break;

                // Without fillSheets only the sheet catalog is read, giving sheet names without
                // cell data or tables.
                if (!fillSheets && rdr.Code != BiffCode.BOUNDSHEET)
                    continue;

                switch (rdr.Code)
                {
                    // file settings
                    case BiffCode.WRITEACCESS: // author
                        {
                            // The author is taken only from a 112-byte record whose length is
                            // below the record size and whose characters are 8-bit; the continue
                            // statements move on to the next record rather than leaving the
                            // switch.
                            if (rdr.Size != 112)
                                continue;

                            int cch = rdr.ReadInt16();
                            byte fHighByte = rdr.ReadByte();
                            if (cch >= rdr.Size)
                                continue;
                            if (fHighByte != 0)
                                continue;

                            // Rewinds so ReadString reads the length and flag again together with
                            // the text.
                            rdr.Position = 0;
                            _author = rdr.ReadString().TrimEnd();
                        }
                        break;

                    // fonts
                    case BiffCode.FONT:
                        {
                            XLFont font = new XLFont(rdr);
                            _fonts.Add(font);
                            // Records r0 to r3 land at 0 to 3; r4 goes to both 4 and 5 and r5 to
                            // 6, so from 5 upward the list index equals the font index the file's
                            // XF records use, as the file format never stores font 4.
                            if (_fonts.Count == 5) // insert missing font
                                _fonts.Add(font);
                        }
                        break;

                    // styles
                    case BiffCode.XF:
                        {
                            XLStyle style = new XLStyle(this, rdr);
                            _styles.Add(style);
                        }
                        break;
                    case BiffCode.STYLE:
                        {
                            BiffRecordStyle style = new BiffRecordStyle(rdr);
                            _nStyles.Add(style);
                        }
                        break;
                    case BiffCode.FORMAT:
                        {
                            short fmt = rdr.ReadInt16();
                            string fmtCode = rdr.ReadString();
                            // A custom code replaces any built-in entry with the same code.
                            _formats[fmt] = fmtCode;
                        }
                        break;

                    // sheets
                    case BiffCode.SST: // shared strings
                        _sst.Load(rdr);
                        break;
                    case BiffCode.BOUNDSHEET: // workbook collection
                        {
                            XLSheet sheet = new XLSheet(this, rdr);
                            // Only worksheets are kept; other sheet kinds in the catalog are
                            // dropped.
                            if (sheet.IsWorkSheet)
                                _sheets.Add(sheet);
                        }
                        break;
                    case BiffCode.EXTERNNAME:
                    case BiffCode.EXTERNSHEET:
                    case BiffCode.SUPBOOK:
                    case BiffCode.NAME:
                    case BiffCode.XCT:
                    case BiffCode.CRN:
                        {
                            // Created on first use, so a file without such records saves none.
                            if (_linkTable == null)
                                _linkTable = new OpaqueRecordList();

                            _linkTable.Read(rdr);
                        }
                        break;

                    case BiffCode.MSODRAWINGGROUP:
                    case BiffCode.MSODRAWINGSELECTION: 
                        {
                            if (_opaqueTable == null)
                                _opaqueTable = new OpaqueRecordList();

                            _opaqueTable.Read(rdr);
                        }
                        break;

                    // A nested substream inside the globals is skipped up to its own EOF; the
                    // break here leaves the switch.
                    case BiffCode.BOF:
                        {
                            do
                            {
                                rdr.Read();
                            }
                            while (rdr.Code != BiffCode.EOF);
                            break;
                        }

                }
            }

            // load sheets
            if (!fillSheets)
                return;

            // Each worksheet reads its own part of the same stream after the globals are done.
            foreach (XLSheet sheet in _sheets)
                sheet.Load(stream);
        }

        // Starts loading a book.
        void StartLoad()
        {
            Reset();

            // The tables are emptied after Reset so they hold only what the file supplies,
            // including the default font entry Reset added.
            _fonts.Clear();
            _sst.Clear();
            _styles.Clear();
            _nStyles.Clear();
        }

        // Book is loaded: apply first style, update default font.
        void FinishLoad()
        {
            // The first XF record's font becomes the book's default font; the tables are then
            // dropped, as they are only needed while records are read.
            XLStyle style = (XLStyle)_styles[0];
            DefaultFont = style.Font;

            _fonts.Clear();
            _formats.Clear();
            _sst.Clear();
            _styles.Clear();
            _nStyles.Clear();
        }
        // Save this book on the specified stream.
        void Save(Stream stream)
        {
            if (Sheets.Count == 0)
                Throw("Cannot save empty book (need at least one sheet).", true);

            BiffWriter wr = new BiffWriter(stream);
            BiffRecordBOF BOF = new BiffRecordBOF(StreamType.GLOBALS);
            BOF.Save(wr);

            // save author name

            if (_author != null && _author.Length > 0)
            {
                wr.Open(BiffCode.WRITEACCESS);
                string author = _author;
                // Pads to 109 characters, which with the two-byte length and one flag byte makes
                // the 112 bytes Load accepts; longer names are not cut.
                if (author.Length < 109)
                    author += new string(' ', 109 - author.Length);
                wr.Write(author);
                wr.Close();
            }

            // Finds the first visible sheet but stops at the last index; e.g. hidden, hidden,
            // visible gives 2, and a SelectedIndex of -1 then yields 2 as the active tab.
            short firstVisibleTab = 0;
            for (; firstVisibleTab < Sheets.Count - 1 && !Sheets[firstVisibleTab].Visible; firstVisibleTab++)
            { }
            int activeTab = Math.Max(firstVisibleTab, Sheets.SelectedIndex);

            // save window metrics

            wr.Open(BiffCode.WINDOW1);
            wr.Write((short)100);
            wr.Write((short)100);
            wr.Write((short)9000);
            wr.Write((short)8000);
            wr.Write((short)56);
            wr.Write((short)activeTab); // active tab
            wr.Write(firstVisibleTab); // fist visible tab
            wr.Write((short)1); // no tabs selected
            wr.Write((short)600); // tab bar width
            wr.Close();

            // save fonts and styles 

            for (int i = 0; i < _fonts.Count; i++)
            {
                // Index 4 exists only as a placeholder, so skipping it keeps the written fonts
                // numbered as the XF records expect.
                if (i != 4) // skip unused font #4
                    ((XLFont)_fonts[i]).Save(wr);
            }

            foreach (short fmt in _formats.Keys)
            {
                // Codes below 164 are left to the reader's built-in table, so the copied built-ins
                // are never written.
                if (fmt >= 164)
                {
                    wr.Open(BiffCode.FORMAT);
                    wr.Write(fmt);
                    wr.Write((string)_formats[fmt]);
                    wr.Close();
                }
            }

            foreach (XLStyle style in _styles)
                style.Save(wr);

            foreach (BiffRecordStyle style in _nStyles)
                style.Save(wr);

            // save sheets

            long pos = stream.Position;

            foreach (XLSheet sheet in _sheets)
                sheet.SaveCatalog(wr);

            // Link records are dropped when formulas are not kept.
            if (KeepFormulas && _linkTable != null)
                _linkTable.Save(wr);

            if (_opaqueTable != null)
                _opaqueTable.Save(wr);

            if (_sst.Count > 0)
                _sst.Save(wr);

            // EOF closes the globals; the sheets' own substreams follow it.
            wr.Open(BiffCode.EOF);
            wr.Close();

            foreach (XLSheet sheet in _sheets)
                sheet.Save(stream);

            // Rewinds and writes the catalog a second time over the first, now that every sheet
            // has been saved, so this pass sees the sheets' saved state.
            stream.Position = pos;
            foreach (XLSheet sheet in _sheets)
                sheet.SaveCatalog(wr);
        }
        // Starts saving a book.
        void StartSave()
        {
            // Custom formats are not carried over; only the built-in set is restored here.
            _formats.Clear();
            IDictionary formats = BuiltInFormats.GetFormats();
            foreach (short xlFmt in formats.Keys)
                _formats[xlFmt] = formats[xlFmt];

            // Five copies of the default font fill indexes 0 to 4, index 4 being the one skipped
            // when fonts are written.
            _fonts.Clear();
            _fonts.Add(_defaultFont);
            _fonts.Add(_defaultFont);
            _fonts.Add(_defaultFont);
            _fonts.Add(_defaultFont);
            _fonts.Add(_defaultFont);

            _nStyles.Clear();
            _nStyles.Add(new BiffRecordStyle(0xFFFF8010, 3, 255));
            _nStyles.Add(new BiffRecordStyle(0xFFFF8011, 6, 255));
            _nStyles.Add(new BiffRecordStyle(0xFFFF8012, 4, 255));
            _nStyles.Add(new BiffRecordStyle(0xFFFF8013, 7, 255));
            _nStyles.Add(new BiffRecordStyle(0xFFFF8000, 0, 255));
            _nStyles.Add(new BiffRecordStyle(0xFFFF8014, 5, 255));

            // Twenty-one fixed XF entries (5 + 10 + 1 + 5) come first, so styles gathered from the
            // sheets start at index 21 unless they equal one of these.
            _styles.Clear();
            _styles.Add(new XLStyle(this, 00, 0, -11, 0xFC));
            _styles.Add(new XLStyle(this, 01, 0, -11, 0x08));
            _styles.Add(new XLStyle(this, 01, 0, -11, 0x08));
            _styles.Add(new XLStyle(this, 02, 0, -11, 0x08));
            _styles.Add(new XLStyle(this, 02, 0, -11, 0x08));
            for (int i = 5; i <= 14; i++)
                _styles.Add(new XLStyle(this, 00, 0, -11, 0x08));
            _styles.Add(new XLStyle(this, 00, 00, 01, 00));
            _styles.Add(new XLStyle(this, 01, 43, -11, 0x04));
            _styles.Add(new XLStyle(this, 01, 41, -11, 0x04));
            _styles.Add(new XLStyle(this, 01, 44, -11, 0x04));
            _styles.Add(new XLStyle(this, 01, 42, -11, 0x04));
            _styles.Add(new XLStyle(this, 01, 09, -11, 0x04));

            _sst.Clear();
            // Needs the fixed XF entries and an empty string table already in place, as it appends
            // to both.
            CreateBookStyles();

            int si = Sheets.SelectedIndex;
            // A hidden selected sheet is replaced by the first visible one; Save has already
            // checked that one exists.
            if (si > -1 && si < Sheets.Count && !Sheets[si].Visible)
            {
                for (int i = 0; i < Sheets.Count; i++)
                {
                    if (Sheets[i].Visible)
                    {
                        Sheets.SelectedIndex = i;
                        break;
                    }
                }
            }
        }
        // Finish saving a book.
        void FinishSave()
        {
            // After a save the tables are empty again, and the next save rebuilds them from the
            // sheets.
            _fonts.Clear();
            _formats.Clear();
            _sst.Clear();
            _styles.Clear();
            _nStyles.Clear();
        }

        // Creates the style list.
        void CreateBookStyles()
        {
            // Gives every column, row and cell its style index and adds each non-empty string
            // value to the shared string table.
            foreach (XLSheet sheet in Sheets)
            {
                for (int i = 0; i < sheet.Columns.Count; i++)
                {
                    XLColumn column = sheet.Columns[i];
                    if (column != null)
                        column._ixfe = GetStyleIndex(column.Style);
                }
                for (int i = 0; i < sheet.Rows.Count; i++)
                {
                    XLRow row = sheet.Rows[i];
                    if (row != null)
                    {
                        row._ixfe = GetStyleIndex(row.Style);
                        if (row._cells != null)
                        {
                            for (int j = 0; j < row._cells.Count; j++)
                            {
                                XLCell cell = (XLCell)row._cells[j];
                                if (cell != null)
                                {
                                    cell._ixfe = GetStyleIndex(cell.Style);
                                    if (cell.Value != null && cell.Value is string && ((string)cell.Value).Length > 0)
                                        _sst.Add((string)cell.Value);
                                }
                            }
                        }
                    }
                }
            }
        }        
        // Gets the index of a style (adds a style if it doesn't exist).
        int GetStyleIndex(XLStyle style)
        {
            // A style not yet in the list is appended as the same object, and its new position
            // becomes its index.
            int ixfe = GetExistingStyleIndex(style);
            if (ixfe < 0)
            {
                _styles.Add(style);
                ixfe = _styles.Count - 1;
            }
            return ixfe;
        }
        // Gets the index of an existing style (if it exists).
        int GetExistingStyleIndex(XLStyle style)
        {
            // A missing style maps to index 0, the first fixed XF entry.
            if (style == null)
                return 0;

            // The style's record data is refreshed before comparing, then a linear search by
            // Equals lets equal styles share one index; e.g. two cells with equal styles both get
            // the same index.
            style.UpdateBiff();
            for (int i = 0; i < _styles.Count; i++)
            {
                if (style.Equals(_styles[i]))
                    return i;
            }
            return -1;
        }
	}
}
