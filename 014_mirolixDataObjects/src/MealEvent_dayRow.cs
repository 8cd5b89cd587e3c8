/*
 * Wraps one row of the MealEvent_day rowset: a plan-day key, a plan-day label and an athlete key,
 * each read and written by column position. GetMeal_Athlete_InfoRow climbs to the owning
 * Meal_Athlete_Info row, which in turn lists these rows through GetMealEvent_dayRows.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class MealEvent_dayRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal MealEvent_dayRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Returns null for a null row or for a row that the rowset-name check places outside
        /// MealEvent_day.
        /// </summary>
        public static MealEvent_dayRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "MealEvent_day") == false)) {
                return null;
            }

            return new MealEvent_dayRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "MealEvent_day";
            }
        }

        public int MealPlanDayKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsMealPlanDayKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetMealPlanDayKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameMealPlanDayKey {
            get {
                return "MealPlanDayKey";
            }
        }

        public string Plan_Day {
            get {
                // The cast throws InvalidCastException if column 1 holds any type other than
                // string.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsPlan_DayNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetPlan_DayNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNamePlan_Day {
            get {
                // The stored name is "Plan Day", with a space, not the underscored property name.
                return "Plan Day";
            }
        }

        public int AthleteKey {
            get {
                // AthleteKey is at position 2 here, but at 0 in MealEvent_Blood_020_ComplyDescRow
                // and at 4 in Meal_Athlete_InfoRow.
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }

        public Meal_Athlete_InfoRow GetMeal_Athlete_InfoRow() {
            // A row with no parent through this relation gives null; the relation name is the one
            // the parent wrapper exposes as RelationNameMeal_Athlete_Info___MealEvent_day.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Meal_Athlete_Info - MealEvent_day");
            if ((row == null)) {
                return null;
            }
            return new Meal_Athlete_InfoRow(row);
        }
    }
}
#pragma warning restore 1591
