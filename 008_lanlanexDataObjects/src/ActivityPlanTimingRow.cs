/*
 * Wraps one C1DataRow of the ActivityPlanTiming rowset and maps seven columns, by index 0 to 6, to
 * typed properties. The columns hold keys, a day number, an active flag, notes, a total time and a
 * week pattern key. GetActivityPlansRow climbs to a plan row, while four child methods walk
 * relations down to events, plan activities and two duration rowsets. Every child method fetches
 * rows by relation name, sizes an array from their count and wraps each row in order. Each
 * relation name is also exposed through a static property.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivityPlanTiming table.
    /// </summary>
    public class ActivityPlanTimingRow {

        /// <summary>
        /// The one row that every column accessor and every relation walk uses; only the
        /// constructor sets it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal. ActivityPlansRow.GetActivityPlanTimingRows calls it directly, so those
        /// wrappers skip the rowset name check that Obj performs.
        /// </summary>
        internal ActivityPlanTimingRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Returns null for a null row or a row whose full rowset name is not ActivityPlanTiming;
        /// only then is no wrapper created.
        /// </summary>
        public static ActivityPlanTimingRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivityPlanTimingRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivityPlanTiming
        ///</summary>
        public static string TableName {
            get {
                return @"ActivityPlanTiming";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityPlanTimingKey.
        /// </summary>
        public int ActivityPlanTimingKey {
            get {
                // Unboxes column 0 to int with no null test. IsActivityPlanTimingKeyNull should be
                // checked first where the key may be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityPlanTimingKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameActivityPlanTimingKey {
            get{ 
                return @"ActivityPlanTimingKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityPlanKey.
        /// </summary>
        public int ActivityPlanKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityPlanKeyNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityPlanKey {
            get{ 
                return @"ActivityPlanKey";
            }
        }

        /// <summary>
        /// Value of field: DayNbr.
        /// </summary>
        public int DayNbr {
            get {
                // DayNbr is returned as stored in column 2. The wrapper applies no range check, so
                // any int the column holds comes back unchanged.
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetDayNbrNull() {
             _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameDayNbr {
            get{ 
                return @"DayNbr";
            }
        }

        /// <summary>
        /// Value of field: ActiveFlag.
        /// </summary>
        public bool ActiveFlag {
            get {
                // Unboxes column 3 to bool. A column that stores the flag as a number would raise
                // InvalidCastException, so the column type must stay boolean.
                return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetActiveFlagNull() {
             _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActiveFlag {
            get{ 
                return @"ActiveFlag";
            }
        }

        /// <summary>
        /// Value of field: Notes.
        /// </summary>
        public string Notes {
            get {
                // Notes is cast to string, so a null reference passes through. IsNotesNull
                // separates an empty column from a text value.
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetNotesNull() {
             _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameNotes {
            get{ 
                return @"Notes";
            }
        }

        /// <summary>
        /// Value of field: TotalTime.
        /// </summary>
        public int TotalTime {
            get {
                // TotalTime is column 5 and unboxes to int. Its unit is whatever the column
                // stores, since the wrapper does no conversion.
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsTotalTimeNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetTotalTimeNull() {
             _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameTotalTime {
            get{ 
                return @"TotalTime";
            }
        }

        /// <summary>
        /// Value of field: WeekPatternKey.
        /// </summary>
        public int WeekPatternKey {
            get {
                // WeekPatternKey is column 6 here but column 0 in ActivPlan_PatternRow.
                return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsWeekPatternKeyNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetWeekPatternKeyNull() {
             _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameWeekPatternKey {
            get{ 
                return @"WeekPatternKey";
            }
        }

        /// <summary>
        /// Returns a ActivityPlansRow object that refers to the current row.
        /// </summary>
        public ActivityPlansRow  GetActivityPlansRow() {
            // Follows the relation upward. When no parent is found, the result is null, not an
            // empty wrapper.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityPlans - ActivityPlanTiming");
            return parentRow == null ? null : new ActivityPlansRow(parentRow);
        }

        /// <summary>
        /// Returns an array of ActivityEventsRow objects that refer to the current row.
        /// </summary>
        public ActivityEventsRow[] GetActivityEventsRows() {
            // With no children, count is 0 and a zero-length array is returned, so callers can
            // loop over the result without a null check.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlanTiming - ActivityEvents");
            int count = childRows.Length;
            // Length is never negative, so the uint cast leaves the size unchanged. For 3 child
            // rows the array gets 3 slots, filled at indexes 0, 1 and 2 in the order GetChildRows
            // returned them.
            ActivityEventsRow[] returnArray = new ActivityEventsRow[(uint)count];
            for (int i=0; i<count; i++){
                // Children are wrapped through the constructor, not Obj, so there is no rowset
                // name check and no slot is left null.
                returnArray[i] = new ActivityEventsRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Returns the same literal passed to GetChildRows above; the two strings must change
        /// together.
        /// </summary>
        public static string RelationNameActivityPlanTiming___ActivityEvents {
            get{
                return @"ActivityPlanTiming - ActivityEvents";
            }
        }

        /// <summary>
        /// Returns an array of ActivityPlanActivitiesRow objects that refer to the current row.
        /// </summary>
        public ActivityPlanActivitiesRow[] GetActivityPlanActivitiesRows() {
            // Same steps as GetActivityEventsRows: fetch by relation name, size the array from the
            // count, wrap in order.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlanTiming - ActivityPlanActivities");
            int count = childRows.Length;
            ActivityPlanActivitiesRow[] returnArray = new ActivityPlanActivitiesRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivityPlanActivitiesRow(childRows[i]);
            }
            return returnArray;
        }

        public static string RelationNameActivityPlanTiming___ActivityPlanActivities {
            get{
                return @"ActivityPlanTiming - ActivityPlanActivities";
            }
        }

        /// <summary>
        /// Returns an array of ActivPlan_Hrs_SumDurationRow objects that refer to the current row.
        /// </summary>
        public ActivPlan_Hrs_SumDurationRow[] GetActivPlan_Hrs_SumDurationRows() {
            // For two summary rows this yields an array of two ActivPlan_Hrs_SumDurationRow
            // wrappers over those same rows, so writes through them go to the child rows.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlanTiming - ActivPlan_Hrs_SumDuration");
            int count = childRows.Length;
            ActivPlan_Hrs_SumDurationRow[] returnArray = new ActivPlan_Hrs_SumDurationRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivPlan_Hrs_SumDurationRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Shared with ActivPlan_Hrs_SumDurationRow.GetActivityPlanTimingRow, which uses this
        /// literal for the upward walk.
        /// </summary>
        public static string RelationNameActivityPlanTiming___ActivPlan_Hrs_SumDuration {
            get{
                return @"ActivityPlanTiming - ActivPlan_Hrs_SumDuration";
            }
        }

        /// <summary>
        /// Returns an array of ActivPlan_SumDurationRow objects that refer to the current row.
        /// </summary>
        public ActivPlan_SumDurationRow[] GetActivPlan_SumDurationRows() {
            // Wraps each ActivPlan_SumDuration child through its constructor; an empty relation
            // gives a zero-length array.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlanTiming - ActivPlan_SumDuration");
            int count = childRows.Length;
            ActivPlan_SumDurationRow[] returnArray = new ActivPlan_SumDurationRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivPlan_SumDurationRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Must stay equal to the literal in GetActivPlan_SumDurationRows.
        /// </summary>
        public static string RelationNameActivityPlanTiming___ActivPlan_SumDuration {
            get{
                return @"ActivityPlanTiming - ActivPlan_SumDuration";
            }
        }

    }
}
