/*
 * Gives typed access to one row of the RecipeDrinks_Category rowset. It wraps a C1DataRow and
 * reads or writes five columns by position, 0 to 4. Callers get an instance from Obj, which
 * rejects a null row or a row from another rowset. They then use each typed property with its
 * IsXNull and SetXNull pair, and take column names from the static FieldName constants. Every
 * value lives in the wrapped row, so a change made here and a change made through Row are the same
 * change.
 */
namespace dl_recipies.DataObjects {
    public class RecipeDrinks_CategoryRow {
        /// <summary>
        /// Returns the same literal that Obj checks against. Obj does not read this property, so
        /// renaming the table means changing both strings.
        /// </summary>
        public static string TableName {
            get {
                return "RecipeDrinks_Category";
            }
        }
        
        #region RecipeCategoryKey
        
        /// <summary>
        /// Bound to column ordinal 0, not to a name, so if the rowset's columns are reordered this
        /// property reads a different column. The getter unboxes the returned object to int, so a
        /// stored value of any other type throws InvalidCastException. Call IsRecipeCategoryKeyNull
        /// first when the field may be null.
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

        /// <summary>
        /// Clears the field through the row, because the int setter has no way to store null.
        /// </summary>
        public void SetRecipeCategoryKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }
        
        #endregion
        
        #region Beverage__Class
        
        public string Beverage__Class {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsBeverage__ClassNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetBeverage__ClassNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameBeverage__Class {
            get {
                // The literal has two spaces between the words, where the property name has two
                // underscores. The two are independent, so editing one leaves the other unchanged.
                return "Beverage  Class";
            }
        }
        
        #endregion
        
        #region Beverage__Type
        
        public string Beverage__Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsBeverage__TypeNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetBeverage__TypeNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameBeverage__Type {
            get {
                return "Beverage  Type";
            }
        }
        
        #endregion
        
        #region Beverage__Category
        
        public string Beverage__Category {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsBeverage__CategoryNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetBeverage__CategoryNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameBeverage__Category {
            get {
                return "Beverage  Category";
            }
        }
        
        #endregion
        
        #region Beverage__Category_Description
        
        public string Beverage__Category_Description {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsBeverage__Category_DescriptionNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetBeverage__Category_DescriptionNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameBeverage__Category_Description {
            get {
                return "Beverage  Category Description";
            }
        }
        
        #endregion
        
        #region c1DataRow
        
        /// <summary>
        /// The only state in the class. Every accessor reads or writes through it, and Obj assigns
        /// it only after its checks pass.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipeDrinks_CategoryRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null in two cases: the row is null, or CheckFullRowsetName, called with an empty
        /// first argument and "RecipeDrinks_Category", reports false. The || short-circuits, so the
        /// name check never runs on a null row. The constructor is internal, so code outside the
        /// assembly must come through here.
        /// </summary>
        public static RecipeDrinks_CategoryRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipeDrinks_Category") == false))) {
                return null;
            }
            return new RecipeDrinks_CategoryRow(c1DataRow);
        }
        #endregion
    }
}
