/*
 * Wraps one row of the Meal_recipes rowset, mapping an integer recipe key and six text columns,
 * positions 0 through 6, to typed properties. Each column also has a null test, a null setter and
 * a static stored-name property, and all reads and writes go straight to the wrapped row. The
 * class has no relation navigation, so recipes are reached only through Obj or from code inside
 * the assembly.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class Meal_recipesRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Meal_recipesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Gives null when the row is null or when CheckFullRowsetName reports it is not from
        /// Meal_recipes.
        /// </summary>
        public static Meal_recipesRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "Meal_recipes") == false)) {
                return null;
            }

            return new Meal_recipesRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "Meal_recipes";
            }
        }

        public int RecipeKey {
            get {
                // RecipeKey is the only non-string column; its getter unboxes to int, so a stored
                // long or short throws instead of being converted.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecipeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public string RecipeName {
            get {
                // The string properties cast rather than convert, so a stored value of another
                // type throws InvalidCastException instead of being turned into text.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Tests column 1 for null through the row; the RecipeName getter makes no such test before
        /// it casts.
        /// </summary>
        public bool IsRecipeNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipeNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecipeName {
            get {
                return "RecipeName";
            }
        }

        public string RecipeCategoryDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsRecipeCategoryDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecipeCategoryDescNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameRecipeCategoryDesc {
            get {
                return "RecipeCategoryDesc";
            }
        }

        public string RecipeTypeDesc {
            get {
                // The category, type and class descriptions occupy positions 2, 3 and 4 in that
                // order, so reordering the rowset's columns would make these properties read the
                // wrong column.
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsRecipeTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetRecipeTypeDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameRecipeTypeDesc {
            get {
                return "RecipeTypeDesc";
            }
        }

        public string RecipeClassDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsRecipeClassDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetRecipeClassDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameRecipeClassDesc {
            get {
                return "RecipeClassDesc";
            }
        }

        public string MealTypeDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsMealTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetMealTypeDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameMealTypeDesc {
            get {
                return "MealTypeDesc";
            }
        }

        public string Recipe {
            get {
                // Column 6 is the last position used, so the rowset needs at least seven columns
                // for these indexes to be valid.
                return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsRecipeNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetRecipeNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameRecipe {
            get {
                // All seven stored names in this class equal their property names, with no spaces.
                return "Recipe";
            }
        }
    }
}
#pragma warning restore 1591
