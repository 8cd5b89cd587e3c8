/*
 * Wraps one RecipePrefab_Info row in a typed class over a C1DataRow, mapping four columns: an int
 * key, two meal strings and a bool flag. Obj creates the wrapper only for a non-null row from the
 * "RecipePrefab_Info" rowset. Each property then reads or writes the wrapped row at a fixed
 * ordinal, with IsXNull and SetXNull for nulls.
 */
namespace dl_recipies.DataObjects {
    public class RecipePrefab_InfoRow {
        public static string TableName {
            get {
                return "RecipePrefab_Info";
            }
        }
        
        #region RecipeTypeKey
        
        /// <summary>
        /// The int unbox at ordinal 0 throws InvalidCastException for any other stored type, so
        /// test IsRecipeTypeKeyNull first.
        /// </summary>
        public int RecipeTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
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
        
        #endregion
        
        #region Meal_Type
        
        /// <summary>
        /// Meal_Type is at ordinal 1 and Meal_Class at ordinal 2, the reverse of
        /// RecipePrefab_CategoryRow. Copying indexes from that class would swap the two values.
        /// </summary>
        public string Meal_Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMeal_TypeNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetMeal_TypeNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMeal_Type {
            get {
                return "Meal Type";
            }
        }
        
        #endregion
        
        #region Meal_Class
        
        public string Meal_Class {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsMeal_ClassNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetMeal_ClassNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameMeal_Class {
            get {
                return "Meal Class";
            }
        }
        
        #endregion
        
        #region PrefabFlag
        
        /// <summary>
        /// At ordinal 3 here, not 4 as in RecipePrefab_CategoryRow. The getter unboxes, so a stored
        /// integer throws instead of converting to bool.
        /// </summary>
        public bool PrefabFlag {
            get {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsPrefabFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetPrefabFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNamePrefabFlag {
            get {
                return "PrefabFlag";
            }
        }
        
        #endregion
        
        #region c1DataRow
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipePrefab_InfoRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null for a null row, or for a row whose rowset name is not "RecipePrefab_Info".
        /// Otherwise it wraps the row as given.
        /// </summary>
        public static RecipePrefab_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipePrefab_Info") == false))) {
                return null;
            }
            return new RecipePrefab_InfoRow(c1DataRow);
        }
        #endregion
    }
}
