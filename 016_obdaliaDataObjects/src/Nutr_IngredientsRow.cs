using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_Ingredients DataRow.</summary>
    public class Nutr_IngredientsRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_IngredientsRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a Nutr_Ingredients row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_IngredientsRow for working with the Nutr_Ingredients DataRow.</returns>
        public static Nutr_IngredientsRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null, so fields are never read by position from the
            // wrong table.
            if ((row.CheckFullRowsetName("", "Nutr_Ingredients") == false))
            {
                return null;
            }
            return new Nutr_IngredientsRow(row);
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
                return "Nutr_Ingredients";
            }
        }

        /// <summary>The value of the IngredientKey field in the underlying row.</summary>
        public int IngredientKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsIngredientKeyNull first when the key may be unset.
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

        /// <summary>The value of the Ingredient Desc field in the underlying row.</summary>
        public string Ingredient_Desc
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

        /// <summary>Tests if the value in the underlying row's Ingredient Desc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsIngredient_DescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's Ingredient Desc field to DBNull.</summary>
        public void SetIngredient_DescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the Ingredient Desc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameIngredient_Desc
        {
            get
            {
                // The column name has a space and differs from the property name Ingredient_Desc.
                // Use this string for filters and sorts.
                return "Ingredient Desc";
            }
        }
    }
}
