using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_UOMserving DataRow.</summary>
    public class Nutr_UOMservingRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_UOMservingRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a Nutr_UOMserving row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_UOMservingRow for working with the Nutr_UOMserving DataRow.</returns>
        public static Nutr_UOMservingRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null, which keeps positional reads on this table.
            if ((row.CheckFullRowsetName("", "Nutr_UOMserving") == false))
            {
                return null;
            }
            return new Nutr_UOMservingRow(row);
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
                return "Nutr_UOMserving";
            }
        }

        /// <summary>The value of the UOMKey field in the underlying row.</summary>
        public int UOMKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsUOMKeyNull first when the key may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's UOMKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsUOMKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's UOMKey field to DBNull.</summary>
        public void SetUOMKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the UOMKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameUOMKey
        {
            get
            {
                return "UOMKey";
            }
        }

        /// <summary>The value of the UOMDesc field in the underlying row.</summary>
        public string UOMDesc
        {
            get
            {
                // Index 1 is cast to string. Positions must stay in step with the column order of
                // Nutr_UOMserving.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's UOMDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsUOMDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's UOMDesc field to DBNull.</summary>
        public void SetUOMDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the UOMDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
    }
}
