/*
 * Wraps one row of the MealEvent_Cost rowset, mapping a key, an event date and a cost to typed
 * properties by column position. Obj guards entry from outside code, and GetMealEventsRow follows
 * the "MealEvents - MealEvent_Cost" relation up to the owning MealEvents row.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class MealEvent_CostRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal MealEvent_CostRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// A null row, or a row from a different rowset, gives null instead of a wrapper.
        /// </summary>
        public static MealEvent_CostRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "MealEvent_Cost") == false)) {
                return null;
            }

            return new MealEvent_CostRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "MealEvent_Cost";
            }
        }

        public int MealEventKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsMealEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetMealEventKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }

        public System.DateTime EventDate {
            get {
                // The event date sits at position 1 here but at position 6 in
                // MealEvent_Blood_020_ComplyDescRow, so the index only holds for this rowset.
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }

        public double Meal_Event_Cost {
            get {
                // Unboxing needs the stored cost to be a boxed double; check IsMeal_Event_CostNull
                // first when it may be empty.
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
                return "Meal Event Cost";
            }
        }

        public MealEventsRow GetMealEventsRow() {
            // Returns null when the row has no linked parent; otherwise the parent is wrapped with
            // new MealEventsRow directly, without going through Obj.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("MealEvents - MealEvent_Cost");
            if ((row == null)) {
                return null;
            }
            return new MealEventsRow(row);
        }
    }
}
#pragma warning restore 1591
