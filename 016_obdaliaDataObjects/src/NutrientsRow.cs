using System;
using C1.Data;

namespace obdalia.DataObjects
{
    /// <summary>Represents one Nutrients DataRow.</summary>
    public class NutrientsRow
    {
        /// <summary>Accesses the underlying DataRow object.</summary>
        private C1DataRow _c1DataRow;

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        internal NutrientsRow(C1DataRow row)
        {
            // The row is stored unchecked. Internal callers, such as the parent lookups in other
            // wrappers, must pass a Nutrients row.
            this._c1DataRow = row;
        }

        /// <summary>Creates a strongly-typed wrapper around the specified System.Data.DataRow.</summary>
        /// <param name="row">The DataRow from which to create the strongly-typed wrapper.</param>
        /// <returns>A new NutrientsRow for working with the Nutrients DataRow.</returns>
        public static NutrientsRow Obj(C1DataRow row)
        {
            // A null row gives null, and callers must handle that result.
            if ((row == null))
            {
                return null;
            }
            // Rows from another rowset give null rather than a wrapper reading five columns from
            // the wrong table.
            if ((row.CheckFullRowsetName("", "Nutrients") == false))
            {
                return null;
            }
            return new NutrientsRow(row);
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
                return "Nutrients";
            }
        }

        /// <summary>The value of the NutrientKey field in the underlying row.</summary>
        public int NutrientKey
        {
            get
            {
                // Index 0 is the key that child rows such as NutrientBloodTypes refer to. It is
                // unboxed to int, so a value of another type throws InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>Sets the value in underlying the row's NutrientKey field to DBNull.</summary>
        public void SetNutrientKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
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

        /// <summary>The value of the NutrientDesc field in the underlying row.</summary>
        public string NutrientDesc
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

        /// <summary>Tests if the value in the underlying row's NutrientDesc field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>Sets the value in underlying the row's NutrientDesc field to DBNull.</summary>
        public void SetNutrientDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>The field name of the NutrientDesc field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientDesc
        {
            get
            {
                return "NutrientDesc";
            }
        }

        /// <summary>The value of the ActiveFlag field in the underlying row.</summary>
        public bool ActiveFlag
        {
            get
            {
                // Index 2 is unboxed to bool. Test IsActiveFlagNull first when the flag may be
                // unset.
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

        /// <summary>The value of the NutrientTypeKey field in the underlying row.</summary>
        public int NutrientTypeKey
        {
            get
            {
                // Index 3 is read as int, so a value of another type throws InvalidCastException.
                // Test IsNutrientTypeKeyNull first when the field may be unset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientTypeKey field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>Sets the value in underlying the row's NutrientTypeKey field to DBNull.</summary>
        public void SetNutrientTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>The field name of the NutrientTypeKey field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientTypeKey
        {
            get
            {
                return "NutrientTypeKey";
            }
        }

        /// <summary>The value of the NutrientCode field in the underlying row.</summary>
        public string NutrientCode
        {
            get
            {
                // Index 4 is the last column and is cast to string.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>Tests if the value in the underlying row's NutrientCode field is DBNull.</summary>
        /// <returns>True if the field value has not been set, false if the field value has been set.</returns>
        public bool IsNutrientCodeNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>Sets the value in underlying the row's NutrientCode field to DBNull.</summary>
        public void SetNutrientCodeNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>The field name of the NutrientCode field.</summary>
        /// <returns>A string containing the field name.</returns>
        public static string FieldNameNutrientCode
        {
            get
            {
                return "NutrientCode";
            }
        }

        /// <summary>Gets this row's related IngredientsRows by navigating the 'Nutrients - Ingredients' relation.</summary>
        /// <returns>An enumeration of the IngredientsRows related to this row.</returns>
        public IngredientsRow[] GetIngredientsRows()
        {
            // The literal must match RelationNameNutrients___Ingredients. An empty result gives an
            // empty array, never null.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Nutrients - Ingredients");
            int count = rows.Length;
            // The array is sized from the child count, for example two children give two elements.
            // The uint cast is safe because a length is never negative.
            IngredientsRow[] objRows = new IngredientsRow[((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1))
            {
                objRows[i] = new IngredientsRow(rows[i]);
            }
            return objRows;
        }

        /// <summary>The name of the "Nutrients - Ingredients" relation.</summary>
        /// <returns>A string containing the name of the "Nutrients - Ingredients" relation.</returns>
        public static string RelationNameNutrients___Ingredients
        {
            get
            {
                return "Nutrients - Ingredients";
            }
        }

        /// <summary>Gets this row's related NutrientBloodTypesRows by navigating the 'Nutrients - NutrientBloodTypes' relation.</summary>
        /// <returns>An enumeration of the NutrientBloodTypesRows related to this row.</returns>
        public NutrientBloodTypesRow[] GetNutrientBloodTypesRows()
        {
            // The literal must match RelationNameNutrients___NutrientBloodTypes and the name
            // NutrientBloodTypesRow.GetNutrientsRow navigates back through.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Nutrients - NutrientBloodTypes");
            int count = rows.Length;
            NutrientBloodTypesRow[] objRows = new NutrientBloodTypesRow[((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1))
            {
                objRows[i] = new NutrientBloodTypesRow(rows[i]);
            }
            return objRows;
        }

        /// <summary>The name of the "Nutrients - NutrientBloodTypes" relation.</summary>
        /// <returns>A string containing the name of the "Nutrients - NutrientBloodTypes" relation.</returns>
        public static string RelationNameNutrients___NutrientBloodTypes
        {
            get
            {
                return "Nutrients - NutrientBloodTypes";
            }
        }

        /// <summary>Gets this row's related Nutr_NutrInfoRows by navigating the 'Nutrients - Nutr_NutrInfo' relation.</summary>
        /// <returns>An enumeration of the Nutr_NutrInfoRows related to this row.</returns>
        public Nutr_NutrInfoRow[] GetNutr_NutrInfoRows()
        {
            // The literal must match RelationNameNutrients___Nutr_NutrInfo. An empty result gives
            // an empty array.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Nutrients - Nutr_NutrInfo");
            int count = rows.Length;
            Nutr_NutrInfoRow[] objRows = new Nutr_NutrInfoRow[((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1))
            {
                objRows[i] = new Nutr_NutrInfoRow(rows[i]);
            }
            return objRows;
        }

        /// <summary>The name of the "Nutrients - Nutr_NutrInfo" relation.</summary>
        /// <returns>A string containing the name of the "Nutrients - Nutr_NutrInfo" relation.</returns>
        public static string RelationNameNutrients___Nutr_NutrInfo
        {
            get
            {
                return "Nutrients - Nutr_NutrInfo";
            }
        }

        /// <summary>Gets this row's parent NutrientTypesRow via the 'NutrientTypes - Nutrients' relation.</summary>
        /// <returns>The parent NutrientTypesRow, or null if there is no parent row.</returns>
        public NutrientTypesRow GetNutrientTypesRow()
        {
            // This navigates by relation name. A null parent gives null, so callers must check the
            // result.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("NutrientTypes - Nutrients");
            if ((parentRow == null))
            {
                return null;
            }
            return new NutrientTypesRow(parentRow);
        }

        /// <summary>Gets this row's parent NutrientTypes_InfoRow via the 'NutrientTypes_Info - Nutrients' relation.</summary>
        /// <returns>The parent NutrientTypes_InfoRow, or null if there is no parent row.</returns>
        public NutrientTypes_InfoRow GetNutrientTypes_InfoRow()
        {
            // This is a separate relation from NutrientTypes - Nutrients, so the two lookups can
            // give different parents or one null. Both wrap the row without a rowset check.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("NutrientTypes_Info - Nutrients");
            if ((parentRow == null))
            {
                return null;
            }
            return new NutrientTypes_InfoRow(parentRow);
        }
    }
}
