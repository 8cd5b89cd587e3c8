/*
 * Gives typed access to one RecipePrefab_Category row by wrapping a C1DataRow. It maps six columns
 * by position: an int key, three meal strings, a bool flag and a description. Obj builds a wrapper
 * only for a non-null row whose rowset name is "RecipePrefab_Category". Every property reads or
 * writes that row directly, with IsXNull and SetXNull for null handling and static FieldName
 * strings giving the column names, which use spaces where the properties use underscores.
 */
namespace dl_recipies.DataObjects {
    public class RecipePrefab_CategoryRow {
        public static string TableName {
            get {
                return "RecipePrefab_Category";
            }
        }
        
        #region RecipeCategoryKey
        
        /// <summary>
        /// The key is at ordinal 0. The int unbox throws InvalidCastException for any other stored
        /// type, so check IsRecipeCategoryKeyNull first when a null is possible.
        /// </summary>
        public int RecipeCategoryKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsRecipeCategoryKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeCategoryKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }
        
        #endregion
        
        #region Meal_Class
        
        /// <summary>
        /// Meal_Class is at ordinal 1 and Meal_Type at ordinal 2. RecipePrefab_InfoRow stores these
        /// two the other way round, so accessors cannot be copied between the two classes.
        /// </summary>
        public string Meal_Class {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMeal_ClassNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetMeal_ClassNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMeal_Class {
            get {
                return "Meal Class";
            }
        }
        
        #endregion
        
        #region Meal_Type
        
        public string Meal_Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsMeal_TypeNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetMeal_TypeNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameMeal_Type {
            get {
                return "Meal Type";
            }
        }
        
        #endregion
        
        #region Meal_Category
        
        public string Meal_Category {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsMeal_CategoryNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetMeal_CategoryNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameMeal_Category {
            get {
                return "Meal Category";
            }
        }
        
        #endregion
        
        #region PrefabFlag
        
        /// <summary>
        /// PrefabFlag is at ordinal 4 here but ordinal 3 in RecipePrefab_InfoRow. The bool unbox
        /// throws if the stored object is not a boxed bool.
        /// </summary>
        public bool PrefabFlag {
            get {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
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
        
        #endregion
        
        #region Meal_Category_Description
        
        /// <summary>
        /// Ordinal 5 is the last column. Obj does not check the column count, so only the first
        /// access shows whether it exists.
        /// </summary>
        public string Meal_Category_Description {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsMeal_Category_DescriptionNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetMeal_Category_DescriptionNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameMeal_Category_Description {
            get {
                return "Meal Category Description";
            }
        }
        
        #endregion
        
        #region c1DataRow
        
        /// <summary>
        /// The only state in the class, shared by every accessor and exposed through Row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipePrefab_CategoryRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null for a null row, or when CheckFullRowsetName reports the row is not from
        /// "RecipePrefab_Category". The literal is repeated here rather than read from TableName.
        /// </summary>
        public static RecipePrefab_CategoryRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipePrefab_Category") == false))) {
                return null;
            }
            return new RecipePrefab_CategoryRow(c1DataRow);
        }
        #endregion
    }
}
