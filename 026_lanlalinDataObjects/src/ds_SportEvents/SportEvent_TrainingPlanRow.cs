/*
 * Wraps a row of the SportEvent_TrainingPlan table view in ds_SportEvents. It gives typed access
 * to six columns that pair an event key with training-unit and plan keys, names and a description.
 * Obj checks the rowset before wrapping, while SportEventsRow.GetSportEvent_TrainingPlanRows wraps
 * child rows directly. GetSportEventsRow climbs the "SportEvents - SportEvent_TrainingPlan"
 * relation to the owning event.
 */
namespace lanlalin.DataObjects.ds_SportEvents {
    public class SportEvent_TrainingPlanRow {
        /// <summary>
        /// The single wrapped row that every property and lookup below reads and writes.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal SportEvent_TrainingPlanRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportEvent_TrainingPlanRow Obj(C1.Data.C1DataRow a) {
            // Returns null unless the row is non-null and belongs to SportEvent_TrainingPlan in
            // ds_SportEvents.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportEvents", "SportEvent_TrainingPlan")) ? null : new SportEvent_TrainingPlanRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportEvent_TrainingPlan";
            }
        }

        public int SportEventKey {
            get {
                // SportEventKey is ordinal 0 here but ordinal 1 in SportEventResultsRow, so
                // ordinals cannot be copied between wrappers even for the same column name.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsSportEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportEventKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportEventKey {
            get {
                return "SportEventKey";
            }
        }

        public string TrainingUnitName {
            get {
                // Strings are cast directly. IsTrainingUnitNameNull is how to tell a null column
                // apart before reading.
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsTrainingUnitNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetTrainingUnitNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameTrainingUnitName {
            get {
                return "TrainingUnitName";
            }
        }

        public int SportPlanTrainingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsSportPlanTrainingKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSportPlanTrainingKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSportPlanTrainingKey {
            get {
                return "SportPlanTrainingKey";
            }
        }

        public int SportPlanTimingKey {
            get {
                // Ordinal 3, read as int. SportEventsRow keeps a column of the same name at
                // ordinal 4.
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsSportPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetSportPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameSportPlanTimingKey {
            get {
                return "SportPlanTimingKey";
            }
        }

        public string SportPlanName {
            get {
                // SportPlanName and SportDesc, ordinals 4 and 5, are plain string columns with the
                // same null-check pattern.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsSportPlanNameNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetSportPlanNameNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameSportPlanName {
            get {
                return "SportPlanName";
            }
        }

        public string SportDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsSportDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetSportDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameSportDesc {
            get {
                return "SportDesc";
            }
        }

        public SportEventsRow GetSportEventsRow() {
            // Uses the relation string that SportEventsRow.GetSportEvent_TrainingPlanRows passes
            // for the child direction. It returns null when GetParentRow finds no parent.
            C1.Data.C1DataRow a = _c1DataRow.GetParentRow("SportEvents - SportEvent_TrainingPlan");
            return a == null ? null : new SportEventsRow(a);
        }
    }
}
