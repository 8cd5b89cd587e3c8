/*
 * Holds a workbook's sheets and each sheet's rows, columns and cell grid, and moves a sheet to and
 * from BIFF records. A sheet owns a row collection and a column collection, and each row keeps a
 * list of cells indexed by column position, so the column collection inserts and removes entries
 * in every row's cell list to keep cells lined up with their columns. Cell access through the
 * sheet's two-index indexer grows rows, columns and cell lists on demand, while GetCell only
 * reads. Reading seeks to the offset recorded in the sheet's catalog entry and dispatches records
 * until EOF. Saving writes records in a fixed order and records the stream offset, so the catalog
 * entry must be written after the sheet is saved to carry that offset.
 */
namespace C1.C1Excel {
    
    /// <summary>
    /// Ordered list of a sheet's columns, bound to one sheet for life, which also keeps the number
    /// of frozen columns shown at the left of the window.
    /// </summary>
    public class XLColumnCollection : System.Collections.ICollection, System.Collections.IEnumerable {
        
        private XLSheet _sheet;
        
        private System.Collections.ArrayList _list;
        
        /// <summary>
        /// Count of frozen columns, never negative; saved through the PANE record and read back
        /// from it.
        /// </summary>
        private int _frozen;
        
        internal XLColumnCollection(XLSheet sheet) {
            this._sheet = sheet;
            this._list = new System.Collections.ArrayList();
        }
        
        int System.Collections.ICollection.Count {
            get {
                return this._list.Count;
            }
        }
        
        bool System.Collections.ICollection.IsSynchronized {
            get {
                return this._list.IsSynchronized;
            }
        }
        
        object System.Collections.ICollection.SyncRoot {
            get {
                return this._list.SyncRoot;
            }
        }
        
        void System.Collections.ICollection.CopyTo(System.Array array, int index) {
            this._list.CopyTo(array, index);
        }
        
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() {
            return this._list.GetEnumerator();
        }
        
        public int Count {
            get {
                return this._list.Count;
            }
        }
        
        public C1XLBook Book {
            get {
                return this._sheet.Book;
            }
        }
        
        public XLSheet Sheet {
            get {
                return this._sheet;
            }
        }
        
        /// <summary>
        /// Every row's cell list is dropped as well as the columns, because cells are addressed by
        /// column position and would otherwise refer to columns that no longer exist; the frozen
        /// count is reset too.
        /// </summary>
        public void Clear() {
            foreach (XLRow row in this._sheet.Rows) {
                row._cells = null;
            }
            this._list.Clear();
            this._frozen = 0;
        }
        
        public XLColumn Add() {
            return this.Insert(this.Count);
        }
        
        public XLColumn Add(XLColumn col) {
            return this.Insert(this.Count, col);
        }
        
        public XLColumn Insert(int index) {
            return this.Insert(index, new XLColumn());
        }
        
        public bool Contains(XLColumn col) {
            return this._list.Contains(col);
        }
        
        public int IndexOf(XLColumn col) {
            return this._list.IndexOf(col);
        }
        
        public XLColumn RemoveAt(int index) {
            if (((index < 0) 
                        || (index >= this.Count))) {
                this._list.RemoveAt(index);
            }
            return this.Remove(this[index]);
        }
        
        /// <summary>
        /// Up to 256 columns are allowed, so the check runs on the count before the insert. A
        /// column already in this list, or still listed by another sheet's collection, is refused,
        /// so one column object belongs to at most one sheet.
        /// </summary>
        public XLColumn Insert(int index, XLColumn col) {
            if ((this.Count >= 256)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Maximum number of columns exceeded (256)."));
            }
            if ((this._list.Contains(col) == true)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Column is already in the sheet."));
            }
            if (((col._sheet != null) 
                        && (col._sheet.Columns.Contains(col) == true))) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Column is already a member of a different sheet."));
            }
            System.Collections.ArrayList list;
            // A null is inserted into each row's cell list at the new position so existing cells
            // shift right with their columns. For example, a row holding A, B, C with an insert at
            // 1 becomes A, null, B, C. Rows whose lists are no longer than the index reach no cell
            // to shift and are left alone.
            foreach (XLRow row in this._sheet.Rows) {
                list = row._cells;
                if (((list != null) 
                            && (index < list.Count))) {
                    list.Insert(index, null);
                }
            }
            // The column is attached to this sheet before it joins the list, which gives it a Book
            // and so lets its Width property convert units.
            col._sheet = this._sheet;
            this._list.Insert(index, col);
            return col;
        }
        
        /// <summary>
        /// The cell at the column's position is removed from each row long enough to have one,
        /// shifting later cells left so they stay under their columns, before the column leaves the
        /// list.
        /// </summary>
        public XLColumn Remove(XLColumn col) {
            int index = this.IndexOf(col);
            System.Collections.ArrayList list;
            foreach (XLRow row in this._sheet.Rows) {
                list = row._cells;
                if (((list != null) 
                            && (index < list.Count))) {
                    list.RemoveAt(index);
                }
            }
            this._list.Remove(col);
            return col;
        }
        
        /// <summary>
        /// Reading past the end appends new default columns until the index exists, so reading
        /// index 10 of an empty collection leaves 11 columns. A negative index adds nothing and the
        /// list lookup throws.
        /// </summary>
        public XLColumn this[int index] {
            get {
                while ((this.Count <= index)) {
                    this.Add();
                }
                return ((XLColumn)(this._list[index]));
            }
        }
        
        public int Frozen {
            get {
                return this._frozen;
            }
            set {
                this._frozen = System.Math.Max(0, value);
            }
        }
        
