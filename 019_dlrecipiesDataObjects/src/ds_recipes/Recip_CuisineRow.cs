/*
 * Wraps one C1DataRow from the "Recip_Cuisine" rowset in the "ds_recipes" schema and exposes
 * CountryKey (int, 0) and CuisineDesc (string, 1). Each column has an IsXNull test and a SetXNull
 * method. Obj is the checked way in. Unlike the top-level wrappers, the class publishes
 * TableViewName rather than TableName, and it has no relation navigation.
 */
using C1.Data;

namespace dl_recipies.DataObjects.ds_recipes {
    public class Recip_CuisineRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Recip_CuisineRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  Recip_CuisineRow Obj(C1.Data.C1DataRow dataRow) {
            // The check uses "ds_recipes" as its first argument. A row that passes the top-level
            // wrappers' empty-schema check is not assumed to pass this one.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("ds_recipes", "Recip_Cuisine")) ? null : new Recip_CuisineRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "Recip_Cuisine";
            }
        }

        public int CountryKey {
            get {
                // Ordinal 0, cast to int, so test IsCountryKeyNull before reading a row that may
                // lack a value.
                return (int)(this._c1DataRow.GetFieldValueNotNull(0));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsCountryKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetCountryKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameCountryKey {
            get {
                return "CountryKey";
            }
        }

        public string CuisineDesc {
            get {
                // Ordinal 1; a null description is seen only through IsCuisineDescNull.
                return (string)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsCuisineDescNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetCuisineDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameCuisineDesc {
            get {
                return "CuisineDesc";
            }
        }
    }
}
