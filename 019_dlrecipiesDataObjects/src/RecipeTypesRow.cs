/*
 * Wraps one C1DataRow from the "RecipeTypes" rowset: two int keys, one description and four bool
 * flags at ordinals 0 to 6. Reads and writes go directly to the wrapped row by ordinal, and each
 * column also gets an IsXNull test and a SetXNull method. GetRecipeClassesRow navigates up through
 * the "RecipeClasses - RecipeTypes" relation. GetRecipeCategoriesRows navigates down through
 * "RecipeTypes - RecipeCategories". Only the child relation name is published as a constant.
 */
using C1.Data;

namespace dl_recipies.DataObjects {
    public class RecipeTypesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Performs no rowset check. Inside the shown code, only Obj calls it, and Obj has already
        /// tested the row.
        /// </summary>
        internal RecipeTypesRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  RecipeTypesRow Obj(C1.Data.C1DataRow dataRow) {
            // Null in, or a row that fails the "RecipeTypes" check, gives null out rather than an
            // exception.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("", "RecipeTypes")) ? null : new RecipeTypesRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "RecipeTypes";
            }
        }

        public int RecipeTypeKey {
            get {
                // Ordinal 0 must stay the first column of the rowset; the cast to int means an
                // empty column has to be detected with IsRecipeTypeKeyNull.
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

        public int RecipeClassKey {
            get {
                // Setting this key only changes the field. GetRecipeClassesRow resolves its parent
                // through the named relation on each call, so it does not use a value cached in
                // this object.
                return (int)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecipeClassKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipeClassKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecipeClassKey {
            get {
                return "RecipeClassKey";
            }
        }

        public bool ActiveFlag {
            get {
                // Cast to bool, so a database null cannot come back as false; check
                // IsActiveFlagNull first. The same holds for PrefabFlag, RawFlag and BeverageFlag
                // at ordinals 4, 5 and 6.
                return (bool)(this._c1DataRow.GetFieldValueNotNull(2));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }

        public string RecipeTypeDesc {
            get {
                // Ordinal 3, between the ActiveFlag and PrefabFlag booleans; an index mix-up here
                // would fail at the cast rather than silently.
                return (string)(this._c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsRecipeTypeDescNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetRecipeTypeDescNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameRecipeTypeDesc {
            get {
                return "RecipeTypeDesc";
            }
        }

        public bool PrefabFlag {
            get {
                return (bool)(this._c1DataRow.GetFieldValueNotNull(4));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsPrefabFlagNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetPrefabFlagNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNamePrefabFlag {
            get {
                return "PrefabFlag";
            }
        }

        public bool RawFlag {
            get {
                return (bool)(this._c1DataRow.GetFieldValueNotNull(5));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsRawFlagNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetRawFlagNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameRawFlag {
            get {
                return "RawFlag";
            }
        }

        public bool BeverageFlag {
            get {
                return (bool)(this._c1DataRow.GetFieldValueNotNull(6));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsBeverageFlagNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetBeverageFlagNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameBeverageFlag {
            get {
                return "BeverageFlag";
            }
        }

        public RecipeClassesRow GetRecipeClassesRow() {
            // Returns null when the relation yields no parent row; otherwise it wraps the row
            // without an Obj-style check.
            C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("RecipeClasses - RecipeTypes");
            return ((dr == null) ? null : new RecipeClassesRow(dr));
        }

        public RecipeCategoriesRow[] GetRecipeCategoriesRows() {
            // Each call builds new wrappers, so two calls return different array and wrapper
            // objects even for the same children.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("RecipeTypes - RecipeCategories");
            int len = drs.Length;
            RecipeCategoriesRow[] rows = new RecipeCategoriesRow[len];
            // One wrapper per child row, in the order GetChildRows returned them; for example,
            // four category rows give a four-element array with index 0 wrapping drs[0].
            for (int i = 0; (i < len); i++) {
                rows[i] = new RecipeCategoriesRow(drs[i]);
            }
            return rows;
        }

        /// <summary>
        /// Must stay equal to the literal passed to GetChildRows above, because the method does not
        /// use this constant.
        /// </summary>
        public static string RelationNameRecipeTypes___RecipeCategories {
            get {
                return "RecipeTypes - RecipeCategories";
            }
        }
    }
}
