/*
 * Wraps one C1DataRow from the "Recip_PrepMethod" rowset in the "ds_recipes" schema and exposes
 * PreparationMethodKey (int, 0) and PreparationMethodDesc (string, 1). Each column has a typed
 * property, an IsXNull test and a SetXNull method, all reading and writing the wrapped row
 * directly. Obj is the checked way in, and the class has no relation navigation.
 */
using C1.Data;

namespace dl_recipies.DataObjects.ds_recipes {
    public class Recip_PrepMethodRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Recip_PrepMethodRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  Recip_PrepMethodRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null for a null row, or for a row that fails the "ds_recipes" /
            // "Recip_PrepMethod" check.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("ds_recipes", "Recip_PrepMethod")) ? null : new Recip_PrepMethodRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "Recip_PrepMethod";
            }
        }

        public int PreparationMethodKey {
            get {
                // Ordinal 0, cast to int, so a database null must be caught with
                // IsPreparationMethodKeyNull before reading.
                return (int)(this._c1DataRow.GetFieldValueNotNull(0));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsPreparationMethodKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetPreparationMethodKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNamePreparationMethodKey {
            get {
                return "PreparationMethodKey";
            }
        }

        public string PreparationMethodDesc {
            get {
                // Ordinal 1; the string cast gives no null marker, so call
                // IsPreparationMethodDescNull to distinguish an empty column.
                return (string)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsPreparationMethodDescNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetPreparationMethodDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNamePreparationMethodDesc {
            get {
                return "PreparationMethodDesc";
            }
        }
    }
}
