using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one NutrientBloodTypes DataRow.</summary>
    public class NutrientBloodTypesRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal NutrientBloodTypesRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers, including
            // NutrientsRow.GetNutrientBloodTypesRows, must pass a NutrientBloodTypes row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new NutrientBloodTypesRow for working with the NutrientBloodTypes DataRow.</returns>
        public static NutrientBloodTypesRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null rather than a wrapper reading four int columns
            // from the wrong table.
            if ((row.CheckFullRowsetName("", "NutrientBloodTypes") == false))
            {
                return null;
            }
            return new NutrientBloodTypesRow(row);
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
                return "NutrientBloodTypes";
            }
        }

        /// <summary>The value of the NutrientBloodTypeKey field in the underlying row.</summary>
        public int NutrientBloodTypeKey
        {
            get
            {
                // All four fields of this row are ints at indices 0 to 3. Each getter unboxes
                // directly, so a value of another type throws InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientBloodTypeKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientBloodTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's NutrientBloodTypeKey field to DBNull.</summary>
        public void SetNutrientBloodTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the NutrientBloodTypeKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientBloodTypeKey
        {
            get
            {
                return "NutrientBloodTypeKey";
            }
        }

        /// <summary>The value of the NutrientKey field in the underlying row.</summary>
        public int NutrientKey
        {
            get
            {
                // Index 1 holds the NutrientKey that links this row to its parent in Nutrients.
                // Test IsNutrientKeyNull first when the link may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's NutrientKey field to DBNull.</summary>
        public void SetNutrientKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the NutrientKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientKey
        {
            get
            {
                return "NutrientKey";
            }
        }

        /// <summary>The value of the ComplianceKey field in the underlying row.</summary>
        public int ComplianceKey
        {
            get
            {
                // Index 2 is read as int, so a value of another type throws InvalidCastException.
                // Test IsComplianceKeyNull first when the field may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's ComplianceKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsComplianceKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>Sets the value in underlying the row's ComplianceKey field to DBNull.</summary>
        public void SetComplianceKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>The field name of the ComplianceKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameComplianceKey
        {
            get
            {
                return "ComplianceKey";
            }
        }

        /// <summary>The value of the BloodTypeKey field in the underlying row.</summary>
        public int BloodTypeKey
        {
            get
            {
                // Index 3 is read as int, so a value of another type throws InvalidCastException.
                // Test IsBloodTypeKeyNull first when the field may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's BloodTypeKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsBloodTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>Sets the value in underlying the row's BloodTypeKey field to DBNull.</summary>
        public void SetBloodTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>The field name of the BloodTypeKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameBloodTypeKey
        {
            get
            {
                return "BloodTypeKey";
            }
        }

        /// <summary>Gets this row's parent NutrientsRow via the 'Nutrients - NutrientBloodTypes' relation.</summary>
        /// <returns>The parent NutrientsRow, or null if there is no parent row.</returns>
        public NutrientsRow GetNutrientsRow()
        {
            // The relation name must match NutrientsRow.RelationNameNutrients___NutrientBloodTypes
            // exactly, because navigation goes by this string.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Nutrients - NutrientBloodTypes");
            if ((parentRow == null))
            {
                return null;
            }
            // The parent is wrapped without the rowset check that NutrientsRow.Obj performs.
            return new NutrientsRow(parentRow);
        }
    }
}
