/*
 * Wraps one row of the Facts_UOM table in the ds_lu_facts rowset, with positional access to a key
 * and a description. Obj rejects null rows and rows from other tables by returning null.
 */
namespace dl_lookups.DataObjects.ds_lu_facts {
    public class Facts_UOMRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Facts_UOMRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static Facts_UOMRow Obj(C1.Data.C1DataRow row) {
            // Both the rowset and table names are checked. A ds_lu_UOM UOM row, which has UOMKey
            // and UOMDesc at the same positions, is still refused.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_facts", "Facts_UOM")) {
                return null;
            }
            return new Facts_UOMRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Facts_UOM";
            }
        }
        public int UOMKey {
            get {
                // Position 0 is cast to int. Test IsUOMKeyNull before reading, because this getter
                // does no null test.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }
        public string UOMDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
    }
}
