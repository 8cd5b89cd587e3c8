/*
 * Wraps one C1DataRow of the Research_data_MealTotalCalories rowset and maps seven columns at
 * fixed ordinals 0 to 6 onto typed properties: two int keys, a name, an event date, a double total
 * and a date range. Obj is the checked entry point and returns null unless the row exists and
 * belongs to this rowset. All accessors read and write through the single stored row reference, so
 * the wrapper holds no copy of the data. Each column offers a null test and a null setter
 * alongside its typed property, and GetResearch_Ath_infoRow follows a named relation to the parent
 * athlete row.
 */
using System;
namespace caltero.DataObjects
{
    /// <summary>
    /// A strongly-typed wrapper over C1DataRow associated with the Research_data_MealTotalCalories rowset.
    /// </summary>
    public class Research_data_MealTotalCaloriesRow
    {
        /// <summary>
        /// The single wrapped row. Every property below indexes into it by ordinal, so the column
        /// order of the rowset determines which value each property sees.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal and unchecked. It trusts the caller to pass a non-null row of the right rowset,
        /// unlike Obj.
        /// </summary>
        internal Research_data_MealTotalCaloriesRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }
        public static Research_data_MealTotalCaloriesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or a failed rowset-name check. Because callers get null
            // rather than an exception, they must test the result before use.
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_data_MealTotalCalories")) return null;
            return new Research_data_MealTotalCaloriesRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row
        {
            get
            {
                // Returns the underlying row instance, so changes through it and through this
                // wrapper's setters affect the same data.
                return _c1DataRow;
            }
        }
        public static string TableName
        {
            get
            {
                return "Research_data_MealTotalCalories";
            }
        }
        #region AthleteKey
        public int AthleteKey
        {
            get
            {
                // Unboxing to int succeeds only for a boxed int, and nothing here checks for null.
                // Call IsAthleteKeyNull first when the key may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameAthleteKey
        {
            get
            {
                return "AthleteKey";
            }
        }
        #endregion
        #region MealEventKey
        public int MealEventKey
        {
            get
            {
                // Ordinal 1 follows the same rule: a boxed int is required, and IsMealEventKeyNull
                // should be checked first if the value may be missing.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsMealEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetMealEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameMealEventKey
        {
            get
            {
                return "MealEventKey";
            }
        }
        #endregion
        #region AthleteName
        public string AthleteName
        {
            get
            {
                // The string cast throws InvalidCastException for any non-string value at ordinal
                // 2.
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
        #endregion
        #region EventDate
        public DateTime EventDate
        {
            get
            {
                // Ordinal 3 must hold a boxed DateTime for this cast to succeed.
                return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsEventDateNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetEventDateNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameEventDate
        {
            get
            {
                return "EventDate";
            }
        }
        #endregion
        #region Total_Calories
        public double Total_Calories
        {
            get
            {
                // Double unboxing requires an exact boxed double. A boxed decimal such as 850.0m
                // throws InvalidCastException instead of converting.
                return (double)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsTotal_CaloriesNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetTotal_CaloriesNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameTotal_Calories
        {
            get
            {
                // The stored name "Total Calories" contains a space, while the property is
                // Total_Calories. Name-based lookups must use this string.
                return "Total Calories";
            }
        }
        #endregion
        #region Date_From
        public DateTime Date_From
        {
            get
            {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsDate_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetDate_FromNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameDate_From
        {
            get
            {
                // "Date From" is spelled with a space, unlike the property name Date_From.
                return "Date From";
            }
        }
        #endregion
        #region Date_To
        public DateTime Date_To
        {
            get
            {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsDate_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetDate_ToNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameDate_To
        {
            get
            {
                return "Date To";
            }
        }
        #endregion
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The parent is found through the exact relation name. If GetParentRow yields null,
            // the method returns null rather than wrapping it.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealTotalCalories");
            return r == null ? null : new Research_Ath_infoRow(r);
        }
    }
}
