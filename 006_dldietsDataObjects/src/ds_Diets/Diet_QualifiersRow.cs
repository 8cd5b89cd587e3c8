/*
 * Typed wrapper over one row of the Diet_Qualifiers rowset in ds_Diets, with two columns:
 * QualifierKey at ordinal 0 and QualifierDesc at ordinal 1. Obj is the entry point, and it yields
 * null for a null row or for a row from another rowset. Every column has a typed accessor, a null
 * test, a null setter and a name constant.
 */
namespace dl_diets.DataObjects.ds_Diets
{
    public class Diet_QualifiersRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Diet_QualifiersRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Diet_QualifiersRow Obj(C1.Data.C1DataRow c1DataRow) {
            // allow the object to be null.
            if (c1DataRow == null) {
                return null;
            } else if (!c1DataRow.CheckFullRowsetName("ds_Diets", "Diet_Qualifiers")) {
                return null;
            } else {
                return new Diet_QualifiersRow(c1DataRow);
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
                return "Diet_Qualifiers";
            }
        }
        /// <summary>
        /// Ordinal 0, unboxed as int. Test IsQualifierKeyNull first if the value may be null.
        /// </summary>
        public int QualifierKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsQualifierKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetQualifierKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameQualifierKey {
            get {
                return "QualifierKey";
            }
        }
        /// <summary>
        /// Ordinal 1. The cast requires the stored value to be a string.
        /// </summary>
        public string QualifierDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsQualifierDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetQualifierDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameQualifierDesc {
            get {
                return "QualifierDesc";
            }
        }
    }
}
