/*
 * Wraps one row of the UOMmetrics table in the ds_lu_UOM rowset, exposing four columns: a key, an
 * active flag, a UOMKey and a UOMClassKey. Obj checks the rowset and table before wrapping.
 * UOMRow.GetUOMmetricsRows builds these wrappers directly, and GetUOMRow here walks the same
 * relation back to the parent UOM row. The flag is accessed by name while its null methods use
 * position 1.
 */
namespace dl_lookups.DataObjects.ds_lu_UOM {
    public class UOMmetricsRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal UOMmetricsRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static UOMmetricsRow Obj(C1.Data.C1DataRow row) {
            // A null row or a row from any other table gives null rather than a wrapper.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_UOM", "UOMmetrics")) {
                return null;
            }
            return new UOMmetricsRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "UOMmetrics";
            }
        }
        public int UOMmetricKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMmetricKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMmetricKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMmetricKey {
            get {
                return "UOMmetricKey";
            }
        }
        public bool ActiveFlag {
            get {
                // Read and written by name through the indexer, while IsActiveFlagNull and
                // SetActiveFlagNull address position 1. Both must refer to the same column.
                return ((bool)(_c1DataRow[FieldNameActiveFlag]));
            }
            set {
                _c1DataRow[FieldNameActiveFlag] = value;
            }
        }
        public bool IsActiveFlagNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        public int UOMKey {
            get {
                // Here UOMKey is the third column, at position 2, whereas in UOMRow and
                // Facts_UOMRow it is the first. Positions cannot be copied between wrappers.
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsUOMKeyNull() {
            return (_c1DataRow.IsFieldValueNull(2));
        }
        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }
        public int UOMClassKey {
            get {
                // UOMClassKey is at position 3, the last column of this table.
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsUOMClassKeyNull() {
            return (_c1DataRow.IsFieldValueNull(3));
        }
        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        public DataObjects.ds_lu_UOM.UOMRow GetUOMRow() {
            // Uses the same relation name as UOMRow.RelationNameUOM___UOMmetrics, read from the
            // child side. A null result means no matching parent row was found.
            C1.Data.C1DataRow foreignRow = _c1DataRow.GetParentRow("UOM - UOMmetrics");
            if (foreignRow == null) {
                return null;
            }
            return new DataObjects.ds_lu_UOM.UOMRow(foreignRow);
        }
    }
}
