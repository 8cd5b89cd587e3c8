/*
 * Wraps one Nutr_NutrInfo row in a typed view that reads and writes field 0 as an int and field 1
 * as a string. Each field has a null test and a null setter. GetNutrientsRow follows a named
 * relation up to the parent row.
 */
using C1.Data;

namespace obdalia.DataObjects
{
    public class Nutr_NutrInfoRow
    {
        private C1DataRow _c1DataRow;

        internal Nutr_NutrInfoRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static Nutr_NutrInfoRow Obj(C1DataRow row)
        {
            // Gives null instead of throwing when the row is missing or CheckFullRowsetName
            // rejects it, so callers must test the result before use.
            return row != null && row.CheckFullRowsetName("", "Nutr_NutrInfo") ? new Nutr_NutrInfoRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "Nutr_NutrInfo"; } }

        
        public int NutrientKey
        {
            // The unboxing cast needs a boxed int in field 0; any other stored type throws
            // InvalidCastException.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsNutrientKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetNutrientKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameNutrientKey { get { return "NutrientKey"; } }

        public string Nutrient
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsNutrientNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetNutrientNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameNutrient { get { return "Nutrient"; } }
        
        public NutrientsRow GetNutrientsRow ()
        {
            // No parent row yields null rather than a wrapper around nothing.
            C1DataRow row = _c1DataRow.GetParentRow("Nutrients - Nutr_NutrInfo");

            return row == null ? null : new NutrientsRow(row);
        }
    }
}
