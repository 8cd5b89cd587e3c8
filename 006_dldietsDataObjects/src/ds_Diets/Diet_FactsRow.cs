/*
 * Typed wrapper over one row of the Diet_Facts rowset in ds_Diets, exposing three columns by
 * ordinal: the key at 0, a description at 1 and a unit-of-measure description at 2. Callers get
 * instances through Obj, which returns null for a null row or for a row from another rowset. Each
 * column has a typed property, a null test, a null setter and a name constant.
 */
namespace dl_diets.DataObjects.ds_Diets
{
    public class Diet_FactsRow {
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal, and accepts any row without checks, so outside code relies on Obj for
        /// validation.
        /// </summary>
        internal Diet_FactsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Diet_FactsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // allow the object to be null.
            if (c1DataRow == null) {
                return null;
            } else if (!c1DataRow.CheckFullRowsetName("ds_Diets", "Diet_Facts")) {
                return null;
            } else {
                return new Diet_FactsRow(c1DataRow);
            }
        }
        /// <summary>Typed datarow object.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Diet_Facts";
            }
        }
        /// <summary>
        /// Ordinal 0. The cast unboxes and needs a boxed int.
        /// </summary>
        public int FactKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsFactKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetFactKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameFactKey {
            get {
                return "FactKey";
            }
        }
        /// <summary>
        /// Ordinal 1. The string cast succeeds only if the stored value is a string.
        /// </summary>
        public string FactDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsFactDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetFactDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameFactDesc {
            get {
                return "FactDesc";
            }
        }
        /// <summary>
        /// Ordinal 2, with the same cast rule as FactDesc.
        /// </summary>
        public string FactUOMDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsFactUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetFactUOMDescNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameFactUOMDesc {
            get {
                return "FactUOMDesc";
            }
        }
    }
}
