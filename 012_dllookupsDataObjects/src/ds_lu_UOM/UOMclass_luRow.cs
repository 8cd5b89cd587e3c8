/*
 * Wraps one row of the UOMclass_lu table in the ds_lu_UOM rowset, with typed access to a key and a
 * description, both addressed by position. Obj returns null for a null row or one from another
 * table. This class offers no relation navigation.
 */
namespace dl_lookups.DataObjects.ds_lu_UOM {
    public class UOMclass_luRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal UOMclass_luRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static UOMclass_luRow Obj(C1.Data.C1DataRow row) {
            // Both the rowset and table names must match. So a UOMmetrics row, which also carries
            // a UOMClassKey column, is still rejected here.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_UOM", "UOMclass_lu")) {
                return null;
            }
            return new UOMclass_luRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "UOMclass_lu";
            }
        }
        public int UOMClassKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMClassKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        public string UOMClassDesc {
            get {
                // Read by position 1 and cast to string. Check IsUOMClassDescNull first, since
                // this getter does no null test.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMClassDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetUOMClassDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMClassDesc {
            get {
                return "UOMClassDesc";
            }
        }
    }
}
