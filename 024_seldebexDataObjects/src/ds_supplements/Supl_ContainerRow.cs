/*
 * Wraps one C1DataRow of the Supl_Container table view in ds_supplements. It gives typed access by
 * ordinal to an int key at 0 and a description string at 1, each with a null test, a null setter
 * and a static column name. Obj wraps only a non-null row from the matching rowset. The class has
 * no relation navigation.
 */
namespace seldebex.DataObjects.ds_supplements {
    public class Supl_ContainerRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal Supl_ContainerRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static Supl_ContainerRow Obj(C1.Data.C1DataRow row) {
            // Null for a null row or any other rowset, so callers must check the result.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplements", "Supl_Container") ? null : new Supl_ContainerRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Supl_Container";
            }
        }
        public int ContainerKey {
            get {
                // Unboxed to int with no null handling; test IsContainerKeyNull first where the
                // key may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsContainerKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetContainerKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameContainerKey {
            get {
                return "ContainerKey";
            }
        }
        public string ContainerDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsContainerDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetContainerDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameContainerDesc {
            get {
                return "ContainerDesc";
            }
        }
    }
}
