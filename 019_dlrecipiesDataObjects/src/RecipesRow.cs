/*
 * Wraps one C1DataRow from the "Recipes" rowset, which is the hub of these wrappers. It has eleven
 * typed columns at ordinals 0 to 10 (ints, a string name, text fields, a bool flag and a float),
 * each with an IsXNull test and a SetXNull method. GetRecip_MealTypesRow walks up to a meal type
 * through a named relation. Seven Get...Rows methods wrap child rows from related rowsets, and
 * each child relation name has a matching RelationName constant. RecipesRow instances come from
 * Obj or from child wrappers such as Recip_InfoRow.GetRecipesRow, which call the internal
 * constructor.
 */
using C1.Data;

namespace dl_recipies.DataObjects {
    public class RecipesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Does no rowset check; it is also used by Recip_InfoRow.GetRecipesRow on whatever parent
        /// row the relation returns.
        /// </summary>
        internal RecipesRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  RecipesRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null when the row is null or fails the rowset check against an empty schema
            // and "Recipes".
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("", "Recipes")) ? null : new RecipesRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "Recipes";
            }
        }

        public int RecipeKey {
            get {
                // Ordinal 0; an empty value must be detected with IsRecipeKeyNull, because the
                // cast to int cannot represent it.
                return (int)(this._c1DataRow.GetFieldValueNotNull(0));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecipeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecipeKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public int MealTypeKey {
            get {
                // Ordinal 1. GetRecip_MealTypesRow does not read this field; it resolves the
                // parent through the relation.
                return (int)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsMealTypeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetMealTypeKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameMealTypeKey {
            get {
                return "MealTypeKey";
            }
        }

        public string RecipeName {
            get {
                // Ordinal 2; as with the other string columns, a database null is seen only
                // through IsRecipeNameNull.
                return (string)(this._c1DataRow.GetFieldValueNotNull(2));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsRecipeNameNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecipeNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameRecipeName {
            get {
                return "RecipeName";
            }
        }

        public bool ActiveFlag {
            get {
                // Cast to bool at ordinal 3, so a null flag must be detected with IsActiveFlagNull
                // rather than read as false.
                return (bool)(this._c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }

        public int RecipeCategoryKey {
            get {
                // Ordinal 4; this wrapper holds only the key and has no accessor that reaches a
                // category row.
                return (int)(this._c1DataRow.GetFieldValueNotNull(4));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsRecipeCategoryKeyNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetRecipeCategoryKeyNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }

        public float FeedsQty {
            get {
                // An unboxing cast needs the exact boxed type, so the stored value must be a
                // single-precision float. A value boxed as double, such as 4.0 from a double
                // column, would fail this cast.
                return (float)(this._c1DataRow.GetFieldValueNotNull(5));
            }
            set {
                // The value is passed as a boxed float, which matches what the getter expects to
                // unbox.
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsFeedsQtyNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetFeedsQtyNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameFeedsQty {
            get {
                return "FeedsQty";
            }
        }

        public int CountryKey {
            get {
                // Ordinal 6; no relation accessor here reaches a cuisine row, so only the number
                // is available from this class.
                return (int)(this._c1DataRow.GetFieldValueNotNull(6));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsCountryKeyNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetCountryKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameCountryKey {
            get {
                return "CountryKey";
            }
        }

        public string Instructions {
            get {
                // Ordinal 7. Like RecipeSource at ordinal 8, it is read with a string cast, so
                // nulls need IsInstructionsNull.
                return (string)(this._c1DataRow.GetFieldValueNotNull(7));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsInstructionsNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetInstructionsNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameInstructions {
            get {
                return "Instructions";
            }
        }

        public string RecipeSource {
            get {
                return (string)(this._c1DataRow.GetFieldValueNotNull(8));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        public bool IsRecipeSourceNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        public void SetRecipeSourceNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameRecipeSource {
            get {
                return "RecipeSource";
            }
        }

        public int TempID {
            get {
                // Ordinal 9, read as int like the other keys; it needs its own null test before
                // reading.
                return (int)(this._c1DataRow.GetFieldValueNotNull(9));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }

        public bool IsTempIDNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }

        public void SetTempIDNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameTempID {
            get {
                return "TempID";
            }
        }

        public int PrepTime {
            get {
                // Ordinal 10, the last column. Adding columns means extending the ordinals past 10
                // in the same order as the rowset.
                return (int)(this._c1DataRow.GetFieldValueNotNull(10));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }

        public bool IsPrepTimeNull() {
            return this._c1DataRow.IsFieldValueNull(10);
        }

        public void SetPrepTimeNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }

        public static string FieldNamePrepTime {
            get {
                return "PrepTime";
            }
        }

        public Recip_MealTypesRow GetRecip_MealTypesRow() {
            // The relation name puts Recip_MealTypes as the parent. Unlike the child relations, it
            // has no RelationName constant, so the literal is its only copy.
            C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("Recip_MealTypes - Recipes");
            return ((dr == null) ? null : new Recip_MealTypesRow(dr));
        }

        public Recip_CostRow[] GetRecip_CostRows() {
            // Each call wraps the child rows in new Recip_CostRow objects through the internal
            // constructor, skipping Obj's rowset check.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - Recip_Cost");
            int len = drs.Length;
            Recip_CostRow[] rows = new Recip_CostRow[len];
            // The result has exactly as many entries as drs, in the same order. For example, two
            // cost rows give rows[0] and rows[1] wrapping drs[0] and drs[1].
            for (int i = 0; (i < len); i++) {
                rows[i] = new Recip_CostRow(drs[i]);
            }
            return rows;
        }

        /// <summary>
        /// Must stay equal to the literal in GetRecip_CostRows, which does not read this constant.
        /// </summary>
        public static string RelationNameRecipes___Recip_Cost {
            get {
                return "Recipes - Recip_Cost";
            }
        }

        public Recip_FactValuesRow[] GetRecip_FactValuesRows() {
            // Same copy-and-wrap loop as GetRecip_CostRows, over the fact-value relation.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - Recip_FactValues");
            int len = drs.Length;
            Recip_FactValuesRow[] rows = new Recip_FactValuesRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new Recip_FactValuesRow(drs[i]);
            }
            return rows;
        }

        public static string RelationNameRecipes___Recip_FactValues {
            get {
                return "Recipes - Recip_FactValues";
            }
        }

        public Recip_Portion_Weight_GramsRow[] GetRecip_Portion_Weight_GramsRows() {
            // Same pattern again, for the portion-weight relation; the result is a fresh array on
            // every call.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - Recip_Portion_Weight_Grams");
            int len = drs.Length;
            Recip_Portion_Weight_GramsRow[] rows = new Recip_Portion_Weight_GramsRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new Recip_Portion_Weight_GramsRow(drs[i]);
            }
            return rows;
        }

        public static string RelationNameRecipes___Recip_Portion_Weight_Grams {
            get {
                return "Recipes - Recip_Portion_Weight_Grams";
            }
        }

        public Recipe_Blood_020_ComplyDescRow[] GetRecipe_Blood_020_ComplyDescRows() {
            // The relation name is used exactly as written, including its digits, and must match
            // the rowset relation character for character.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - Recipe_Blood_020_ComplyDesc");
            int len = drs.Length;
            Recipe_Blood_020_ComplyDescRow[] rows = new Recipe_Blood_020_ComplyDescRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new Recipe_Blood_020_ComplyDescRow(drs[i]);
            }
            return rows;
        }

        public static string RelationNameRecipes___Recipe_Blood_020_ComplyDesc {
            get {
                return "Recipes - Recipe_Blood_020_ComplyDesc";
            }
        }

        public RecipeImagesRow[] GetRecipeImagesRows() {
            // Wraps each image child row; the order follows GetChildRows.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - RecipeImages");
            int len = drs.Length;
            RecipeImagesRow[] rows = new RecipeImagesRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new RecipeImagesRow(drs[i]);
            }
            return rows;
        }

        public static string RelationNameRecipes___RecipeImages {
            get {
                return "Recipes - RecipeImages";
            }
        }

        public RecipeIngredientsRow[] GetRecipeIngredientsRows() {
            // For a recipe with three ingredient rows, this returns a three-element array of new
            // RecipeIngredientsRow wrappers.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - RecipeIngredients");
            int len = drs.Length;
            RecipeIngredientsRow[] rows = new RecipeIngredientsRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new RecipeIngredientsRow(drs[i]);
            }
            return rows;
        }

        public static string RelationNameRecipes___RecipeIngredients {
            get {
                return "Recipes - RecipeIngredients";
            }
        }

        public Recip_InfoRow[] GetRecip_InfoRows() {
            // The reverse of Recip_InfoRow.GetRecipesRow. Both use the "Recipes - Recip_Info"
            // literal, so renaming the relation means changing both places.
            C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Recipes - Recip_Info");
            int len = drs.Length;
            Recip_InfoRow[] rows = new Recip_InfoRow[len];
            for (int i = 0; (i < len); i++) {
                rows[i] = new Recip_InfoRow(drs[i]);
            }
            return rows;
        }

        /// <summary>
        /// Published name of the relation used above, for callers that query the C1DataRow
        /// directly.
        /// </summary>
        public static string RelationNameRecipes___Recip_Info {
            get {
                return "Recipes - Recip_Info";
            }
        }
    }
}
