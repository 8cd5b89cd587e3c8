/*
 * Wraps one row of the MealEvent_AthleteCost rowset and maps its three columns to typed properties
 * by column position. Outside code gets a wrapper through Obj, which checks the rowset, while the
 * internal constructor lets Meal_Athlete_InfoRow wrap its child rows directly;
 * GetMeal_Athlete_InfoRow follows the same relation back to the parent.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class MealEvent_AthleteCostRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal MealEvent_AthleteCostRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Returns null both for a null row and for a row from any rowset other than TableName, so
        /// callers must handle a null result rather than expect an exception.
        /// </summary>
        public static MealEvent_AthleteCostRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "MealEvent_AthleteCost") == false)) {
                return null;
            }

            return new MealEvent_AthleteCostRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "MealEvent_AthleteCost";
            }
        }

        public int TestGroupSubjectKey {
            get {
                // The direct cast unboxes column 0, so a stored long or short throws instead of
                // being converted; test IsTestGroupSubjectKeyNull first when the column may be
                // empty.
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

        public double Meal_Event_Cost {
            get {
                return ((double)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsMeal_Event_CostNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetMeal_Event_CostNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameMeal_Event_Cost {
            get {
                // The stored column name has spaces where the property has underscores, so lookups
                // by name need this string, not the property name.
                return "Meal Event Cost";
            }
        }

        public string AthleteName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public Meal_Athlete_InfoRow GetMeal_Athlete_InfoRow() {
            // Returns null when no parent is linked; the parent is wrapped with the constructor
            // directly, so Obj's rowset check is not applied to it.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Meal_Athlete_Info - MealEvent_AthleteCost");
            if ((row == null)) {
                return null;
            }
            return new Meal_Athlete_InfoRow(row);
        }
    }
}
#pragma warning restore 1591
