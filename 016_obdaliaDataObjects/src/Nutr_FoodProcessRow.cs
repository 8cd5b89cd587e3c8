using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_FoodProcess DataRow.</summary>
    public class Nutr_FoodProcessRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_FoodProcessRow(C1DataRow row)
        {
            // The row is stored without checking its rowset name, so internal callers must pass a
            // Nutr_FoodProcess row. Public callers go through Obj, which does check.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_FoodProcessRow for working with the Nutr_FoodProcess DataRow.</returns>
        public static Nutr_FoodProcessRow Obj(C1DataRow row)
        {
            // A null row gives null rather than an exception, so callers must null-check the
            // result.
            if ((row == null))
            {
                return null;
            }
            // A row from any other rowset also gives null. This keeps a wrapper from reading
            // fields by position from the wrong table.
            if ((row.CheckFullRowsetName("", "Nutr_FoodProcess") == false))
            {
                return null;
            }
            return new Nutr_FoodProcessRow(row);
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
                // This must match the rowset name tested in Obj. Changing one without the other
                // makes Obj return null for every row.
                return "Nutr_FoodProcess";
            }
        }

        /// <summary>The value of the FoodProcessingKey field in the underlying row.</summary>
        public int FoodProcessingKey
        {
            get
            {
                // Fields are read by column position, so index 0 must stay the key column. The
                // value is unboxed straight to int, so a stored value of any other type throws
                // InvalidCastException. Call IsFoodProcessingKeyNull first when the field may be
                // unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's FoodProcessingKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsFoodProcessingKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's FoodProcessingKey field to DBNull.</summary>
        public void SetFoodProcessingKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the FoodProcessingKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameFoodProcessingKey
        {
            get
            {
                return "FoodProcessingKey";
            }
        }

        /// <summary>The value of the FoodProcessingDesc field in the underlying row.</summary>
        public string FoodProcessingDesc
        {
            get
            {
                // Index 1 is the description column. The value is cast to string, so a stored
                // value of another type throws InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's FoodProcessingDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsFoodProcessingDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's FoodProcessingDesc field to DBNull.</summary>
        public void SetFoodProcessingDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the FoodProcessingDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameFoodProcessingDesc
        {
            get
            {
                return "FoodProcessingDesc";
            }
        }
    }
}
