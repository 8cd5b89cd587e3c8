using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_Manuf DataRow.</summary>
    public class Nutr_ManufRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_ManufRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a Nutr_Manuf row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_ManufRow for working with the Nutr_Manuf DataRow.</returns>
        public static Nutr_ManufRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null rather than a wrapper that reads the wrong
            // columns.
            if ((row.CheckFullRowsetName("", "Nutr_Manuf") == false))
            {
                return null;
            }
            return new Nutr_ManufRow(row);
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
                return "Nutr_Manuf";
            }
        }

        /// <summary>The value of the ManufacturerKey field in the underlying row.</summary>
        public int ManufacturerKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsManufacturerKeyNull first when the key may be
                // unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's ManufacturerKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsManufacturerKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's ManufacturerKey field to DBNull.</summary>
        public void SetManufacturerKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the ManufacturerKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameManufacturerKey
        {
            get
            {
                return "ManufacturerKey";
            }
        }

        /// <summary>The value of the ManufacturerDesc field in the underlying row.</summary>
        public string ManufacturerDesc
        {
            get
            {
                // Index 1 is cast to string. Positions must stay in step with the column order of
                // Nutr_Manuf.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's ManufacturerDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsManufacturerDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's ManufacturerDesc field to DBNull.</summary>
        public void SetManufacturerDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the ManufacturerDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameManufacturerDesc
        {
            get
            {
                return "ManufacturerDesc";
            }
        }
    }
}
