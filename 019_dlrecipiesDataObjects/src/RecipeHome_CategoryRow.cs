/*
 * Wraps one row of RecipeHome_Category in a typed class that maps six columns by position.
 * Ordinals 0 to 2 are strings, 3 is an int key, 4 is a description and 5 is a second int key.
 * Instances come from Obj, which accepts only a non-null row that belongs to that rowset. Each
 * property reads and writes the wrapped C1DataRow directly. IsXNull and SetXNull handle nulls, and
 * the static FieldName strings give the column names.
 */
namespace dl_recipies.DataObjects {
    public class RecipeHome_CategoryRow {
        public static string TableName {
            get {
                return "RecipeHome_Category";
            }
        }
        
        #region Recipe_Class
        
        public string Recipe_Class {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsRecipe_ClassNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipe_ClassNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameRecipe_Class {
            get {
                // The column name differs from the property name: it has a space where the
                // property has an underscore, for example Recipe_Class versus "Recipe Class". Code
                // that needs the column's name should take it from here.
                return "Recipe Class";
            }
        }
        
        #endregion
        
        #region Recipe_Type
        
        public string Recipe_Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsRecipe_TypeNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipe_TypeNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameRecipe_Type {
            get {
                return "Recipe Type";
            }
        }
        
        #endregion
        
        #region Recipe_Category
        
        public string Recipe_Category {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsRecipe_CategoryNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecipe_CategoryNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameRecipe_Category {
            get {
                return "Recipe Category";
            }
        }
        
        #endregion
        
        #region RecipeCategoryKey
        
        /// <summary>
        /// In this table the category key sits at ordinal 3, while RecipeDrinks_CategoryRow keeps
        /// its RecipeCategoryKey at ordinal 0. The indexes follow each table's own column order and
        /// cannot be copied between wrappers. Unboxing to int throws InvalidCastException for any
        /// other stored type.
        /// </summary>
        public int RecipeCategoryKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsRecipeCategoryKeyNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// This is the only way to clear the key, since the int setter cannot carry null.
        /// </summary>
        public void SetRecipeCategoryKeyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }
        
        #endregion
        
        #region Recipe_Category_Description
        
        public string Recipe_Category_Description {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsRecipe_Category_DescriptionNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetRecipe_Category_DescriptionNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameRecipe_Category_Description {
            get {
                return "Recipe Category Description";
            }
        }
        
        #endregion
        
        #region RecipeClassKey
        
        /// <summary>
        /// Ordinal 5 is the highest index used here. Obj checks only the rowset name, not the
        /// column count, so nothing before the first access confirms that this column exists.
        /// </summary>
        public int RecipeClassKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsRecipeClassKeyNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetRecipeClassKeyNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameRecipeClassKey {
            get {
                return "RecipeClassKey";
            }
        }
        
        #endregion
        
        #region c1DataRow
        
        /// <summary>
        /// The only state in the class, set once by the constructor and shared by every accessor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipeHome_CategoryRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null for a null row, or for a row whose rowset name does not match
        /// "RecipeHome_Category". The short-circuit keeps CheckFullRowsetName from being called on
        /// null.
        /// </summary>
        public static RecipeHome_CategoryRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipeHome_Category") == false))) {
                return null;
            }
            return new RecipeHome_CategoryRow(c1DataRow);
        }
        #endregion
    }
}
