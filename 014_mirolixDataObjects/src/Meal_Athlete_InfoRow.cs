/*
 * Wraps one row of the Meal_Athlete_Info rowset and acts as the parent end of three relations. Its
 * five columns are typed properties read by position, and each Get...Rows method fetches the child
 * rows of one relation and wraps each in the matching child class, keeping their order.
 * MealEvent_AthleteCostRow and MealEvent_dayRow navigate back with GetMeal_Athlete_InfoRow over
 * the same relation names, which the RelationName properties expose to callers.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class Meal_Athlete_InfoRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Meal_Athlete_InfoRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Rejects a null row, or one from another rowset, by returning null.
        /// </summary>
        public static Meal_Athlete_InfoRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "Meal_Athlete_Info") == false)) {
                return null;
            }

            return new Meal_Athlete_InfoRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "Meal_Athlete_Info";
            }
        }

        public int TestGroupSubjectKey {
            get {
                // Position 0 holds TestGroupSubjectKey, the same key that MealEvent_AthleteCostRow
                // and MealEvent_CostChartRow also carry at position 0.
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

        public string AthleteName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public string TestGroupName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsTestGroupNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetTestGroupNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }

        public System.DateTime Group_Start_Date {
            get {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsGroup_Start_DateNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetGroup_Start_DateNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameGroup_Start_Date {
            get {
                // The stored name is "Group Start Date", with spaces, not the underscored property
                // name.
                return "Group Start Date";
            }
        }

        public int AthleteKey {
            get {
                // AthleteKey comes last, at position 4, after the group fields.
                return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }

        /// <summary>
        /// Each child row is wrapped with the constructor directly, skipping Obj's rowset check, so
        /// the relation alone decides which rows come back.
        /// </summary>
        public MealEvent_AthleteCostRow[] GetMealEvent_AthleteCostRows() {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Meal_Athlete_Info - MealEvent_AthleteCost");
            int length = rows.Length;
            // rows.Length is never negative, so the checked conversion to uint cannot overflow; an
            // empty rows array gives an empty result array, not null.
            MealEvent_AthleteCostRow[] result = new MealEvent_AthleteCostRow[checked((uint)length)];
            for (int index = 0; (index < length); index = (index + 1)) {
                // result[index] wraps rows[index], so the result keeps the order GetChildRows
                // returned; with three children, indexes 0, 1 and 2 map one to one.
                result[index] = new MealEvent_AthleteCostRow(rows[index]);
            }
            return result;
        }

        public static string RelationNameMeal_Athlete_Info___MealEvent_AthleteCost {
            get {
                // This text must equal the string passed to GetChildRows above and to GetParentRow
                // in MealEvent_AthleteCostRow; they are separate literals, so all of them must
                // change together.
                return "Meal_Athlete_Info - MealEvent_AthleteCost";
            }
        }

        public MealEvent_dayRow[] GetMealEvent_dayRows() {
            // Same pattern for the MealEvent_day relation: fetch the children, size the array to
            // their count, and wrap each row in order.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Meal_Athlete_Info - MealEvent_day");
            int length = rows.Length;
            MealEvent_dayRow[] result = new MealEvent_dayRow[checked((uint)length)];
            for (int index = 0; (index < length); index = (index + 1)) {
                result[index] = new MealEvent_dayRow(rows[index]);
            }
            return result;
        }

        public static string RelationNameMeal_Athlete_Info___MealEvent_day {
            get {
                return "Meal_Athlete_Info - MealEvent_day";
            }
        }

        public MealEventsRow[] GetMealEventsRows() {
            // Children of the "Meal_Athlete_Info - MealEvents" relation are wrapped as
            // MealEventsRow by the same pattern, giving an empty array when there are none.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Meal_Athlete_Info - MealEvents");
            int length = rows.Length;
            MealEventsRow[] result = new MealEventsRow[checked((uint)length)];
            for (int index = 0; (index < length); index = (index + 1)) {
                result[index] = new MealEventsRow(rows[index]);
            }
            return result;
        }

        public static string RelationNameMeal_Athlete_Info___MealEvents {
            get {
                return "Meal_Athlete_Info - MealEvents";
            }
        }
    }
}
#pragma warning restore 1591
