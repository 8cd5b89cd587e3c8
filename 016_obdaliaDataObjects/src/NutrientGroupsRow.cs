using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one NutrientGroups DataRow.</summary>
    public class NutrientGroupsRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal NutrientGroupsRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers must pass a NutrientGroups row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new NutrientGroupsRow for working with the NutrientGroups DataRow.</returns>
        public static NutrientGroupsRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null, which keeps the nine positional reads on this
            // table.
            if ((row.CheckFullRowsetName("", "NutrientGroups") == false))
            {
                return null;
            }
            return new NutrientGroupsRow(row);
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
                return "NutrientGroups";
            }
        }

        /// <summary>The value of the NutritientGroupKey field in the underlying row.</summary>
        public int NutritientGroupKey
        {
            get
            {
                // Index 0 is unboxed to int, so a value of another type throws
                // InvalidCastException. Test IsNutritientGroupKeyNull first when the key may be
                // unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutritientGroupKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutritientGroupKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's NutritientGroupKey field to DBNull.</summary>
        public void SetNutritientGroupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>The field name of the NutritientGroupKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutritientGroupKey
        {
            get
            {
                return "NutritientGroupKey";
            }
        }

        /// <summary>The value of the NutritientGroupDesc field in the underlying row.</summary>
        public string NutritientGroupDesc
        {
            get
            {
                // Index 1 uses the spelling NutritientGroupDesc, the same spelling as the column
                // of that name in Nutr_Types.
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

        /// <summary>The value of the ActiveFlag field in the underlying row.</summary>
        public bool ActiveFlag
        {
            get
            {
                // Indices 2 to 8 are all flag columns unboxed to bool. A value of another type,
                // for example an int from the store, throws InvalidCastException.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's ActiveFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsActiveFlagNull()
        {
            // Test this before reading ActiveFlag when the field may be unset.
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>Sets the value in underlying the row's ActiveFlag field to DBNull.</summary>
        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>The field name of the ActiveFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        /// <summary>The value of the CarbohydrateFlag field in the underlying row.</summary>
        public bool CarbohydrateFlag
        {
            get
            {
                // Index 3 is a bool flag. The flag indices run in schema order and must stay in
                // step with it.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's CarbohydrateFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsCarbohydrateFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>Sets the value in underlying the row's CarbohydrateFlag field to DBNull.</summary>
        public void SetCarbohydrateFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>The field name of the CarbohydrateFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameCarbohydrateFlag
        {
            get
            {
                return "CarbohydrateFlag";
            }
        }

        /// <summary>The value of the FatFlag field in the underlying row.</summary>
        public bool FatFlag
        {
            get
            {
                // Index 4 is a bool flag, unboxed directly.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's FatFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsFatFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>Sets the value in underlying the row's FatFlag field to DBNull.</summary>
        public void SetFatFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>The field name of the FatFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameFatFlag
        {
            get
            {
                return "FatFlag";
            }
        }

        /// <summary>The value of the ProteinFlag field in the underlying row.</summary>
        public bool ProteinFlag
        {
            get
            {
                // Index 5 is a bool flag, unboxed directly.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's ProteinFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsProteinFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>Sets the value in underlying the row's ProteinFlag field to DBNull.</summary>
        public void SetProteinFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>The field name of the ProteinFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameProteinFlag
        {
            get
            {
                return "ProteinFlag";
            }
        }

        /// <summary>The value of the SugarFlag field in the underlying row.</summary>
        public bool SugarFlag
        {
            get
            {
                // Index 6 is a bool flag, unboxed directly.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's SugarFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsSugarFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>Sets the value in underlying the row's SugarFlag field to DBNull.</summary>
        public void SetSugarFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>The field name of the SugarFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameSugarFlag
        {
            get
            {
                return "SugarFlag";
            }
        }

        /// <summary>The value of the MixedFlag field in the underlying row.</summary>
        public bool MixedFlag
        {
            get
            {
                // Index 7 is a bool flag, unboxed directly.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's MixedFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsMixedFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>Sets the value in underlying the row's MixedFlag field to DBNull.</summary>
        public void SetMixedFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }

        /// <summary>The field name of the MixedFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameMixedFlag
        {
            get
            {
                return "MixedFlag";
            }
        }

        /// <summary>The value of the DrinksFlag field in the underlying row.</summary>
        public bool DrinksFlag
        {
            get
            {
                // Index 8 is the last flag column. A schema with fewer columns fails here first.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's DrinksFlag field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsDrinksFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        /// <summary>Sets the value in underlying the row's DrinksFlag field to DBNull.</summary>
        public void SetDrinksFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(8);
        }

        /// <summary>The field name of the DrinksFlag field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameDrinksFlag
        {
            get
            {
                return "DrinksFlag";
            }
        }

        /// <summary>Gets this row's related NutrientTypesRows by navigating the 'NutrientGroups - NutrientTypes' relation.</summary>
        /// <returns>An enumeration of the NutrientTypesRows related to this row.</returns>
        public NutrientTypesRow[] GetNutrientTypesRows()
        {
            // The literal must match RelationNameNutrientGroups___NutrientTypes. A change to one
            // must be made to the other.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("NutrientGroups - NutrientTypes");
            // With no children, count is 0 and an empty array comes back, never null.
            int count = rows.Length;
            // The cast to uint only sizes the array, and a length is never negative. For example,
            // three child rows give a three-element array.
            NutrientTypesRow[] objRows = new NutrientTypesRow[((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1))
            {
                // Each child is wrapped without a rowset check, relying on the relation to return
                // NutrientTypes rows.
                objRows[i] = new NutrientTypesRow(rows[i]);
            }
            return objRows;
        }

        /// <summary>The name of the "NutrientGroups - NutrientTypes" relation.</summary>
        /// <returns>A string containing the name of the "NutrientGroups - NutrientTypes" relation.</returns>
        public static string RelationNameNutrientGroups___NutrientTypes
        {
            get
            {
                return "NutrientGroups - NutrientTypes";
            }
        }
    }
}
