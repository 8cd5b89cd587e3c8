/*
 * Wraps one FoodElements row in the ds_nutrients namespace with typed access to six fields at
 * ordinals 0 to 5: a key, an active flag, a Single percentage, notes and two further int keys.
 * GetIngredientsRow climbs to the parent Ingredients row through a named relation. It names the
 * table TableViewName rather than TableName. Its rowset check also passes a non-empty first
 * argument, unlike the wrappers outside this namespace.
 */
using System;

using C1.Data;

namespace obdalia.DataObjects.ds_nutrients
{
    public class FoodElementsRow
    {
        private C1DataRow _c1DataRow;

        internal FoodElementsRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static FoodElementsRow Obj(C1DataRow row)
        {
            // Passes "ds_nutrients" as the first argument to CheckFullRowsetName, so the row must
            // match that name as well as FoodElements; otherwise, or for null, the result is null.
            return row != null && row.CheckFullRowsetName("ds_nutrients", "FoodElements") ? new FoodElementsRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return "FoodElements"; } }


        public int FoodElementKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsFoodElementKeyNull()
        { return _c1DataRow.IsFieldValueNull(0); }

        public void SetFoodElementKeyNull()
        { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameFoodElementKey { get { return "FoodElementKey"; } }

        public bool ActiveFlag
        {
            // Unboxing to bool throws unless field 1 holds a boxed bool.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsActiveFlagNull()
        { return _c1DataRow.IsFieldValueNull(1); }

        public void SetActiveFlagNull()
        { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

        public Single Percentage
        {
            // The cast unboxes to Single exactly, so a field holding a boxed double throws even
            // for a value such as 12.5.
            get { return (Single)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsPercentageNull()
        { return _c1DataRow.IsFieldValueNull(2); }

        public void SetPercentageNull()
        { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNamePercentage { get { return "Percentage"; } }

        public string Notes
        {
            // A stored string passes the cast, and any other non-null type throws.
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsNotesNull()
        { return _c1DataRow.IsFieldValueNull(3); }

        public void SetNotesNull()
        { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameNotes { get { return "Notes"; } }

        public int FoodKey
        {
            // FoodKey and ElementKey at ordinals 4 and 5 are plain ints; no accessor here resolves
            // them to other rows.
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsFoodKeyNull()
        { return _c1DataRow.IsFieldValueNull(4); }

        public void SetFoodKeyNull()
        { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameFoodKey { get { return "FoodKey"; } }

        public int ElementKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsElementKeyNull()
        { return _c1DataRow.IsFieldValueNull(5); }

        public void SetElementKeyNull()
        { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameElementKey { get { return "ElementKey"; } }

        public IngredientsRow GetIngredientsRow()
        {
            // A missing parent gives null; a found one is wrapped directly without a rowset-name
            // check.
            C1DataRow row = _c1DataRow.GetParentRow("Ingredients - FoodElements");

            return row == null ? null : new IngredientsRow(row);
        }
    }
}
