using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutr_Types DataRow.</summary>
    public class Nutr_TypesRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal Nutr_TypesRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a Nutr_Types row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new Nutr_TypesRow for working with the Nutr_Types DataRow.</returns>
        public static Nutr_TypesRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null rather than a wrapper over the wrong four
            // columns.
            if ((row.CheckFullRowsetName("", "Nutr_Types") == false))
            {
                return null;
            }
            return new Nutr_TypesRow(row);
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
                return "Nutr_Types";
            }
        }

        /// <summary>The value of the NutritionTypeKey field in the underlying row.</summary>
        public int NutritionTypeKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsNutritionTypeKeyNull first when the key may be
                // unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutritionTypeKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutritionTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's NutritionTypeKey field to DBNull.</summary>
        public void SetNutritionTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the NutritionTypeKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutritionTypeKey
        {
            get
            {
                return "NutritionTypeKey";
            }
        }

        /// <summary>The value of the NutritientGroupDesc field in the underlying row.</summary>
        public string NutritientGroupDesc
        {
            get
            {
                // Index 1 is read as string. The field name is spelled NutritientGroupDesc, and
                // that spelling must be kept to match the column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutritientGroupDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutritientGroupDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's NutritientGroupDesc field to DBNull.</summary>
        public void SetNutritientGroupDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the NutritientGroupDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutritientGroupDesc
        {
            get
            {
                return "NutritientGroupDesc";
            }
        }

        /// <summary>The value of the NutrientTypeDesc field in the underlying row.</summary>
        public string NutrientTypeDesc
        {
            get
            {
                // Index 2 is a separate column from index 1, although both are descriptions. The
                // indices must not be swapped.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientTypeDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>Sets the value in underlying the row's NutrientTypeDesc field to DBNull.</summary>
        public void SetNutrientTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>The field name of the NutrientTypeDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientTypeDesc
        {
            get
            {
                return "NutrientTypeDesc";
            }
        }

        /// <summary>The value of the Type Desc field in the underlying row.</summary>
        public string Type_Desc
        {
            get
            {
                // Index 3 is the last column. Its name contains a space, as FieldNameType_Desc
                // shows.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's Type Desc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsType_DescNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>Sets the value in underlying the row's Type Desc field to DBNull.</summary>
        public void SetType_DescNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>The field name of the Type Desc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameType_Desc
        {
            get
            {
                // The column name has a space and differs from the property name Type_Desc. Use
                // this string for filters and sorts.
                return "Type Desc";
            }
        }
    }
}
