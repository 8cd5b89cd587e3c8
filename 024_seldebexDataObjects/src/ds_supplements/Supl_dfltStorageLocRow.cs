/*
 * Wraps one C1DataRow of the Supl_dfltStorageLoc table view in ds_supplements. It exposes an int
 * key at ordinal 0 and a description string at ordinal 1, each with a null test, a null setter and
 * a static column-name string. Obj is the validating entry point, and the class defines no
 * relation navigation.
 */
namespace seldebex.DataObjects.ds_supplements {
    public class Supl_dfltStorageLocRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Supl_dfltStorageLocRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static Supl_dfltStorageLocRow Obj(C1.Data.C1DataRow row) {
            // The object cast makes the null test a reference check. A row from any other rowset,
            // such as Supl_Container, yields null.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplements", "Supl_dfltStorageLoc") ? null : new Supl_dfltStorageLocRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Supl_dfltStorageLoc";
            }
        }
        public int StorageLocationKey {
            get {
                // Unboxed straight to int; call IsStorageLocationKeyNull first where the column
                // may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsStorageLocationKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetStorageLocationKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameStorageLocationKey {
            get {
                return "StorageLocationKey";
            }
        }
        /// <summary>
        /// Stored at ordinal 1. Use IsStorageLocationDescNull to tell an empty column apart, since
        /// the getter goes through GetFieldValueNotNull.
        /// </summary>
        public string StorageLocationDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsStorageLocationDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetStorageLocationDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameStorageLocationDesc {
            get {
                return "StorageLocationDesc";
            }
        }
    }
}
