/*
 * Typed wrapper over one Diet_Types row of ds_Diets, pairing DietTypeKey at ordinal 0 with
 * DietTypeDesc at ordinal 1. Instances come from Obj, which returns null for a null row or for a
 * row whose full rowset name is not ds_Diets/Diet_Types. Each column offers a typed property, a
 * null check, a null setter and a constant holding its name.
 */
namespace dl_diets.DataObjects.ds_Diets
{
    public class Diet_TypesRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Diet_TypesRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Diet_TypesRow Obj(C1.Data.C1DataRow c1DataRow) {
            // allow the object to be null.
            if (c1DataRow == null) {
                return null;
            } else if (!c1DataRow.CheckFullRowsetName("ds_Diets", "Diet_Types")) {
                return null;
            } else {
                return new Diet_TypesRow(c1DataRow);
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
                return "Diet_Types";
            }
        }
        /// <summary>
        /// Ordinal 0. The unboxing cast needs a boxed int.
        /// </summary>
        public int DietTypeKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsDietTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetDietTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        /// <summary>
        /// Lets callers refer to the column by name without a literal; it must stay in step with
        /// ordinal 0.
        /// </summary>
        public static string FieldNameDietTypeKey {
            get {
                return "DietTypeKey";
            }
        }
        /// <summary>
        /// Ordinal 1. The stored value must be a string for the cast to succeed.
        /// </summary>
        public string DietTypeDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsDietTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetDietTypeDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameDietTypeDesc {
            get {
                return "DietTypeDesc";
            }
        }
    }
}
