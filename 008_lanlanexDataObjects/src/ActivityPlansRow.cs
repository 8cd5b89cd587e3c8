/*
 * Wraps one C1DataRow of the ActivityPlans rowset, the top of the plan relations here. It maps the
 * plan key, title, active flag, notes and week frequency key to columns 0 to 4. It walks three
 * relations down to timing, pattern and athlete plan rows. Obj validates the rowset name, while
 * the child walks wrap each related row through its constructor and return arrays in fetch order.
 * Static properties repeat each relation literal so callers can name the same relations.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivityPlans table.
    /// </summary>
    public class ActivityPlansRow {

        /// <summary>
        /// The wrapped plan row. Column accessors and all three child walks act on it, and only the
        /// constructor assigns it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ActivityPlansRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Null for a null row or a row from another rowset, so a plan wrapper never sits over a
        /// row with a different column layout.
        /// </summary>
        public static ActivityPlansRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivityPlansRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivityPlans
        ///</summary>
        public static string TableName {
            get {
                return @"ActivityPlans";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityPlanKey.
        /// </summary>
        public int ActivityPlanKey {
            get {
                // Unboxes column 0 to int without a null test. Check IsActivityPlanKeyNull first
                // if the key may be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityPlanKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameActivityPlanKey {
            get{ 
                return @"ActivityPlanKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityPlanTitle.
        /// </summary>
        public string ActivityPlanTitle {
            get {
                // The title is cast to string, so a null reference passes through.
                // IsActivityPlanTitleNull distinguishes an empty column.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityPlanTitleNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityPlanTitleNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityPlanTitle {
            get{ 
                return @"ActivityPlanTitle";
            }
        }

        /// <summary>
        /// Value of field: ActiveFlag.
        /// </summary>
        public bool ActiveFlag {
            get {
                // Unboxes column 2 to bool. A stored object of any other type raises
                // InvalidCastException.
                return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull() {
             _c1DataRow.SetFieldValueNull(2);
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
                // Notes uses column 3 here but column 4 in ActivityPlanTimingRow, even though both
                // classes expose a Notes property.
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetNotesNull() {
             _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameNotes {
            get{ 
                return @"Notes";
            }
        }

        /// <summary>
        /// Value of field: WeekFrequencyKey.
        /// </summary>
        public int WeekFrequencyKey {
            get {
                // WeekFrequencyKey is column 4 here and column 2 in ActivPlan_PatternRow.
                return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsWeekFrequencyKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetWeekFrequencyKeyNull() {
             _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWeekFrequencyKey {
            get{ 
                return @"WeekFrequencyKey";
            }
        }

        /// <summary>
        /// Returns an array of ActivityPlanTimingRow objects that refer to the current row.
        /// </summary>
        public ActivityPlanTimingRow[] GetActivityPlanTimingRows() {
            // For a plan with two timing rows, count is 2 and the result holds two
            // ActivityPlanTimingRow wrappers over those same rows, so writes through them go to
            // the child rows.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlans - ActivityPlanTiming");
            int count = childRows.Length;
            // Length is never negative, so the uint cast keeps the size equal to count. No
            // children means a zero-length array rather than null.
            ActivityPlanTimingRow[] returnArray = new ActivityPlanTimingRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivityPlanTimingRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Equals the literal in GetActivityPlanTimingRows and in
        /// ActivityPlanTimingRow.GetActivityPlansRow, so all three must change together.
        /// </summary>
        public static string RelationNameActivityPlans___ActivityPlanTiming {
            get{
                return @"ActivityPlans - ActivityPlanTiming";
            }
        }

        /// <summary>
        /// Returns an array of ActivPlan_PatternRow objects that refer to the current row.
        /// </summary>
        public ActivPlan_PatternRow[] GetActivPlan_PatternRows() {
            // Wraps each pattern row through the constructor, skipping Obj's rowset name check,
            // and keeps the fetch order.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlans - ActivPlan_Pattern");
            int count = childRows.Length;
            ActivPlan_PatternRow[] returnArray = new ActivPlan_PatternRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivPlan_PatternRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Matches the literal used by ActivPlan_PatternRow.GetActivityPlansRow for the upward
        /// walk.
        /// </summary>
        public static string RelationNameActivityPlans___ActivPlan_Pattern {
            get{
                return @"ActivityPlans - ActivPlan_Pattern";
            }
        }

        /// <summary>
        /// Returns an array of AthleteActivityPlansRow objects that refer to the current row.
        /// </summary>
        public AthleteActivityPlansRow[] GetAthleteActivityPlansRows() {
            // Same pattern as the other child walks: an empty relation gives an empty array, and
            // each slot holds a new AthleteActivityPlansRow.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityPlans - AthleteActivityPlans");
            int count = childRows.Length;
            AthleteActivityPlansRow[] returnArray = new AthleteActivityPlansRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new AthleteActivityPlansRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Must stay equal to the literal passed to GetChildRows in GetAthleteActivityPlansRows.
        /// </summary>
        public static string RelationNameActivityPlans___AthleteActivityPlans {
            get{
                return @"ActivityPlans - AthleteActivityPlans";
            }
        }

    }
}
