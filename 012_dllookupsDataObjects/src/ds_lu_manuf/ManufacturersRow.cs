/*
 * Wraps one row of the Manufacturers table in the ds_lu_manuf rowset, with a positional key and
 * description and a flag addressed by name. Obj returns the wrapper only for rows of that rowset
 * and table. All reads and writes go straight through to the wrapped row.
 */
namespace dl_lookups.DataObjects.ds_lu_manuf {
    public class ManufacturersRow {
        /// <summary>
        /// The single wrapped row. Setters write into it immediately, so the wrapper holds no
        /// pending changes of its own.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        internal ManufacturersRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static ManufacturersRow Obj(C1.Data.C1DataRow row) {
            // A null row, or a row from any rowset other than ds_lu_manuf or any table other than
            // Manufacturers, gives null.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_manuf", "Manufacturers")) {
                return null;
            }
            return new ManufacturersRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Manufacturers";
            }
        }
        public int ManufacturerKey {
            get {
                // Position 0 is cast to int. Test IsManufacturerKeyNull first, since the getter
                // does no null test.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsManufacturerKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetManufacturerKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameManufacturerKey {
            get {
                return "ManufacturerKey";
            }
        }
        public string ManufacturerDesc {
            get {
                // Position 1 is cast to string. Use IsManufacturerDescNull to detect a missing
                // description.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsManufacturerDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetManufacturerDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameManufacturerDesc {
            get {
                return "ManufacturerDesc";
            }
        }
        public bool ManufacturerActiveFlag {
            get {
                // Read and written by name through the indexer, while IsManufacturerActiveFlagNull
                // and SetManufacturerActiveFlagNull address position 2. Both must point at the
                // same column.
                return ((bool)(_c1DataRow[FieldNameManufacturerActiveFlag]));
            }
            set {
                _c1DataRow[FieldNameManufacturerActiveFlag] = value;
            }
        }
        public bool IsManufacturerActiveFlagNull() {
            return (_c1DataRow.IsFieldValueNull(2));
        }
        public void SetManufacturerActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameManufacturerActiveFlag {
            get {
                return "ManufacturerActiveFlag";
            }
        }
    }
}
