/*
 * Maps one RecipeImages row to typed members over a wrapped C1DataRow. Ordinals 0 to 4 hold an int
 * key, a name, an int RecipeKey, the image bytes and notes. Obj builds an instance only for a
 * non-null row of that rowset. GetRecipesRow follows the "Recipes - RecipeImages" relation from
 * this row to its parent and wraps that parent as a RecipesRow, which is how callers get from an
 * image to its recipe.
 */
namespace dl_recipies.DataObjects {
    public class RecipeImagesRow {
        public static string TableName {
            get {
                return "RecipeImages";
            }
        }
        
        #region RecipeImageKey
        
        public int RecipeImageKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsRecipeImageKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeImageKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameRecipeImageKey {
            get {
                return "RecipeImageKey";
            }
        }
        
        #endregion
        
        #region RecipeImageName
        
        public string RecipeImageName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsRecipeImageNameNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipeImageNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameRecipeImageName {
            get {
                return "RecipeImageName";
            }
        }
        
        #endregion
        
        #region RecipeKey
        
        /// <summary>
        /// Holds a plain value. GetRecipesRow does not read it; it finds the parent through the
        /// named relation instead.
        /// </summary>
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsRecipeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecipeKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }
        
        #endregion
        
        #region RecipeImage
        
        /// <summary>
        /// The getter is a reference cast to byte[], so a stored object of any other type throws
        /// InvalidCastException. Test IsRecipeImageNull before reading an image that may be absent.
        /// </summary>
        public byte[] RecipeImage {
            get {
                return ((byte[])(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsRecipeImageNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetRecipeImageNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameRecipeImage {
            get {
                return "RecipeImage";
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
        
        #region c1DataRow
        
        /// <summary>
        /// The only state in the class. The properties, Row and GetRecipesRow all go through this
        /// same row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal RecipeImagesRow(C1.Data.C1DataRow c1DataRow) {
            this._c1DataRow = c1DataRow;
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Returns null for a null row, or for a row from a rowset other than "RecipeImages".
        /// Otherwise it returns a new wrapper over the given row.
        /// </summary>
        public static RecipeImagesRow Obj(C1.Data.C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "RecipeImages") == false))) {
                return null;
            }
            return new RecipeImagesRow(c1DataRow);
        }
        #endregion
        
        #region GetRecipesRow
        
        public RecipesRow GetRecipesRow() {
            // The relation is chosen by this exact string, including its spaces and hyphen.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Recipes - RecipeImages");
            // A missing parent is returned as null instead of a wrapper around a null row.
            if ((parentRow == null)) {
                return null;
            }
            else {
                // Uses the constructor directly rather than RecipesRow.Obj, so the parent's rowset
                // name is not checked here.
                return new RecipesRow(parentRow);
            }
        }
        
        #endregion
    }
}
