/*
 * Wraps one C1DataRow from the "RecipeType_Info" rowset with three columns: RecipeTypeKey (int,
 * 0), RecipeTypeDesc (string, 1) and RecipeClassDesc (string, 2). Each column has a typed
 * property, an IsXNull test and a SetXNull method, and all of them go straight to the wrapped row
 * with no caching. Obj is the checked way in. The class has no relation navigation, so an instance
 * can reach only its own row.
 */
using C1.Data;

namespace dl_recipies.DataObjects {
    public class RecipeType_InfoRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Does no rowset check; a row from another rowset would be read with the wrong column
        /// meanings.
        /// </summary>
        internal RecipeType_InfoRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  RecipeType_InfoRow Obj(C1.Data.C1DataRow dataRow) {
            // The empty first argument matches the other top-level wrappers. The classes under
            // ds_recipes pass "ds_recipes" here instead.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("", "RecipeType_Info")) ? null : new RecipeType_InfoRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "RecipeType_Info";
            }
        }

        public int RecipeTypeKey {
            get {
                // The value is read by ordinal 0 and cast to int, so test IsRecipeTypeKeyNull
                // first when the column may be empty.
                return (int)(this._c1DataRow.GetFieldValueNotNull(0));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecipeTypeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeTypeKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecipeTypeKey {
            get {
                return "RecipeTypeKey";
            }
        }

        public string RecipeTypeDesc {
            get {
                // Ordinal 1; the string cast gives callers no way to tell a database null from a
                // value, so use IsRecipeTypeDescNull for that.
                return (string)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecipeTypeDescNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipeTypeDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecipeTypeDesc {
            get {
                return "RecipeTypeDesc";
            }
        }

        public string RecipeClassDesc {
            get {
                // Here the class description is stored as a string column, whereas RecipeTypesRow
                // holds a RecipeClassKey and reaches its class through a parent relation.
                return (string)(this._c1DataRow.GetFieldValueNotNull(2));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsRecipeClassDescNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecipeClassDescNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameRecipeClassDesc {
            get {
                return "RecipeClassDesc";
            }
        }
    }
}
