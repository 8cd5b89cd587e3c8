/*
 * Wraps one C1DataRow from the "Recip_Ingredients" rowset in the "ds_recipes" schema. It exposes
 * ten columns at ordinals 0 to 9: nine strings and one int key at ordinal 7. Each column has a
 * pass-through property, an IsXNull test and a SetXNull method, and nothing is cached. Four column
 * names contain spaces, so their properties use underscores while the FieldName constants return
 * the spaced names. There is no relation navigation; the row stands alone.
 */
using C1.Data;

namespace dl_recipies.DataObjects.ds_recipes {
    public class Recip_IngredientsRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Does no rowset check; only rows already known to be from Recip_Ingredients should reach
        /// it.
        /// </summary>
        internal Recip_IngredientsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        public static  Recip_IngredientsRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null when the row is null or fails the "ds_recipes" / "Recip_Ingredients"
            // rowset check.
            return ((dataRow == null) || !dataRow.CheckFullRowsetName("ds_recipes", "Recip_Ingredients")) ? null : new Recip_IngredientsRow(dataRow);
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "Recip_Ingredients";
            }
        }

        public string NutrientDesc {
            get {
                // Ordinal 0; string columns are read with a direct cast, so a null must be
                // detected with IsNutrientDescNull.
                return (string)(this._c1DataRow.GetFieldValueNotNull(0));
            }
            set {
                // Whether assigning null here stores a database null depends on SetFieldValue;
                // SetNutrientDescNull is the explicit way.
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsNutrientDescNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetNutrientDescNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameNutrientDesc {
            get {
                return "NutrientDesc";
            }
        }

        public string NutrientTypeDesc {
            get {
                return (string)(this._c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsNutrientTypeDescNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetNutrientTypeDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameNutrientTypeDesc {
            get {
                return "NutrientTypeDesc";
            }
        }

        public string IngredientDesc {
            get {
                return (string)(this._c1DataRow.GetFieldValueNotNull(2));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsIngredientDescNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetIngredientDescNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameIngredientDesc {
            get {
                return "IngredientDesc";
            }
        }

        public string Conservation_Method {
            get {
                // Ordinal 3. The property name replaces the column name's space with an
                // underscore.
                return (string)(this._c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsConservation_MethodNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetConservation_MethodNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameConservation_Method {
            get {
                // Returns the real column name, with a space. Use this string, not the property
                // name, when looking columns up by name.
                return "Conservation Method";
            }
        }

        public string Cook_Method {
            get {
                // Ordinal 4, another column whose name has a space.
                return (string)(this._c1DataRow.GetFieldValueNotNull(4));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsCook_MethodNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetCook_MethodNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameCook_Method {
            get {
                // "Cook Method" differs from the property name Cook_Method, as with the other
                // spaced columns.
                return "Cook Method";
            }
        }

        public string Unit_of_Measure {
            get {
                return (string)(this._c1DataRow.GetFieldValueNotNull(5));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsUnit_of_MeasureNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetUnit_of_MeasureNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameUnit_of_Measure {
            get {
                // The third spaced column name; code that builds column names from property names
                // would miss it.
                return "Unit of Measure";
            }
        }

        public string Food_Item_Name {
            get {
                // Ordinal 6, the last of the spaced-name columns, read with a string cast like the
                // others.
                return (string)(this._c1DataRow.GetFieldValueNotNull(6));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsFood_Item_NameNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetFood_Item_NameNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameFood_Item_Name {
            get {
                return "Food Item Name";
            }
        }

        public int IngredientCookMethodKey {
            get {
                // The only int column in this class. It is cast to int, so a null must be detected
                // with IsIngredientCookMethodKeyNull first.
                return (int)(this._c1DataRow.GetFieldValueNotNull(7));
            }
            set {
                // Boxes an int; storing a string at ordinal 7 would break the getter's unboxing
                // cast.
                this._c1DataRow.SetFieldValue(7, value);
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

        public string Manufacturer {
            get {
                // Ordinal 8; Processing at ordinal 9 is the last column.
                return (string)(this._c1DataRow.GetFieldValueNotNull(8));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        public bool IsManufacturerNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        public void SetManufacturerNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameManufacturer {
            get {
                return "Manufacturer";
            }
        }

        public string Processing {
            get {
                // Ordinal 9; any new column would go at ordinal 10 and would need its own
                // property, null test, null setter and name constant.
                return (string)(this._c1DataRow.GetFieldValueNotNull(9));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }

        public bool IsProcessingNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }

        public void SetProcessingNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameProcessing {
            get {
                return "Processing";
            }
        }
    }
}
