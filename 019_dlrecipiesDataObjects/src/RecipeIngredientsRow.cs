/*
 * Wraps one RecipeIngredients row in a typed class over a C1DataRow, mapping nine columns by
 * ordinal. They include several int keys, a sequence number, two flags, a float amount and notes.
 * Obj creates an instance only for a non-null row from that rowset, and every property then reads
 * or writes that row in place. Two navigation methods follow named relations upward, one to the
 * IngredientCookMethods parent and one to the Recipes parent. Each returns null when the row has
 * no parent through that relation. Value-type columns that may be null are tested with IsXNull and
 * cleared with SetXNull, because those properties cannot carry null.
 */
namespace dl_recipies.DataObjects {
    public class RecipeIngredientsRow {
        public static string TableName {
            get {
                return "RecipeIngredients";
            }
        }
        
        #region RecipeIngredientKey
        
        public int RecipeIngredientKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsRecipeIngredientKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeIngredientKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameRecipeIngredientKey {
            get {
                return "RecipeIngredientKey";
            }
        }
        
        #endregion
        
        #region Seq
        
        /// <summary>
        /// Seq is stored at ordinal 1. Nothing in this class orders rows by it, so any ordering is
        /// left to callers.
        /// </summary>
        public int Seq {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSeqNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetSeqNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSeq {
            get {
                return "Seq";
            }
        }
        
        #endregion
        
        #region ActiveFlag
        
        /// <summary>
        /// The getter unboxes to bool, so a stored integer such as 0 or 1 throws
        /// InvalidCastException instead of converting.
        /// </summary>
        public bool ActiveFlag {
            get {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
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
        
        #endregion
        
        #region Amount
        
        /// <summary>
        /// Unboxing to float succeeds only when the row holds a boxed System.Single. If the stored
        /// object is a boxed double, such as 1.5 held as double, the cast throws
        /// InvalidCastException rather than narrowing. The setter passes the float as given.
        /// </summary>
        public float Amount {
            get {
                return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsAmountNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetAmountNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameAmount {
            get {
                return "Amount";
            }
        }
        
        #endregion
        
        #region Notes
        
        public string Notes {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsNotesNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetNotesNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        #endregion
        
        #region PreparationMethodKey
        
        /// <summary>
        /// Unlike the cook-method and recipe columns, this key has no matching parent getter in the
        /// class.
        /// </summary>
        public int PreparationMethodKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsPreparationMethodKeyNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetPreparationMethodKeyNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNamePreparationMethodKey {
            get {
                return "PreparationMethodKey";
            }
        }
        
        #endregion
        
        #region OptionalFlag
        
        /// <summary>
        /// This is a second bool at ordinal 6, with the same unboxing rule as ActiveFlag.
        /// </summary>
        public bool OptionalFlag {
            get {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsOptionalFlagNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetOptionalFlagNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameOptionalFlag {
            get {
                return "OptionalFlag";
            }
        }
        
        #endregion
        
        #region IngredientCookMethodKey
        
        public int IngredientCookMethodKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsIngredientCookMethodKeyNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetIngredientCookMethodKeyNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameIngredientCookMethodKey {
            get {
                return "IngredientCookMethodKey";
            }
        }
        
        #endregion
        
        #region RecipeKey
        
        /// <summary>
        /// Ordinal 8 is the last column mapped. GetRecipesRow does not read this value; it uses the
        /// relation instead.
        /// </summary>
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        
        public bool IsRecipeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        public void SetRecipeKeyNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }
        
        #endregion
        
        #region c1DataRow
        
        /// <summary>
        /// The only state in the class. Both navigation methods start from this row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipeIngredientsRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null for a null row, or for a row outside the "RecipeIngredients" rowset. The ||
        /// stops before the name check when the row is null.
        /// </summary>
        public static RecipeIngredientsRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipeIngredients") == false))) {
                return null;
            }
            return new RecipeIngredientsRow(c1DataRow);
        }
        #endregion
        
        #region GetIngredientCookMethodsRow
        
        public IngredientCookMethodsRow GetIngredientCookMethodsRow() {
            // Looks up the parent by relation name. If no cook-method row is linked, the method
            // returns null instead of a wrapper.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("IngredientCookMethods - RecipeIngredients");
            if ((parentRow == null)) {
                return null;
            }
            else {
                // Wraps through the constructor, so the parent's rowset name is not checked the
                // way Obj would check it.
                return new IngredientCookMethodsRow(parentRow);
            }
        }
        #endregion
        
        #region GetRecipesRow
        
        public RecipesRow GetRecipesRow() {
            // Same pattern for the recipe relation: a null parent passes through as null, and a
            // non-null one is wrapped without a rowset check.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Recipes - RecipeIngredients");
            if ((parentRow == null)) {
                return null;
            }
            else {
                return new RecipesRow(parentRow);
            }
        }
        #endregion
    }
}
