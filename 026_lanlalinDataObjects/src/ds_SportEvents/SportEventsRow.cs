/*
 * Wraps a row of the SportEvents table view in ds_SportEvents, the row that the other
 * ds_SportEvents wrappers link through. Eight columns are exposed by ordinal, including separate
 * EventDate and EventTime values. Five child lookups turn rows from named relations into typed
 * wrapper arrays, and GetSportEvent_Athlete_InfoRow climbs to the athlete row. Each lookup passes
 * a literal relation name that a RelationName property also exposes, so the two must stay
 * identical.
 */
namespace lanlalin.DataObjects.ds_SportEvents {
    public class SportEventsRow {
        /// <summary>
        /// The wrapped row shared by all accessors and navigation methods. Wrappers built from the
        /// same row therefore see each other's edits.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the rowset check. SportEventResultsRow.GetSportEventsRow,
        /// SportEvent_TrainingPlanRow.GetSportEventsRow and
        /// SportEvent_Athlete_InfoRow.GetSportEventsRows call it with rows reached by relation.
        /// </summary>
        internal SportEventsRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportEventsRow Obj(C1.Data.C1DataRow a) {
            // Returns null for a null row or for a row outside the SportEvents rowset of
            // ds_SportEvents. The object cast keeps the null test a reference comparison.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportEvents", "SportEvents")) ? null : new SportEventsRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportEvents";
            }
        }

        /// <summary>
        /// Ordinal 0. Reads cast straight to the property type, so pair each read of a column that
        /// may be null with its Is...Null method.
        /// </summary>
        public int SportEventKey {
            get {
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

        /// <summary>
        /// The column name string is "TestgroupSubjectKey" with a lowercase g, and name-based code
        /// has to use it exactly as written.
        /// </summary>
        public int TestgroupSubjectKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsTestgroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetTestgroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameTestgroupSubjectKey {
            get {
                return "TestgroupSubjectKey";
            }
        }

        public System.DateTime EventDate {
            get {
                // EventDate and EventTime are separate DateTime columns, at ordinals 2 and 3.
                // Nothing here merges them, and each setter writes only its own column.
                return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }

        public System.DateTime EventTime {
            get {
                return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsEventTimeNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetEventTimeNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameEventTime {
            get {
                return "EventTime";
            }
        }

        public int SportPlanTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsSportPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetSportPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameSportPlanTimingKey {
            get {
                return "SportPlanTimingKey";
            }
        }

        /// <summary>
        /// Notes is a string at ordinal 5. Clear it with SetNotesNull.
        /// </summary>
        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }

        /// <summary>
        /// SportEventTypeKey and EventStatusKey, ordinals 6 and 7, are int columns following the
        /// same pattern.
        /// </summary>
        public int SportEventTypeKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsSportEventTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetSportEventTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameSportEventTypeKey {
            get {
                return "SportEventTypeKey";
            }
        }

        public int EventStatusKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsEventStatusKeyNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetEventStatusKeyNull() {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameEventStatusKey {
            get {
                return "EventStatusKey";
            }
        }

        public SportEventResultsRow[] GetSportEventResultsRows() {
            // Follows the relation also named by RelationNameSportEvents___SportEventResults. Each
            // child row is wrapped without the Obj check, giving one SportEventResultsRow per
            // returned row, in order.
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvents - SportEventResults");
            int c = a.Length;
            var b = new SportEventResultsRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEventResultsRow(a[i]);
            }
            return b;
        }

        /// <summary>
        /// This string is also what SportEventResultsRow.GetSportEventsRow passes for the parent
        /// direction. Changing it in one place breaks both lookups.
        /// </summary>
        public static string RelationNameSportEvents___SportEventResults {
            get {
                return "SportEvents - SportEventResults";
            }
        }

        public SportEvent_TrainingPlanRow[] GetSportEvent_TrainingPlanRows() {
            // Training-plan children are wrapped the same way.
            // SportEvent_TrainingPlanRow.GetSportEventsRow uses this relation name going upward.
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvents - SportEvent_TrainingPlan");
            int c = a.Length;
            var b = new SportEvent_TrainingPlanRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEvent_TrainingPlanRow(a[i]);
            }
            return b;
        }

        public static string RelationNameSportEvents___SportEvent_TrainingPlan {
            get {
                return "SportEvents - SportEvent_TrainingPlan";
            }
        }

        public SportEventImagesRow[] GetSportEventImagesRows() {
            // The images, circumstances and plan-info lookups below repeat the same
            // wrap-each-child loop, each with its own relation string.
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvents - SportEventImages");
            int c = a.Length;
            var b = new SportEventImagesRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEventImagesRow(a[i]);
            }
            return b;
        }

        public static string RelationNameSportEvents___SportEventImages {
            get {
                return "SportEvents - SportEventImages";
            }
        }

        public SportEventCircumstancesRow[] GetSportEventCircumstancesRows() {
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvents - SportEventCircumstances");
            int c = a.Length;
            var b = new SportEventCircumstancesRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEventCircumstancesRow(a[i]);
            }
            return b;
        }

        public static string RelationNameSportEvents___SportEventCircumstances {
            get {
                return "SportEvents - SportEventCircumstances";
            }
        }

        public SportEvent_PlanInfoRow[] GetSportEvent_PlanInfoRows() {
            C1.Data.C1DataRow[] a = _c1DataRow.GetChildRows("SportEvents - SportEvent_PlanInfo");
            int c = a.Length;
            var b = new SportEvent_PlanInfoRow[c];
            for (int i = 0; i < c; i++) {
                b[i] = new SportEvent_PlanInfoRow(a[i]);
            }
            return b;
        }

        public static string RelationNameSportEvents___SportEvent_PlanInfo {
            get {
                return "SportEvents - SportEvent_PlanInfo";
            }
        }

        public SportEvent_Athlete_InfoRow GetSportEvent_Athlete_InfoRow() {
            // Climbs to the athlete row through the relation that
            // SportEvent_Athlete_InfoRow.GetSportEventsRows follows downward. It returns null when
            // GetParentRow returns null.
            C1.Data.C1DataRow a = _c1DataRow.GetParentRow("SportEvent_Athlete_Info - SportEvents");
            return a == null ? null : new SportEvent_Athlete_InfoRow(a);
        }
    }
}
