using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_Ingredient_info DataRow.</summary>
    public class Nutr_Ingredient_infoRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_Ingredient_infoRow(C1DataRow row)
        {
            // The row is stored without a rowset check. Internal callers must pass a
            // Nutr_Ingredient_info row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_Ingredient_infoRow for working with the Nutr_Ingredient_info DataRow.</returns>
        public static Nutr_Ingredient_infoRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null rather than a wrapper that would misread fields
            // by position.
            if ((row.CheckFullRowsetName("", "Nutr_Ingredient_info") == false))
            {
                return null;
            }
            return new Nutr_Ingredient_infoRow(row);
        }

        /// <summary>The underlying DataRow object.</summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>The table name of the row.</summary>
        public static string TableName
        {
            get
            {
                return "Nutr_Ingredient_info";
            }
        }

        /// <summary>The value of the IngredientKey field in the underlying row.</summary>
        public int IngredientKey
        {
            get
            {
                // Index 0 is read as int, so a value of another type throws InvalidCastException.
                // Test IsIngredientKeyNull first when the key may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's IngredientKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsIngredientKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's IngredientKey field to DBNull.</summary>
        public void SetIngredientKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the IngredientKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameIngredientKey
        {
            get
            {
                return "IngredientKey";
            }
        }

        /// <summary>The value of the Food Item Desc field in the underlying row.</summary>
        public string Food_Item_Desc
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's Food Item Desc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsFood_Item_DescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's Food Item Desc field to DBNull.</summary>
        public void SetFood_Item_DescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the Food Item Desc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameFood_Item_Desc
        {
            get
            {
                // The column name contains spaces and differs from the property name
                // Food_Item_Desc. Use this string, not the property name, when building filters or
                // sorts.
                return "Food Item Desc";
            }
        }

        /// <summary>Gets this row's parent IngredientsRow via the 'Ingredients - Nutr_Ingredient_info' relation.</summary>
        /// <returns>The parent IngredientsRow, or null if there is no parent row.</returns>
        public IngredientsRow GetIngredientsRow()
        {
            // The relation name must match the schema exactly. An unmatched name never yields a
            // parent here.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Ingredients - Nutr_Ingredient_info");
            if ((parentRow == null))
            {
                return null;
            }
            // The parent is wrapped directly, without the rowset check that IngredientsRow.Obj
            // would apply.
            return new IngredientsRow(parentRow);
        }
    }
}
