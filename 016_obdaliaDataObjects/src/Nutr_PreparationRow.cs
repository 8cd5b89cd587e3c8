using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_Preparation DataRow.</summary>
    public class Nutr_PreparationRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_PreparationRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a Nutr_Preparation row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_PreparationRow for working with the Nutr_Preparation DataRow.</returns>
        public static Nutr_PreparationRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null, which keeps positional field reads on the right
            // table.
            if ((row.CheckFullRowsetName("", "Nutr_Preparation") == false))
            {
                return null;
            }
            return new Nutr_PreparationRow(row);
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
                return "Nutr_Preparation";
            }
        }

        /// <summary>The value of the PreparationMethodKey field in the underlying row.</summary>
        public int PreparationMethodKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsPreparationMethodKeyNull first when the key may be
                // unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's PreparationMethodKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsPreparationMethodKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's PreparationMethodKey field to DBNull.</summary>
        public void SetPreparationMethodKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the PreparationMethodKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNamePreparationMethodKey
        {
            get
            {
                return "PreparationMethodKey";
            }
        }

        /// <summary>The value of the PreparationMethodDesc field in the underlying row.</summary>
        public string PreparationMethodDesc
        {
            get
            {
                // Index 1 is cast to string. Positions must track the column order of
                // Nutr_Preparation.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's PreparationMethodDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsPreparationMethodDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's PreparationMethodDesc field to DBNull.</summary>
        public void SetPreparationMethodDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the PreparationMethodDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNamePreparationMethodDesc
        {
            get
            {
                return "PreparationMethodDesc";
            }
        }
    }
}
