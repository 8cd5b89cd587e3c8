/*
 * Wraps one C1DataRow from the "Recip_Info" rowset and exposes its two columns as typed members:
 * RecipeKey (int, ordinal 0) and Recipe (string, ordinal 1). Each column has a property that reads
 * and writes straight through to the wrapped row, plus an IsXNull test and a SetXNull method. Code
 * outside the assembly gets an instance through Obj, which checks the row's rowset first.
 * RecipesRow.GetRecip_InfoRows builds these wrappers for a recipe's children, and GetRecipesRow
 * walks back up to the parent recipe.
 */
using C1.Data;

namespace dl_recipies.DataObjects {
    public class Recip_InfoRow
    {
        /// <summary>
        /// The only state; nothing is cached, so every read and write goes to this row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal Recip_InfoRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  Recip_InfoRow Obj(C1.Data.C1DataRow dataRow) {
            // Yields null both for a null row and for a row that fails the rowset check against an
            // empty schema and "Recip_Info", so callers must test the result.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("", "Recip_Info")) ? null : new Recip_InfoRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "Recip_Info";
            }
        }

        public int RecipeKey {
            get {
                // Columns are read by ordinal, not by name, so reordering the rowset's columns
                // breaks this class. The cast to int has no way to return an empty value, so call
                // IsRecipeKeyNull first.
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

        public string Recipe {
            get {
                return (string)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecipeNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecipeNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecipe {
            get {
                return "Recipe";
            }
        }

        public RecipesRow GetRecipesRow() {
            // The relation name must match the one in RecipesRow.GetRecip_InfoRows. When no parent
            // is found, the method returns null instead of a wrapper.
            C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("Recipes - Recip_Info");
            return ((dr == null) ? null : new RecipesRow(dr));
        }
    }
}
