/*
 * Wraps one row of the MealEvent_CostChart rowset and exposes six columns by position as typed
 * properties: two integer keys, a cost, a name and a pair of dates. Each column comes with a null
 * test, a null setter and its stored name, and all access goes through the wrapped row. The class
 * has no relation navigation, and outside the assembly instances come only from Obj.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class MealEvent_CostChartRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal MealEvent_CostChartRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Accepts only a non-null row whose rowset is MealEvent_CostChart; any other row gives
        /// null.
        /// </summary>
        public static MealEvent_CostChartRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "MealEvent_CostChart") == false)) {
                return null;
            }

            return new MealEvent_CostChartRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "MealEvent_CostChart";
            }
        }

        public int TestGroupSubjectKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }

        public int MealEventKey {
            get {
                // Position 1 here holds MealEventKey, whereas in MealEvent_AthleteCostRow position
                // 1 holds the cost.
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsMealEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetMealEventKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }

        public double Meal_Event_Cost {
            get {
                // The cost sits at position 2 and must be stored as a boxed double for this
                // unboxing cast to succeed.
                return ((double)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsMeal_Event_CostNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetMeal_Event_CostNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameMeal_Event_Cost {
            get {
                // The stored name has spaces where the property has underscores, so look the
                // column up by this string.
                return "Meal Event Cost";
            }
        }

        public string AthleteName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public System.DateTime Date_From {
            get {
                // Unboxes column 4 as DateTime; call IsDate_FromNull first when the column may be
                // empty.
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsDate_FromNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetDate_FromNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameDate_From {
            get {
                // Both date columns are stored with a space, "Date From" and "Date To", rather
                // than under their property names.
                return "Date From";
            }
        }

        public System.DateTime Date_To {
            get {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsDate_ToNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// The setters do not compare the two dates, so their order is whatever callers write.
        /// </summary>
        public void SetDate_ToNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameDate_To {
            get {
                return "Date To";
            }
        }
    }
}
#pragma warning restore 1591
