/*
 * Wraps one row of the UOMConversions table in the ds_lu_UOM rowset with typed accessors, so
 * callers read and write its six columns by property rather than by position. Obj is the checked
 * entry point: it returns null unless the row belongs to that rowset and table. Sibling classes
 * that already know the row's table use the internal constructor, which skips the check. Each
 * column has a getter and setter, a null test, a null setter and a static field-name constant.
 * GetUOM_BaseRow follows one relation up to the owning UOM_Base row.
 */
namespace dl_lookups.DataObjects.ds_lu_UOM {
    public class UOMConversionsRow {
        /// <summary>
        /// This is the only state, and every accessor reads or writes through it. Changes therefore
        /// land in the wrapped row itself, not in a copy held by this object.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        internal UOMConversionsRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static UOMConversionsRow Obj(C1.Data.C1DataRow row) {
            // A null row and a row from any other rowset or table both give null, so callers must
            // test the result. For example, a row from ds_lu_UOM's UOM table passed here returns
            // null.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_UOM", "UOMConversions")) {
                return null;
            }
            return new UOMConversionsRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "UOMConversions";
            }
        }
        public int UOMConversionKey {
            get {
                // Reads column 0 by position, so the index must match the table's column order.
                // The getter does no null test of its own, so rule out a null value with
                // IsUOMConversionKeyNull first.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMConversionKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMConversionKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMConversionKey {
            get {
                return "UOMConversionKey";
            }
        }
        public int UOMBaseKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMBaseKeyNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetUOMBaseKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMBaseKey {
            get {
                return "UOMBaseKey";
            }
        }
        public int UOMTargetKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsUOMTargetKeyNull() {
            return (_c1DataRow.IsFieldValueNull(2));
        }
        public void SetUOMTargetKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameUOMTargetKey {
            get {
                return "UOMTargetKey";
            }
        }
        public float ConversionFactor {
            get {
                // The value is cast straight to float, so no widening, rounding or unit handling
                // happens in this wrapper.
                return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsConversionFactorNull() {
            return (_c1DataRow.IsFieldValueNull(3));
        }
        public void SetConversionFactorNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameConversionFactor {
            get {
                return "ConversionFactor";
            }
        }
        public string UOMConversionDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsUOMConversionDescNull() {
            return (_c1DataRow.IsFieldValueNull(4));
        }
        public void SetUOMConversionDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameUOMConversionDesc {
            get {
                return "UOMConversionDesc";
            }
        }
        public bool ActiveFlag {
            get {
                // Unlike the other columns, this one is read and written by name through the
                // indexer, while IsActiveFlagNull and SetActiveFlagNull use position 5. The name
                // and the position must keep pointing at the same column.
                return ((bool)(_c1DataRow[FieldNameActiveFlag]));
            }
            set {
                _c1DataRow[FieldNameActiveFlag] = value;
            }
        }
        public bool IsActiveFlagNull() {
            return (_c1DataRow.IsFieldValueNull(5));
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        public DataObjects.ds_lu_UOM.UOM_BaseRow GetUOM_BaseRow() {
            // The relation name must match the one defined in the rowset exactly. When there is no
            // parent row, the method returns null rather than an empty wrapper.
            C1.Data.C1DataRow foreignRow = _c1DataRow.GetParentRow("UOM_Base - UOMConversions");
            if (foreignRow == null) {
                return null;
            }
            return new DataObjects.ds_lu_UOM.UOM_BaseRow(foreignRow);
        }
    }
}