        /// <summary>
        /// Each column is cloned and attached to the new sheet, then added straight to the list;
        /// going through Insert would also shift cells in the new sheet's rows.
        /// </summary>
        internal XLColumnCollection Clone(XLSheet sheet) {
            XLColumnCollection columns = new XLColumnCollection(sheet);
            columns.Frozen = this.Frozen;
            for (int i = 0; (i < this.Count); i = (i + 1)) {
                XLColumn column = this[i].Clone();
                column._sheet = sheet;
                columns._list.Add(column);
            }
            return columns;
        }
        
        /// <summary>
        /// Reads a COLINFO record body: first and last column, width in 1/256 character units,
        /// style index, option flags and one unused word. Records that reach past column 255 are
        /// ignored.
        /// </summary>
        internal void Load(BiffReader br) {
            int iColMin = br.ReadUInt16();
            int iColMax = br.ReadUInt16();
            int width = br.ReadUInt16();
            int ixfe = br.ReadIXFE();
            int flags = br.ReadUInt16();
            br.ReadUInt16();
            if ((iColMax > 255)) {
                return;
            }
            // A record with exactly this combination of values is skipped without creating any
            // columns.
            if ((((iColMax == 255) 
                        && ((iColMin < 100) 
                        && ((flags == 0) 
                        && (ixfe == 15)))))) {
                return;
            }
            // The style is looked up once in the book's style table by its index and shared by
            // every column in the record's range.
            XLStyle style = (this._sheet.Book._styles[ixfe] as XLStyle);
            // Going through the indexer creates the columns up to iColMax if they do not exist
            // yet, so one record spanning columns 3 to 5 fills in columns 0 to 2 with defaults as
            // well. Bit 0 of the flags marks the range hidden.
            for (int i = iColMin; (i <= iColMax); i = (i + 1)) {
                XLColumn column = this._sheet.Columns[i];
                column._width = width;
                column._hidden = !((flags & 1) == 0);
                column.Style = style;
            }
        }
        
