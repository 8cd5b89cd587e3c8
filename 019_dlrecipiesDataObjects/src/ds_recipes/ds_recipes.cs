namespace dl_recipies.DataObjects.ds_recipes {
    using System;
    
    
    // ORM type for the 'RecipeHome_Category' data view.
    public class RecipeHome_CategoryRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal RecipeHome_CategoryRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static RecipeHome_CategoryRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null rather than throwing when the row is missing or belongs to another
            // rowset, so callers must check the result before use. The internal constructor skips
            // this check, so only code in this assembly can wrap a row of the wrong view.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "RecipeHome_Category") == false))) {
                return null;
            }
            return new RecipeHome_CategoryRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "RecipeHome_Category";
            }
        }

        // Accessor properties for each column.
        public int RecipeCategoryKey {
            get {
                // Unboxing with (int) needs the stored object to be exactly an int. Any other
                // boxed numeric type throws InvalidCastException, and a null reference throws
                // NullReferenceException. Check IsRecipeCategoryKeyNull first when the column may
                // hold null.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                // The index 0 ties this property to the column order of the view. If columns are
                // reordered in the schema, every index in this class must move with them.
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeCategoryKey?
        public bool IsRecipeCategoryKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeCategoryKey to a null value.
        public void SetRecipeCategoryKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeCategoryKey maps to.
        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }

        public string Recipe_Class {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field Recipe_Class?
        public bool IsRecipe_ClassNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field Recipe_Class to a null value.
        public void SetRecipe_ClassNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field Recipe_Class maps to.
        public static string FieldNameRecipe_Class {
            get {
                // The column name has a space where the property name has an underscore. Use this
                // property instead of building the name from the property name, because
                // "Recipe_Class" would not match.
                return "Recipe Class";
            }
        }

        public string Recipe_Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field Recipe_Type?
        public bool IsRecipe_TypeNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field Recipe_Type to a null value.
        public void SetRecipe_TypeNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field Recipe_Type maps to.
        public static string FieldNameRecipe_Type {
            get {
                // The column name contains a space, unlike the property name Recipe_Type.
                return "Recipe Type";
            }
        }

        public string Recipe_Category {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
	
        // Is this a NULL row for the field Recipe_Category?
        public bool IsRecipe_CategoryNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
	
        // Set the field Recipe_Category to a null value.
        public void SetRecipe_CategoryNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
	
        // The name of the column that field Recipe_Category maps to.
        public static string FieldNameRecipe_Category {
            get {
                // The column name contains a space, unlike the property name Recipe_Category.
                return "Recipe Category";
            }
        }

        public string Recipe_Category_Description {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
	
        // Is this a NULL row for the field Recipe_Category_Description?
        public bool IsRecipe_Category_DescriptionNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
	
        // Set the field Recipe_Category_Description to a null value.
        public void SetRecipe_Category_DescriptionNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
	
        // The name of the column that field Recipe_Category_Description maps to.
        public static string FieldNameRecipe_Category_Description {
            get {
                // Spaces replace the underscores of the property name; use this value for lookups
                // by name.
                return "Recipe Category Description";
            }
        }

        /// <summary>
        /// This key is a plain field here. This class has no relation accessor that navigates to
        /// the Recip_Class row it refers to.
        /// </summary>
        public int RecipeClassKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
	
        // Is this a NULL row for the field RecipeClassKey?
        public bool IsRecipeClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
	
        // Set the field RecipeClassKey to a null value.
        public void SetRecipeClassKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
	
        // The name of the column that field RecipeClassKey maps to.
        public static string FieldNameRecipeClassKey {
            get {
                return "RecipeClassKey";
            }
        }
    }
    
    // ORM type for the 'Recip_Class' data view.
    public class Recip_ClassRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recip_ClassRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recip_ClassRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recip_Class. A wrong
            // row is never wrapped silently.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_Class") == false))) {
                return null;
            }
            return new Recip_ClassRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recip_Class";
            }
        }

        // Accessor properties for each column.
        public int RecipeClassKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeClassKey?
        public bool IsRecipeClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeClassKey to a null value.
        public void SetRecipeClassKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeClassKey maps to.
        public static string FieldNameRecipeClassKey {
            get {
                return "RecipeClassKey";
            }
        }

        public string RecipeClassDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field RecipeClassDesc?
        public bool IsRecipeClassDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field RecipeClassDesc to a null value.
        public void SetRecipeClassDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field RecipeClassDesc maps to.
        public static string FieldNameRecipeClassDesc {
            get {
                return "RecipeClassDesc";
            }
        }
    }
    
    // ORM type for the 'Recip_Nutrients' data view.
    public class Recip_NutrientsRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recip_NutrientsRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recip_NutrientsRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recip_Nutrients.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_Nutrients") == false))) {
                return null;
            }
            return new Recip_NutrientsRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recip_Nutrients";
            }
        }

        // Accessor properties for each column.
        public int NutrientKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field NutrientKey?
        public bool IsNutrientKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field NutrientKey to a null value.
        public void SetNutrientKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field NutrientKey maps to.
        public static string FieldNameNutrientKey {
            get {
                return "NutrientKey";
            }
        }

        public string Nutrient {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field Nutrient?
        public bool IsNutrientNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field Nutrient to a null value.
        public void SetNutrientNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field Nutrient maps to.
        public static string FieldNameNutrient {
            get {
                return "Nutrient";
            }
        }

        public string Type {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field Type?
        public bool IsTypeNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field Type to a null value.
        public void SetTypeNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field Type maps to.
        public static string FieldNameType {
            get {
                return "Type";
            }
        }

        public string NutritientGroupDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
	
        // Is this a NULL row for the field NutritientGroupDesc?
        public bool IsNutritientGroupDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
	
        // Set the field NutritientGroupDesc to a null value.
        public void SetNutritientGroupDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
	
        // The name of the column that field NutritientGroupDesc maps to.
        public static string FieldNameNutritientGroupDesc {
            get {
                // The returned name matches the property spelling exactly, so it can be used as
                // given for lookups.
                return "NutritientGroupDesc";
            }
        }
    }
    
    // ORM type for the 'Recipes' data view.
    public class RecipesRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal RecipesRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static RecipesRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recipes.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recipes") == false))) {
                return null;
            }
            return new RecipesRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recipes";
            }
        }

        // Accessor properties for each column.
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeKey?
        public bool IsRecipeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeKey to a null value.
        public void SetRecipeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeKey maps to.
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public int MealTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field MealTypeKey?
        public bool IsMealTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field MealTypeKey to a null value.
        public void SetMealTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field MealTypeKey maps to.
        public static string FieldNameMealTypeKey {
            get {
                return "MealTypeKey";
            }
        }

        public string RecipeName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field RecipeName?
        public bool IsRecipeNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field RecipeName to a null value.
        public void SetRecipeNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field RecipeName maps to.
        public static string FieldNameRecipeName {
            get {
                return "RecipeName";
            }
        }

        public bool ActiveFlag {
            get {
                // Unboxing needs a boxed bool. A null value or another stored type throws, so test
                // IsActiveFlagNull first when the column can be null.
                return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
	
        // Is this a NULL row for the field ActiveFlag?
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
	
        // Set the field ActiveFlag to a null value.
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
	
        // The name of the column that field ActiveFlag maps to.
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }

        public int RecipeCategoryKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
	
        // Is this a NULL row for the field RecipeCategoryKey?
        public bool IsRecipeCategoryKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
	
        // Set the field RecipeCategoryKey to a null value.
        public void SetRecipeCategoryKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
	
        // The name of the column that field RecipeCategoryKey maps to.
        public static string FieldNameRecipeCategoryKey {
            get {
                return "RecipeCategoryKey";
            }
        }

        public float FeedsQty {
            get {
                // (float) unboxing needs a boxed System.Single. A stored double or decimal throws
                // InvalidCastException instead of converting, so the column type must stay single
                // precision.
                return ((float)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                // The value is boxed as float. Reading it back through the getter works only while
                // the stored type stays float.
                _c1DataRow.SetFieldValue(5, value);
            }
        }
	
        // Is this a NULL row for the field FeedsQty?
        public bool IsFeedsQtyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
	
        // Set the field FeedsQty to a null value.
        public void SetFeedsQtyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
	
        // The name of the column that field FeedsQty maps to.
        public static string FieldNameFeedsQty {
            get {
                return "FeedsQty";
            }
        }

        public int CountryKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
	
        // Is this a NULL row for the field CountryKey?
        public bool IsCountryKeyNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
	
        // Set the field CountryKey to a null value.
        public void SetCountryKeyNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
	
        // The name of the column that field CountryKey maps to.
        public static string FieldNameCountryKey {
            get {
                return "CountryKey";
            }
        }

        public string Instructions {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
	
        // Is this a NULL row for the field Instructions?
        public bool IsInstructionsNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
	
        // Set the field Instructions to a null value.
        public void SetInstructionsNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
	
        // The name of the column that field Instructions maps to.
        public static string FieldNameInstructions {
            get {
                return "Instructions";
            }
        }

        public string RecipeSource {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
	
        // Is this a NULL row for the field RecipeSource?
        public bool IsRecipeSourceNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
	
        // Set the field RecipeSource to a null value.
        public void SetRecipeSourceNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
	
        // The name of the column that field RecipeSource maps to.
        public static string FieldNameRecipeSource {
            get {
                return "RecipeSource";
            }
        }

        public int TempID {
            get {
                // Like the other int getters, this throws if the field holds null; check
                // IsTempIDNull first.
                return ((int)(_c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
	
        // Is this a NULL row for the field TempID?
        public bool IsTempIDNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }
	
        // Set the field TempID to a null value.
        public void SetTempIDNull() {
            _c1DataRow.SetFieldValueNull(9);
        }
	
        // The name of the column that field TempID maps to.
        public static string FieldNameTempID {
            get {
                return "TempID";
            }
        }

        public int PrepTime {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                _c1DataRow.SetFieldValue(10, value);
            }
        }
	
        // Is this a NULL row for the field PrepTime?
        public bool IsPrepTimeNull() {
            return _c1DataRow.IsFieldValueNull(10);
        }
	
        // Set the field PrepTime to a null value.
        public void SetPrepTimeNull() {
            _c1DataRow.SetFieldValueNull(10);
        }
	
        // The name of the column that field PrepTime maps to.
        public static string FieldNamePrepTime {
            get {
                return "PrepTime";
            }
        }
        
        // Get any related 'Recipe_Blood_020_ComplyDesc' rows.
        public Recipe_Blood_020_ComplyDescRow[] GetRecipe_Blood_020_ComplyDescRows() {
            // The relation name must match the name defined in the schema and the one in
            // RelationNameRecipes___Recipe_Blood_020_ComplyDesc. The two literals are kept
            // separately, so a rename has to change both.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - Recipe_Blood_020_ComplyDesc");
            int rowCount = c1ChildRows.Length;
            // Length is never negative, so the uint round trip leaves the size unchanged. A recipe
            // with no related rows gives an empty array, not null.
            Recipe_Blood_020_ComplyDescRow[] childRows = new Recipe_Blood_020_ComplyDescRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                // The child rows are wrapped through the internal constructor without a rowset
                // check. They are trusted to belong to the relation's child view.
                childRows[i] = new Recipe_Blood_020_ComplyDescRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___Recipe_Blood_020_ComplyDesc {
            get {
                return "Recipes - Recipe_Blood_020_ComplyDesc";
            }
        }

        // Get any related 'Recip_Cost' rows.
        public Recip_CostRow[] GetRecip_CostRows() {
            // Must equal RelationNameRecipes___Recip_Cost and the relation name used in
            // Recip_CostRow.GetRecipesRow, so both directions walk the same relation.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - Recip_Cost");
            int rowCount = c1ChildRows.Length;
            // With no cost rows, this returns an empty array, not null.
            Recip_CostRow[] childRows = new Recip_CostRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new Recip_CostRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___Recip_Cost {
            get {
                return "Recipes - Recip_Cost";
            }
        }

        // Get any related 'Recip_FactValues' rows.
        public Recip_FactValuesRow[] GetRecip_FactValuesRows() {
            // Must equal RelationNameRecipes___Recip_FactValues and the name used in
            // Recip_FactValuesRow.GetRecipesRow.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - Recip_FactValues");
            int rowCount = c1ChildRows.Length;
            // With no fact rows, this returns an empty array, not null.
            Recip_FactValuesRow[] childRows = new Recip_FactValuesRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new Recip_FactValuesRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___Recip_FactValues {
            get {
                return "Recipes - Recip_FactValues";
            }
        }

        // Get any related 'Recip_Portion_Weight_Grams' rows.
        public Recip_Portion_Weight_GramsRow[] GetRecip_Portion_Weight_GramsRows() {
            // Must equal RelationNameRecipes___Recip_Portion_Weight_Grams.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - Recip_Portion_Weight_Grams");
            int rowCount = c1ChildRows.Length;
            Recip_Portion_Weight_GramsRow[] childRows = new Recip_Portion_Weight_GramsRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new Recip_Portion_Weight_GramsRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___Recip_Portion_Weight_Grams {
            get {
                return "Recipes - Recip_Portion_Weight_Grams";
            }
        }

        // Get any related 'RecipeIngredients' rows.
        public RecipeIngredientsRow[] GetRecipeIngredientsRows() {
            // Must equal RelationNameRecipes___RecipeIngredients.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - RecipeIngredients");
            int rowCount = c1ChildRows.Length;
            RecipeIngredientsRow[] childRows = new RecipeIngredientsRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new RecipeIngredientsRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___RecipeIngredients {
            get {
                return "Recipes - RecipeIngredients";
            }
        }

        // Get any related 'RecipeImages' rows.
        public RecipeImagesRow[] GetRecipeImagesRows() {
            // Must equal RelationNameRecipes___RecipeImages.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - RecipeImages");
            int rowCount = c1ChildRows.Length;
            RecipeImagesRow[] childRows = new RecipeImagesRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new RecipeImagesRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___RecipeImages {
            get {
                return "Recipes - RecipeImages";
            }
        }

        // Get any related 'Recip_Info' rows.
        public Recip_InfoRow[] GetRecip_InfoRows() {
            // Must equal RelationNameRecipes___Recip_Info.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recipes - Recip_Info");
            int rowCount = c1ChildRows.Length;
            Recip_InfoRow[] childRows = new Recip_InfoRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new Recip_InfoRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecipes___Recip_Info {
            get {
                return "Recipes - Recip_Info";
            }
        }
        
        // Get the 'Recip_MealTypesRow' parent row.
        public Recip_MealTypesRow GetRecip_MealTypesRow() {
            // The relation name is written from the parent side, "Recip_MealTypes - Recipes". It
            // must match the one in Recip_MealTypesRow.GetRecipesRows.
            C1.Data.C1DataRow c1ParentRow = _c1DataRow.GetParentRow("Recip_MealTypes - Recipes");
            // A recipe whose meal type has no matching parent row gives null here, not an
            // exception.
            if ((c1ParentRow == null)) {
                return null;
            }
            return new Recip_MealTypesRow(c1ParentRow);
        }
    }
    
    // ORM type for the 'Recip_MealTypes' data view.
    public class Recip_MealTypesRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recip_MealTypesRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recip_MealTypesRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recip_MealTypes.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_MealTypes") == false))) {
                return null;
            }
            return new Recip_MealTypesRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recip_MealTypes";
            }
        }

        // Accessor properties for each column.
        public int MealTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field MealTypeKey?
        public bool IsMealTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field MealTypeKey to a null value.
        public void SetMealTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field MealTypeKey maps to.
        public static string FieldNameMealTypeKey {
            get {
                return "MealTypeKey";
            }
        }

        public string MealTypeDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field MealTypeDesc?
        public bool IsMealTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field MealTypeDesc to a null value.
        public void SetMealTypeDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field MealTypeDesc maps to.
        public static string FieldNameMealTypeDesc {
            get {
                return "MealTypeDesc";
            }
        }
        
        // Get any related 'Recipes' rows.
        public RecipesRow[] GetRecipesRows() {
            // Must equal RelationNameRecip_MealTypes___Recipes and the name used in
            // RecipesRow.GetRecip_MealTypesRow.
            C1.Data.C1DataRow[] c1ChildRows = _c1DataRow.GetChildRows("Recip_MealTypes - Recipes");
            int rowCount = c1ChildRows.Length;
            // With no recipes for this meal type, this returns an empty array, not null.
            RecipesRow[] childRows = new RecipesRow[((int)(((uint)(rowCount))))];
            for (int i = 0; (i < rowCount); i = (i + 1)) {
                childRows[i] = new RecipesRow(c1ChildRows[i]);
            }
            return childRows;
        }

        public static string RelationNameRecip_MealTypes___Recipes {
            get {
                return "Recip_MealTypes - Recipes";
            }
        }
    }
    
    // ORM type for the 'Recipe_Blood_020_ComplyDesc' data view.
    public class Recipe_Blood_020_ComplyDescRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recipe_Blood_020_ComplyDescRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recipe_Blood_020_ComplyDescRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than
            // Recipe_Blood_020_ComplyDesc.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recipe_Blood_020_ComplyDesc") == false))) {
                return null;
            }
            return new Recipe_Blood_020_ComplyDescRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recipe_Blood_020_ComplyDesc";
            }
        }

        // Accessor properties for each column.
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeKey?
        public bool IsRecipeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeKey to a null value.
        public void SetRecipeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeKey maps to.
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public int ComplianceKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field ComplianceKey?
        public bool IsComplianceKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field ComplianceKey to a null value.
        public void SetComplianceKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field ComplianceKey maps to.
        public static string FieldNameComplianceKey {
            get {
                return "ComplianceKey";
            }
        }

        public int BloodTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field BloodTypeKey?
        public bool IsBloodTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field BloodTypeKey to a null value.
        public void SetBloodTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field BloodTypeKey maps to.
        public static string FieldNameBloodTypeKey {
            get {
                return "BloodTypeKey";
            }
        }

        public string BloodTypeDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
	
        // Is this a NULL row for the field BloodTypeDesc?
        public bool IsBloodTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
	
        // Set the field BloodTypeDesc to a null value.
        public void SetBloodTypeDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
	
        // The name of the column that field BloodTypeDesc maps to.
        public static string FieldNameBloodTypeDesc {
            get {
                return "BloodTypeDesc";
            }
        }

        public string ComplianceDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
	
        // Is this a NULL row for the field ComplianceDesc?
        public bool IsComplianceDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
	
        // Set the field ComplianceDesc to a null value.
        public void SetComplianceDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
	
        // The name of the column that field ComplianceDesc maps to.
        public static string FieldNameComplianceDesc {
            get {
                return "ComplianceDesc";
            }
        }
        
        // Get the 'RecipesRow' parent row.
        public RecipesRow GetRecipesRow() {
            // This must use the same relation name as
            // RecipesRow.GetRecipe_Blood_020_ComplyDescRows. A mismatch breaks one direction of
            // the navigation only.
            C1.Data.C1DataRow c1ParentRow = _c1DataRow.GetParentRow("Recipes - Recipe_Blood_020_ComplyDesc");
            // An orphan row with no parent recipe gives null.
            if ((c1ParentRow == null)) {
                return null;
            }
            return new RecipesRow(c1ParentRow);
        }
    }
    
    // ORM type for the 'Recip_Cost' data view.
    public class Recip_CostRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recip_CostRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recip_CostRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recip_Cost.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_Cost") == false))) {
                return null;
            }
            return new Recip_CostRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recip_Cost";
            }
        }

        // Accessor properties for each column.
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeKey?
        public bool IsRecipeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeKey to a null value.
        public void SetRecipeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeKey maps to.
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public double Recipe_Cost {
            get {
                // Unboxing needs a boxed double. A decimal money column would throw
                // InvalidCastException here.
                return ((double)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field Recipe_Cost?
        public bool IsRecipe_CostNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field Recipe_Cost to a null value.
        public void SetRecipe_CostNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field Recipe_Cost maps to.
        public static string FieldNameRecipe_Cost {
            get {
                // The column name contains a space, unlike the property name Recipe_Cost.
                return "Recipe Cost";
            }
        }

        public double Portion_Cost {
            get {
                return ((double)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field Portion_Cost?
        public bool IsPortion_CostNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field Portion_Cost to a null value.
        public void SetPortion_CostNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field Portion_Cost maps to.
        public static string FieldNamePortion_Cost {
            get {
                // The column name contains a space, unlike the property name Portion_Cost.
                return "Portion Cost";
            }
        }
        
        // Get the 'RecipesRow' parent row.
        public RecipesRow GetRecipesRow() {
            // This must use the same relation name as RecipesRow.GetRecip_CostRows.
            C1.Data.C1DataRow c1ParentRow = _c1DataRow.GetParentRow("Recipes - Recip_Cost");
            // An orphan cost row gives null.
            if ((c1ParentRow == null)) {
                return null;
            }
            return new RecipesRow(c1ParentRow);
        }
    }
    
    // ORM type for the 'Recip_FactValues' data view.
    public class Recip_FactValuesRow {
        
        // The wrapped C1DataRow.
        private C1.Data.C1DataRow _c1DataRow;
        
        // Construct a new typed row, wrapping an existing C1DataRow.
        internal Recip_FactValuesRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        
        // Static Object constructor methods.
        public static Recip_FactValuesRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or a row from any view other than Recip_FactValues.
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_FactValues") == false))) {
                return null;
            }
            return new Recip_FactValuesRow(c1DataRow);
        }

        // The wrapped row instance.
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
	
        // The table view name mapped by the wrapped row.
        public static string TableViewName {
            get {
                return "Recip_FactValues";
            }
        }

        // Accessor properties for each column.
        public int RecipeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
	
        // Is this a NULL row for the field RecipeKey?
        public bool IsRecipeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
	
        // Set the field RecipeKey to a null value.
        public void SetRecipeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
	
        // The name of the column that field RecipeKey maps to.
        public static string FieldNameRecipeKey {
            get {
                return "RecipeKey";
            }
        }

        public int FactKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
	
        // Is this a NULL row for the field FactKey?
        public bool IsFactKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
	
        // Set the field FactKey to a null value.
        public void SetFactKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
	
        // The name of the column that field FactKey maps to.
        public static string FieldNameFactKey {
            get {
                return "FactKey";
            }
        }

        public string FactDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
	
        // Is this a NULL row for the field FactDesc?
        public bool IsFactDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
	
        // Set the field FactDesc to a null value.
        public void SetFactDescNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
	
        // The name of the column that field FactDesc maps to.
        public static string FieldNameFactDesc {
            get {
                return "FactDesc";
            }
        }

        public double SumFactValue {
            get {
                // This needs a boxed double. A null value throws, so check IsSumFactValueNull
                // first.
                return ((double)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
	
        // Is this a NULL row for the field SumFactValue?
        public bool IsSumFactValueNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
	
        // Set the field SumFactValue to a null value.
        public void SetSumFactValueNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
	
        // The name of the column that field SumFactValue maps to.
        public static string FieldNameSumFactValue {
            get {
                return "SumFactValue";
            }
        }

        public double SumDailyPercent {
            get {
                // This needs a boxed double. A null value throws, so check IsSumDailyPercentNull
                // first.
                return ((double)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
	
        // Is this a NULL row for the field SumDailyPercent?
        public bool IsSumDailyPercentNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
	
        // Set the field SumDailyPercent to a null value.
        public void SetSumDailyPercentNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
	
        // The name of the column that field SumDailyPercent maps to.
        public static string FieldNameSumDailyPercent {
            get {
                return "SumDailyPercent";
            }
        }

        public string FactUOMDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
	
        // Is this a NULL row for the field FactUOMDesc?
        public bool IsFactUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
	
        // Set the field FactUOMDesc to a null value.
        public void SetFactUOMDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
	
        // The name of the column that field FactUOMDesc maps to.
        public static string FieldNameFactUOMDesc {
            get {
                return "FactUOMDesc";
            }
        }
        
        // Get the 'RecipesRow' parent row.
        public RecipesRow GetRecipesRow() {
            // This must use the same relation name as RecipesRow.GetRecip_FactValuesRows.
            C1.Data.C1DataRow c1ParentRow = _c1DataRow.GetParentRow("Recipes - Recip_FactValues");
            // An orphan fact row gives null.
            if ((c1ParentRow == null)) {
                return null;
            }
            return new RecipesRow(c1ParentRow);
        }
    }
}