        /// <summary>
        /// Writes one COLINFO record per column, with the same first and last index, and only for
        /// columns that have a set width, are hidden or carry a style; others fall back to the
        /// sheet defaults.
        /// </summary>
        internal void Save(BiffWriter bw) {
            for (int i = 0; (i < this.Count); i = (i + 1)) {
                XLColumn column = this[i];
                if (((column.Width >= 0) 
                            || ((column.Visible == false) 
                            || (column.Style != null)))) {
                    // A column without its own width is written with the sheet's default width,
                    // and the value is capped at 65535 so it fits the unsigned 16-bit field.
                    int width = 0;
                    if ((column._width < 0)) {
                        width = this._sheet._defColWidth;
                    }
                    else {
                        width = column._width;
                    }
                    if ((width > 65535)) {
                        width = 65535;
                    }
                    // Bit 0 marks the column hidden and bit 1 marks a width set on the column
                    // itself rather than taken from the default.
                    int flags = 0;
                    if (column._hidden) {
                        flags = (flags | 1);
                    }
                    if ((column._width >= 0)) {
                        flags = (flags | 2);
                    }
                    bw.Open(BiffCode.COLINFO);
                    bw.Write(((ushort)(i)));
                    bw.Write(((ushort)(i)));
                    bw.Write(((ushort)(width)));
                    bw.Write(((ushort)(column._ixfe)));
                    bw.Write(((ushort)(flags)));
                    bw.Write(((ushort)(0)));
                    bw.Close();
                }
            }
        }
    }
    
    /// <summary>
    /// One sheet row: height, visibility, style and the cells laid out by column index. A null
    /// entry in the cell list stands for an empty cell.
    /// </summary>
    public class XLRow {
        
        internal XLStyle _style;
        
        /// <summary>
        /// Cells indexed by column position; null until a cell is first created in the row, and may
        /// be shorter than the column count.
        /// </summary>
        internal System.Collections.ArrayList _cells;
        
        internal XLSheet _sheet;
        
        /// <summary>
        /// Row height, with -1 meaning the sheet's default height applies.
        /// </summary>
        internal int _height;
        
        internal bool _hidden;
        
        internal int _ixfe;
        
        public XLRow() {
            this._sheet = null;
            this._height = -1;
            this._hidden = false;
            this._ixfe = 0;
        }
        
        public bool Visible {
            get {
                return !(this._hidden);
            }
            set {
                this._hidden = !(value);
            }
        }
        
        /// <summary>
        /// Any negative value resets the row to the default height, stored as -1, so the getter
        /// only ever returns -1 or a non-negative height.
        /// </summary>
        public int Height {
            get {
                if ((this._height >= 0)) {
                    return this._height;
                }
                return -1;
            }
            set {
                if ((value < 0)) {
                    this._height = -1;
                }
                else {
                    this._height = value;
                }
            }
        }
        
        public XLStyle Style {
            get {
                return this._style;
            }
            set {
                this._style = value;
            }
        }
        
        public XLSheet Sheet {
            get {
                return this._sheet;
            }
        }
        
        public C1XLBook Book {
            get {
                if ((this._sheet == null)) {
                    return null;
                }
                return this._sheet.Book;
            }
        }
        
        /// <summary>
        /// MemberwiseClone copies the scalar fields and the style reference. The cell list is
        /// rebuilt with each cell cloned and null gaps kept in place, so column positions match.
        /// The clone is detached from any sheet until a collection attaches it.
        /// </summary>
        internal XLRow Clone() {
            XLRow row = ((XLRow)(this.MemberwiseClone()));
            row._sheet = null;
            if ((this._cells != null)) {
                row._cells = new System.Collections.ArrayList();
                foreach (XLCell cell in this._cells) {
                    if ((cell == null)) {
                        row._cells.Add(null);
                    }
                    else {
                        row._cells.Add(cell.Clone());
                    }
                }
            }
            return row;
        }
    }
    
    /// <summary>
    /// One sheet column: width, visibility and style. Its width needs an owning sheet, since
    /// conversions go through the book.
    /// </summary>
    public class XLColumn {
        
        internal XLStyle _style;
        
        internal XLSheet _sheet;
        
        /// <summary>
        /// Width in 1/256 of a character, the unit used in COLINFO records; -1 means the sheet
        /// default applies.
        /// </summary>
        internal int _width;
        
        internal bool _hidden;
        
        internal int _ixfe;
        
        public XLColumn() {
            this._sheet = null;
            this._width = -1;
            this._hidden = false;
            this._ixfe = 0;
        }
        
        public bool Visible {
            get {
                return !(this._hidden);
            }
            set {
                this._hidden = !(value);
            }
        }
        
        /// <summary>
        /// Converts the stored 1/256-character width to twips using the book's twips per character.
        /// For example, if TwipsPerChar were 120, a stored 2048 reads as 2048 * 120 / 256 = 960.
        /// Without a book or a set width it returns -1.
        /// </summary>
        public int Width {
            get {
                if (((this._width >= 0) 
                            && (this.Book != null))) {
                    return ((int)(System.Math.Round(((double)(((this._width * this.Book.TwipsPerChar) 
                                        / 256f))), 0)));
                }
                return -1;
            }
            // Reverses the getter's conversion and rounds to the nearest unit: with TwipsPerChar
            // 120, setting 960 stores 960 * 256 / 120 = 2048. A negative value, or a column not
            // yet in a sheet, clears the width to the default instead.
            set {
                if (((value < 0) 
                            || (this.Book == null))) {
                    this._width = -1;
                }
                else {
                    this._width = ((int)(System.Math.Round(((double)(((value * 256f) 
                                        / this.Book.TwipsPerChar))), 0)));
                }
            }
        }
        
        public XLStyle Style {
            get {
                return this._style;
            }
            set {
                this._style = value;
            }
        }
        
        public XLSheet Sheet {
            get {
                return this._sheet;
            }
        }
        
        public C1XLBook Book {
            get {
                if ((this._sheet == null)) {
                    return null;
                }
                return this._sheet.Book;
            }
        }
        
        /// <summary>
        /// Shallow copy that keeps the style reference and is detached from its sheet; the column
        /// collection's Clone attaches it to the new sheet.
        /// </summary>
        internal XLColumn Clone() {
            XLColumn col = ((XLColumn)(this.MemberwiseClone()));
            col._sheet = null;
            return col;
        }
    }
    
    /// <summary>
    /// Ordered list of a book's sheets plus the index of the selected sheet. Sheet names are unique
    /// within the list, compared without regard to case.
    /// </summary>
    public class XLSheetCollection : System.Collections.ICollection, System.Collections.IEnumerable {
        
        private C1XLBook _book;
        
        private System.Collections.ArrayList _list;
        
        /// <summary>
        /// Index of the selected sheet; every change to the list or the index resets it to 0 when
        /// it falls outside the list.
        /// </summary>
        private int _selectedIndex;
        
        internal XLSheetCollection(C1XLBook book) {
            this._book = book;
            this._list = new System.Collections.ArrayList();
            this._selectedIndex = 0;
        }
        
        int System.Collections.ICollection.Count {
            get {
                return this._list.Count;
            }
        }
        
        bool System.Collections.ICollection.IsSynchronized {
            get {
                return this._list.IsSynchronized;
            }
        }
        
        object System.Collections.ICollection.SyncRoot {
            get {
                return this._list.SyncRoot;
            }
        }
        
        void System.Collections.ICollection.CopyTo(System.Array array, int index) {
            this._list.CopyTo(array, index);
        }
        
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() {
            return this._list.GetEnumerator();
        }
        
        public C1XLBook Book {
            get {
                return this._book;
            }
        }
        
        public int Count {
            get {
                return this._list.Count;
            }
        }
        
        public XLSheet Add() {
            return this.Insert(this.Count);
        }
        
        public XLSheet Add(XLSheet sheet) {
            return this.Insert(this.Count, sheet);
        }
        
        /// <summary>
        /// The new sheet is named by its constructor with the first free default name.
        /// </summary>
        public XLSheet Insert(int index) {
            return this.Insert(index, new XLSheet(this.Book));
        }
        
        public bool Contains(XLSheet sheet) {
            return this._list.Contains(sheet);
        }
        
        public bool Contains(string sheetName) {
            return (this.IndexOf(sheetName) > -1);
        }
        
        public int IndexOf(XLSheet sheet) {
            return this._list.IndexOf(sheet);
        }
        
        public void Remove(XLSheet sheet) {
            this._list.Remove(sheet);
            this.UpdateSelectedIndex();
        }
        
        public void RemoveAt(int index) {
            this._list.RemoveAt(index);
            this.UpdateSelectedIndex();
        }
        
        public void Clear() {
            this._list.Clear();
            this.UpdateSelectedIndex();
        }
        
        /// <summary>
        /// The sheet is created with a default name and then renamed, so the name rules in
        /// XLSheet.Name apply and an invalid or taken name throws before the sheet is added.
        /// </summary>
        public XLSheet Add(string name) {
            XLSheet sheet = new XLSheet(this._book);
            sheet.Name = name;
            return this.Add(sheet);
        }
        
        public void Remove(string name) {
            int index = this.IndexOf(name);
            if ((index < 0)) {
                throw new System.IndexOutOfRangeException(string.Format("Sheet \'{0}\' not found.", name));
            }
            this.RemoveAt(index);
            this.UpdateSelectedIndex();
        }
        
        /// <summary>
        /// A sheet may only join the book it was created for, only once, and only with a name no
        /// other sheet in the list has; names are compared without regard to case, so "Data" and
        /// "DATA" clash.
        /// </summary>
        public XLSheet Insert(int index, XLSheet sheet) {
            if ((sheet.Book != this.Book)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Sheet does not belong to this book."));
            }
            if ((this.Contains(sheet) == true)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Sheet is already in the book."));
            }
            if ((this.Contains(sheet.Name) == true)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Sheet names must be unique."));
            }
            this._list.Insert(index, sheet);
            this.UpdateSelectedIndex();
            return sheet;
        }
        
        /// <summary>
        /// Linear search with a case-insensitive compare; returns the first match, or -1 when no
        /// sheet has the name.
        /// </summary>
        public int IndexOf(string name) {
            foreach (XLSheet sheet in this._list) {
                if ((string.Compare(sheet.Name, name, true) == 0)) {
                    return this._list.IndexOf(sheet);
                }
            }
            return -1;
        }
        
        /// <summary>
        /// The setter accepts any value and then validates it: with three sheets, setting 5 or -1
        /// leaves the selection at 0.
        /// </summary>
        public int SelectedIndex {
            get {
                return this._selectedIndex;
            }
            set {
                this._selectedIndex = value;
                this.UpdateSelectedIndex();
            }
        }
        
        /// <summary>
        /// An empty list has Count - 1 equal to -1, so the index is also forced to 0 then.
        /// </summary>
        private void UpdateSelectedIndex() {
            if (((this._selectedIndex < 0) 
                        || (this._selectedIndex > (this.Count - 1)))) {
                this._selectedIndex = 0;
            }
        }
        
        public XLSheet this[int index] {
            get {
                return ((XLSheet)(this._list[index]));
            }
        }
        
        /// <summary>
        /// Name lookup is case-insensitive; an unknown name throws IndexOutOfRangeException rather
        /// than returning null.
        /// </summary>
        public XLSheet this[string name] {
            get {
                int index = this.IndexOf(name);
                if ((index < 0)) {
                    throw new System.IndexOutOfRangeException(string.Format("Sheet \'{0}\' not found.", name));
                }
                return ((XLSheet)(this._list[index]));
            }
        }
    }
    
    /// <summary>
    /// One sheet of a book: its name, rows, columns, merged ranges, print settings and window
    /// options, together with the BIFF records it keeps only to write them back unchanged.
    /// </summary>
    public class XLSheet {
        
        /// <summary>
        /// Characters a sheet name may not contain; the Name setter rejects any name with one of
        /// them.
        /// </summary>
        private static char[] _badSheetNameChars = new char[] {
                ':',
                '*',
                '?',
                '\\',
                '/',
                '[',
                ']'};
        
        /// <summary>
        /// WINDOW2 options every saved sheet starts from before selection, gridline and frozen-pane
        /// bits are adjusted.
        /// </summary>
        internal static XLSheet.WindowSheetFlags _defaultSheetFlags = ((XLSheet.WindowSheetFlags.ShowZeros 
                        | (XLSheet.WindowSheetFlags.ShowGridLines | XLSheet.WindowSheetFlags.ShowHeaders)) 
                        | (XLSheet.WindowSheetFlags.AutoGridColor | XLSheet.WindowSheetFlags.ShowOutline));

        internal C1XLBook _book;

        internal XLRowCollection _rows;
        
        internal XLColumnCollection _cols;
        
        internal XLCellRangeCollection _merged;
        
        internal XLPrintSettings _printSettings;
        
        /// <summary>
        /// Default row height as written to and read from the DEFROWHEIGHT record.
        /// </summary>
        internal ushort _defRowHeight = 255;
        
        /// <summary>
        /// Default column width in 1/256 of a character; 2048 is 8 characters, which Save writes to
        /// DEFCOLWIDTH as 2048 / 256.
        /// </summary>
        internal ushort _defColWidth = 2048;
        
        /// <summary>
        /// Stream position of the sheet's BOF record. Read from the catalog entry and used by Load
        /// to seek; set by Save and written by SaveCatalog.
        /// </summary>
        internal uint _offset;
        
        /// <summary>
        /// Nonzero means the sheet is hidden; written as a single byte in the catalog entry.
        /// </summary>
        internal byte _hidden;
        
        /// <summary>
        /// Sheet kind from the catalog entry; 0 means a worksheet.
        /// </summary>
        internal byte _sheetType;
        
        internal string _name;
        
        internal bool _hideGridLines;
        
        internal bool _locked = false;
        
        /// <summary>
        /// Records the sheet does not interpret (drawings, notes, conditional formats, filters and
        /// similar), held so Save can write them back; null when the sheet has none.
        /// </summary>
        internal OpaqueRecordList _opaqueTable;
        
        internal OpaqueRecordList _horizontalBreaks;
        
        internal OpaqueRecordList _verticalBreaks;
        
        /// <summary>
        /// The name is picked before the sheet is added to any collection, so NewSheetName counts
        /// only the book's existing sheets.
        /// </summary>
        internal XLSheet(C1XLBook book) {
            if ((book == null)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Invalid parameter in XLSheet ctor (\'book\' must be non-null)."));
            }
            this._book = book;
            this._rows = new XLRowCollection(this);
            this._cols = new XLColumnCollection(this);
            this._name = this.NewSheetName(book);
            this._merged = new XLCellRangeCollection(this);
        }
        
        /// <summary>
        /// Reads a BOUNDSHEET catalog entry in the same field order SaveCatalog writes: offset,
        /// hidden byte, type byte, then the name. Rows and cells are read later by Load using the
        /// offset.
        /// </summary>
        internal XLSheet(C1XLBook book, BiffReader br) {
            if ((book == null)) {
                throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Invalid parameter in XLSheet ctor (\'book\' must be non-null)."));
            }
            this._book = book;
            this._rows = new XLRowCollection(this);
            this._cols = new XLColumnCollection(this);
            this._offset = br.ReadUInt32();
            this._hidden = br.ReadByte();
            this._sheetType = br.ReadByte();
            this._name = br.ReadString(true);
            this._merged = new XLCellRangeCollection(this);
        }
        
        public C1XLBook Book {
            get {
                return this._book;
            }
        }
        
        /// <summary>
        /// Names must be 1 to 31 characters long without any of the rejected characters. Setting
        /// the current name again returns early, and a name used by another sheet of the book,
        /// compared without regard to case, throws.
        /// </summary>
        public string Name {
            get {
                return this._name;
            }
            set {
                if ((this._name == value)) {
                    return;
                }
                if ((((value == null) 
                            || ((value.Length == 0) 
                            || (value.Length > 31))) 
                            || (value.IndexOfAny(_badSheetNameChars) > -1))) {
                    throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("Invalid sheet name."));
                }
                if (((this._book != null) 
                            && (this._book.Sheets.Contains(value) 
                            && (this._book.Sheets[value] != this)))) {
                    throw new System.ArgumentException(C1.Util.Localization.C1Localizer.GetString("This sheet name is already in use."));
                }
                this._name = value;
            }
        }
        
        public XLRowCollection Rows {
            get {
                return this._rows;
            }
        }
        
        public XLColumnCollection Columns {
            get {
                return this._cols;
            }
        }
        
        public XLCellRangeCollection MergedCells {
            get {
                return this._merged;
            }
        }
        
        /// <summary>
        /// Values are clamped to 0 through 65535 so they fit the unsigned 16-bit field.
        /// </summary>
        public int DefaultRowHeight {
            get {
                return this._defRowHeight;
            }
            set {
                if ((value < 0)) {
                    value = 0;
                }
                if ((value > 65535)) {
                    value = 65535;
                }
                this._defRowHeight = ((ushort)(value));
            }
        }
        
        /// <summary>
        /// Uses the same 1/256-character to twips conversion as XLColumn.Width, rounded, and needs
        /// the sheet's book. A set value is converted back and clamped to 0 through 65535 after
        /// conversion.
        /// </summary>
        public int DefaultColumnWidth {
            get {
                return ((int)(System.Math.Round(((double)(((this._defColWidth * this.Book.TwipsPerChar) 
                                    / 256f))), 0)));
            }
            set {
                value = ((int)(System.Math.Round(((double)(((value * 256f) 
                                    / this.Book.TwipsPerChar))), 0)));
                if ((value < 0)) {
                    value = 0;
                }
                if ((value > 65535)) {
                    value = 65535;
                }
                this._defColWidth = ((ushort)(value));
            }
        }
        
        /// <summary>
        /// Unlike GetCell, this grows the sheet: rows and columns are appended up to the requested
        /// indices, the row's cell list is created and padded with nulls, and an empty cell is
        /// created if none is there. Reading row 4, column 2 of an empty sheet leaves 5 rows, 3
        /// columns and a new cell.
        /// </summary>
        public XLCell this[int rowIndex, int colIndex] {
            get {
                while ((this._rows.Count <= rowIndex)) {
                    this._rows.Add();
                }
                while ((this._cols.Count <= colIndex)) {
                    this._cols.Add();
                }
                XLRow row = this._rows[rowIndex];
                if ((row._cells == null)) {
                    row._cells = new System.Collections.ArrayList();
                }
                System.Collections.ArrayList cells = row._cells;
                while ((cells.Count <= colIndex)) {
                    cells.Add(null);
                }
                if ((cells[colIndex] == null)) {
                    cells[colIndex] = new XLCell();
                }
                return ((XLCell)(cells[colIndex]));
            }
        }
        
        /// <summary>
        /// Read-only lookup that creates nothing; it returns null for any position past the rows,
        /// the columns or the row's cell list, and for a gap in the list.
        /// </summary>
        public XLCell GetCell(int rowIndex, int colIndex) {
            if ((rowIndex >= this._rows.Count)) {
                return null;
            }
            if ((colIndex >= this._cols.Count)) {
                return null;
            }
            XLRow row = this._rows[rowIndex];
            if (((row == null) 
                        || ((row._cells == null) 
                        || (colIndex >= row._cells.Count)))) {
                return null;
            }
            return ((XLCell)(row._cells[colIndex]));
        }
        
        public bool Locked {
            get {
                return this._locked;
            }
            set {
                this._locked = value;
            }
        }
        
        /// <summary>
        /// A hidden sheet stores 1 in the byte, since Convert.ToByte turns true into 1 and false
        /// into 0.
        /// </summary>
        public bool Visible {
            get {
                return (this._hidden == 0);
            }
            set {
                this._hidden = System.Convert.ToByte(!(value));
            }
        }
        
        public bool ShowGridLines {
            get {
                return !(this._hideGridLines);
            }
            set {
                this._hideGridLines = !(value);
            }
        }
        
        /// <summary>
        /// The getter creates empty settings on first use, so reading the property always yields an
        /// object; code that must not create one checks the field instead.
        /// </summary>
        public XLPrintSettings PrintSettings {
            get {
                if ((this._printSettings == null)) {
                    this._printSettings = new XLPrintSettings();
                }
                return this._printSettings;
            }
            set {
                this._printSettings = value;
            }
        }
        
        /// <summary>
        /// MemberwiseClone shares the book and copies the name, then the rows, columns, merged
        /// ranges, print settings and unread record lists are replaced with copies bound to the
        /// clone. Because the name is copied, the clone must be renamed before it can be added to
        /// the same book, or Insert throws on the duplicate name. The check reads PrintSettings
        /// through its getter, which creates settings on this sheet if it had none.
        /// </summary>
        public XLSheet Clone() {
            XLSheet sheet = ((XLSheet)(this.MemberwiseClone()));
            sheet._rows = this.Rows.Clone(sheet);
            sheet._cols = this.Columns.Clone(sheet);
            sheet._merged = this.MergedCells.Clone(sheet);
            if ((this.PrintSettings != null)) {
                sheet._printSettings = this.PrintSettings.Clone();
            }
            if ((this._opaqueTable != null)) {
                sheet._opaqueTable = ((OpaqueRecordList)(this._opaqueTable.Clone()));
            }
            if ((this._horizontalBreaks != null)) {
                sheet._horizontalBreaks = ((OpaqueRecordList)(this._horizontalBreaks.Clone()));
            }
            if ((this._verticalBreaks != null)) {
                sheet._verticalBreaks = ((OpaqueRecordList)(this._verticalBreaks.Clone()));
            }
            return sheet;
        }
        
        /// <summary>
        /// Tries "Sheet" followed by the count of existing sheets plus one, moving up until a free
        /// name is found: with two sheets and "Sheet3" taken, it returns "Sheet4".
        /// </summary>
        internal string NewSheetName(C1XLBook book) {
            int sheetIndex = book.Sheets.Count;
            while (true) {
                string testname = string.Format("Sheet{0}", (sheetIndex + 1));
                if ((book.Sheets.Contains(testname) == false)) {
                    return testname;
                }
                sheetIndex = (sheetIndex + 1);
            }
        }
        
        internal bool IsWorkSheet {
            get {
                return (this._sheetType == 0);
            }
        }
        
        /// <summary>
        /// Seeks to the stored offset and expects a BOF record for an Excel 97 sheet stream, then
        /// dispatches each record until EOF. Record types not handled here are skipped and so are
        /// not written back by Save. The unread record lists are reset first so a repeated load
        /// does not add to them.
        /// </summary>
        internal void Load(System.IO.Stream stream) {
            bool freezePanes = false;
            this._opaqueTable = null;
            this._horizontalBreaks = null;
            this._verticalBreaks = null;
            stream.Position = this._offset;
            BiffReader br = new BiffReader(stream);
            br.Read();
            if ((br.Code != BiffCode.BOF)) {
                throw new System.ApplicationException(C1.Util.Localization.C1Localizer.GetString("Invalid File Format."));
            }
            BiffRecordBOF bof = new BiffRecordBOF(br);
            if (((bof.IsExcel97 == false) 
                        || (bof.StreamType != StreamType.SHEET))) {
                throw new System.ApplicationException(C1.Util.Localization.C1Localizer.GetString("Invalid File Format."));
            }
            while (true) {
                br.Read();
                if ((br.Code == BiffCode.EOF)) {
                    break;
                }
                switch (br.Code) {
                    // DEFCOLWIDTH gives a width in whole characters and is scaled to 1/256 units,
                    // while STANDARDWIDTH is already in those units; whichever record comes later
                    // sets the default.
                    case BiffCode.DEFCOLWIDTH:
                        this._defColWidth = ((ushort)((br.ReadUInt16() * 256)));
                        break;
                    case BiffCode.STANDARDWIDTH:
                        this._defColWidth = br.ReadUInt16();
                        break;
                    // Each COLINFO record can cover a range of columns and creates them as needed.
                    case BiffCode.COLINFO:
                        this.Columns.Load(br);
                        break;
                    case BiffCode.ROWINFO:
                        this.Rows.Load(br);
                        break;
                    case BiffCode.BLANK:
                    case BiffCode.MULBLANK:
                    case BiffCode.NUMBER:
                    case BiffCode.RK:
                    case BiffCode.MULRK:
                    case BiffCode.LABEL:
                    case BiffCode.LABELSST:
                    case BiffCode.BOOLERR:
                    case BiffCode.FORMULA:
                        // Every cell-value record type is passed to the cell reader, which places
                        // the cell in this sheet.
                        XLCell.Read(this, br);
                        break;
                    case BiffCode.LEFTMARGIN:
                    case BiffCode.RIGHTMARGIN:
                    case BiffCode.TOPMARGIN:
                    case BiffCode.BOTTOMMARGIN:
                    case BiffCode.PRINTHEADERS:
                    case BiffCode.PRINTGRIDLINES:
                    case BiffCode.SETUP:
                    case BiffCode.HEADER:
                    case BiffCode.FOOTER:
                    case BiffCode.WSBOOL:
                    case BiffCode.HCENTER:
                    case BiffCode.VCENTER:
                        // Any of these records makes PrintSettings create its settings object, so
                        // a loaded sheet with page setup records always has settings to save.
                        this.PrintSettings.Read(br);
                        break;
                    case BiffCode.MERGEDCELLS:
                        // A count followed by four 16-bit values per range, read in the same order
                        // Save writes them: first row, last row, first column, last column.
                        int mergeCount = br.ReadUInt16();
                        for (int i1 = 0; (i1 < mergeCount); i1 = (i1 + 1)) {
                            XLCellRange range = new XLCellRange(((int)(br.ReadUInt16())), ((int)(br.ReadUInt16())), ((int)(br.ReadUInt16())), ((int)(br.ReadUInt16())));
                            this._merged.Add(range);
                        }
                        break;
                    case BiffCode.HLINK:
                        XLHyperlink link = new XLHyperlink(br);
                        // The hyperlink is set on each cell of its row and column range through
                        // the growing indexer, so those cells are created if missing.
                        for (int row = link._rowFirst; (row <= link._rowLast); row = (row + 1)) {
                            for (int col = link._colFirst; (col <= link._colLast); col = (col + 1)) {
                                this[row, col].Hyperlink = link._link;
                            }
                        }
                        break;
                    case BiffCode.NOTE:
                    case BiffCode.QUICKTIP:
                    case BiffCode.OBJ:
                    case BiffCode.CONDFMT:
                    case BiffCode.CF:
                    case BiffCode.TXO:
                    case BiffCode.AUTOFILTERINFO:
                    case BiffCode.AUTOFILTER:
                    case BiffCode.FILTERMODE:
                        // The list is created on the first such record and keeps them in the order
                        // read.
                        if ((this._opaqueTable == null)) {
                            this._opaqueTable = new OpaqueRecordList();
                        }
                        this._opaqueTable.Read(br);
                        break;
                    // A nested BOF starts an embedded substream; its records are skipped up to its
                    // own EOF so that EOF does not end this sheet's loop.
                    case BiffCode.BOF:
                        do  {
                            br.Read();
                        }
                        while ((br.Code != BiffCode.EOF));
                        break;
                    case BiffCode.PROTECT:
                        this.Locked = (br.ReadInt16() != ((short)(0)));
                        break;
                    // Only the first word of WINDOW2 is read. If the Selected bit is set this
                    // sheet becomes the book's selection, and the FreezePanes bit is remembered
                    // for a later PANE record.
                    case BiffCode.WINDOW2:
                        short flags = br.ReadInt16();
                        if (((flags & ((short)(WindowSheetFlags.Selected))) != 0)) {
                            this._book.Sheets.SelectedIndex = this._book.Sheets.IndexOf(this);
                        }
                        this._hideGridLines = ((flags & ((short)(WindowSheetFlags.ShowGridLines))) == 0);
                        freezePanes = ((flags & ((short)(WindowSheetFlags.FreezePanes))) != 0);
                        break;
                    // PANE is only used when WINDOW2 came first with the FreezePanes bit set;
                    // otherwise the record is skipped by moving to the next one. The column count
                    // is read before the row count, matching the order Save writes.
                    case BiffCode.PANE:
                        if (!freezePanes) {
                            continue;
                        }
                        this.Columns.Frozen = br.ReadInt16();
                        this.Rows.Frozen = br.ReadInt16();
                        break;
                    case BiffCode.MSODRAWINGGROUP:
                    case BiffCode.MSODRAWING:
                    case BiffCode.MSODRAWINGSELECTION:
                        if ((this._opaqueTable == null)) {
                            this._opaqueTable = new OpaqueRecordList();
                        }
                        this._opaqueTable.Read(br);
                        break;
                    case BiffCode.HORIZONTALPAGEBREAK:
                        if ((this._horizontalBreaks == null)) {
                            this._horizontalBreaks = new OpaqueRecordList();
                        }
                        this._horizontalBreaks.Read(br);
                        break;
                    case BiffCode.VERTICALPAGEBREAK:
                        if ((this._verticalBreaks == null)) {
                            this._verticalBreaks = new OpaqueRecordList();
                        }
                        this._verticalBreaks.Read(br);
                        break;
                    // The leading option word is read and dropped; only the height is kept.
                    case BiffCode.DEFROWHEIGHT:
                        br.ReadInt16();
                        this._defRowHeight = br.ReadUInt16();
                        break;
                }
            }
        }
        
        /// <summary>
        /// Writes the BOUNDSHEET catalog entry. The offset written is whatever Save last recorded,
        /// so the workbook must save the sheet before this entry's offset is valid.
        /// </summary>
        internal void SaveCatalog(BiffWriter bw) {
            bw.Open(BiffCode.BOUNDSHEET);
            bw.Write(this._offset);
            bw.Write(this._hidden);
            bw.Write(this._sheetType);
            bw.WriteShortString(this._name);
            bw.Close();
        }
        
        /// <summary>
        /// The offset is taken before anything is written so it points at this sheet's BOF record.
        /// The print settings are tested through the field so saving does not create empty
        /// settings.
        /// </summary>
        internal void Save(System.IO.Stream stream) {
            this._offset = ((uint)(stream.Position));
            BiffWriter bw = new BiffWriter(stream);
            BiffRecordBOF bof = new BiffRecordBOF(StreamType.SHEET);
            bof.Save(bw);
            if ((this._printSettings != null)) {
                if ((this.PrintSettings.PrintHeaders == true)) {
                    bw.Open(BiffCode.PRINTHEADERS);
                    bw.Write(((short)(1)));
                    bw.Close();
                }
                if ((this.PrintSettings.PrintGridlines == true)) {
                    bw.Open(BiffCode.PRINTGRIDLINES);
                    bw.Write(((short)(1)));
                    bw.Close();
                }
            }
            bw.Open(BiffCode.DEFROWHEIGHT);
            bw.Write(((short)(13)));
            bw.Write(this._defRowHeight);
            bw.Close();
            // Page setup records, then the page breaks kept from loading, go out before protection
            // and column widths.
            if ((this._printSettings != null)) {
                this.PrintSettings.Write(bw);
            }
            if ((this._horizontalBreaks != null)) {
                this._horizontalBreaks.Save(bw);
            }
            if ((this._verticalBreaks != null)) {
                this._verticalBreaks.Save(bw);
            }
            // A locked sheet writes all three protection records, each with the value 1.
            if ((this.Locked == true)) {
                bw.Open(BiffCode.PROTECT);
                bw.Write(((short)(1)));
                bw.Close();
                bw.Open(BiffCode.OBJECTPROTECT);
                bw.Write(((short)(1)));
                bw.Close();
                bw.Open(BiffCode.SCENPROTECT);
                bw.Write(((short)(1)));
                bw.Close();
            }
            // The default width is written twice: in whole characters for DEFCOLWIDTH (2048
            // becomes 8) and in 1/256 units for STANDARDWIDTH.
            bw.Open(BiffCode.DEFCOLWIDTH);
            bw.Write(((ushort)(this._defColWidth / 256)));
            bw.Close();
            bw.Open(BiffCode.STANDARDWIDTH);
            bw.Write(this._defColWidth);
            bw.Close();
            this.Columns.Save(bw);
            // The used area counts every row and column, widened to cover merged ranges beyond
            // them. With 5 rows and a merged range ending at row 9, the row bound becomes 10.
            int rows = this.Rows.Count;
            int cols = this.Columns.Count;
            foreach (XLCellRange range in this._merged) {
                rows = System.Math.Max(rows, (range.RowTo + 1));
                cols = System.Math.Max(cols, (range.ColumnTo + 1));
            }
            bw.Open(BiffCode.DIMENSIONS);
            bw.Write(0);
            bw.Write(rows);
            bw.Write(((short)(0)));
            bw.Write(((short)(cols)));
            bw.Write(((short)(0)));
            bw.Close();
            this.Rows.Save(bw);
            // The inner loop has no body: it advances by the column count that XLCell.WriteRecord
            // returns for each record it writes.
            for (int row = 0; (row < this.Rows.Count); row = (row + 1)) {
                for (int col = 0; (col < this.Columns.Count); col = (col + XLCell.WriteRecord(this, bw, row, col))) {
                }
            }
            // Only the book's selected sheet is marked Selected and Displayed. Hidden gridlines
            // clear that bit, and any frozen rows or columns add the FreezePanes and RemoveSplits
            // bits.
            WindowSheetFlags flags = _defaultSheetFlags;
            if ((this.Book.Sheets.IndexOf(this) == this.Book.Sheets.SelectedIndex)) {
                flags = (flags | WindowSheetFlags.Selected);
                flags = (flags | WindowSheetFlags.Displayed);
            }
            if ((this._hideGridLines == true)) {
                flags = (flags & ~WindowSheetFlags.ShowGridLines);
            }
            if (((this.Rows.Frozen > 0) 
                        || (this.Columns.Frozen > 0))) {
                flags = (flags | WindowSheetFlags.FreezePanes);
                flags = (flags | WindowSheetFlags.RemoveSplits);
            }
            bw.Open(BiffCode.WINDOW2);
            bw.Write(((short)(flags)));
            bw.Write(((short)(0)));
            bw.Write(((short)(0)));
            bw.Write(((short)(0)));
            bw.Write(((short)(0)));
            bw.Write(((short)(0)));
            bw.Write(((short)(0)));
            bw.Write(0);
            bw.Close();
            // The pane record repeats the frozen counts as split position and top-left visible
            // cell. The active pane value is 3 when only rows are frozen (for example 2 rows and 0
            // columns), 1 when only columns are frozen and 0 when both are.
            if (((this.Rows.Frozen > 0) 
                        || (this.Columns.Frozen > 0))) {
                int rowPane = this.Rows.Frozen;
                int colPane = this.Columns.Frozen;
                int active = 3;
                if (((rowPane > 0) 
                            && (colPane == 0))) {
                    active = 3;
                }
                if (((rowPane == 0) 
                            && (colPane > 0))) {
                    active = 1;
                }
                if (((rowPane > 0) 
                            && (colPane > 0))) {
                    active = 0;
                }
                bw.Open(BiffCode.PANE);
                bw.Write(((short)(colPane)));
                bw.Write(((short)(rowPane)));
                bw.Write(((short)(rowPane)));
                bw.Write(((short)(colPane)));
                bw.Write(((byte)(active)));
                bw.Write(((byte)(0)));
                bw.Close();
            }
            // Ranges are written in MERGEDCELLS records of at most 1024 each: 2500 ranges become
            // records of 1024, 1024 and 452.
            if (((this._merged != null) 
                        && (this._merged.Count > 0))) {
                int index = 0;
                int count = this._merged.Count;
                while ((count > 0)) {
                    int length = System.Math.Min(count, 1024);
                    bw.Open(BiffCode.MERGEDCELLS);
                    bw.Write(((short)(length)));
                    for (int i = index; (i < (index + length)); i = (i + 1)) {
                        XLCellRange range = this._merged[i];
                        bw.Write(((short)(range.RowFrom)));
                        bw.Write(((short)(range.RowTo)));
                        bw.Write(((short)(range.ColumnFrom)));
                        bw.Write(((short)(range.ColumnTo)));
                    }
                    bw.Close();
                    count = (count - length);
                    index = (index + length);
                }
            }
            // The records kept unread from loading are written last, just before EOF, whatever
            // their position in the file they came from.
            if ((this._opaqueTable != null)) {
                this._opaqueTable.Save(bw);
            }
            bw.Open(BiffCode.EOF);
            bw.Close();
        }

        /// <summary>
        /// Bits of the WINDOW2 option word, read in Load and built in Save.
        /// </summary>
        internal enum WindowSheetFlags : short {
            
            ShowFormulas = 1,
            
            ShowGridLines = 2,
            
            ShowHeaders = 4,
            
            FreezePanes = 8,
            
            ShowZeros = 16,
            
            AutoGridColor = 32,
            
            RightToLeft = 64,
            
            ShowOutline = 128,
            
            RemoveSplits = 256,
            
            Selected = 512,
            
            Displayed = 1024,
            
            ShowPageBreaks = 2048,
        }
    }
}
