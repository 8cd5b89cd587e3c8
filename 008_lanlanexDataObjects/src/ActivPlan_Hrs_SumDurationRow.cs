/*
 * Wraps one C1DataRow of the ActivPlan_Hrs_SumDuration rowset, exposing ActivityPlanTimingKey at
 * column 0 and two int duration columns at 1 and 2. Obj validates the rowset name before wrapping.
 * GetActivityPlanTimingRow follows the named relation up to an ActivityPlanTiming row.
 * ActivityPlanTimingRow.GetActivPlan_Hrs_SumDurationRows walks the same relation name in the other
 * direction.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_Hrs_SumDuration table.
    /// </summary>
    public class ActivPlan_Hrs_SumDurationRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ActivPlan_Hrs_SumDurationRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Returns null for a null row or a mismatched rowset name; callers must test the result
        /// before use.
        /// </summary>
        public static ActivPlan_Hrs_SumDurationRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_Hrs_SumDurationRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_Hrs_SumDuration
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_Hrs_SumDuration";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityPlanTimingKey.
        /// </summary>
        public int ActivityPlanTimingKey {
            get {
                // Unboxes column 0 directly to int. Test IsActivityPlanTimingKeyNull first when
                // the key may be missing.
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
        /// Value of field: Hrs Sum Duration.
        /// </summary>
        public int Hrs_Sum_Duration {
            get {
                // The property name uses underscores, but the column is reached by index 1, so its
                // space-separated name never has to be a valid identifier.
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsHrs_Sum_DurationNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetHrs_Sum_DurationNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameHrs_Sum_Duration {
            get{ 
                // Returns the real column name with spaces, not the property name. Code that looks
                // the column up by name must use this string.
                return @"Hrs Sum Duration";
            }
        }

        /// <summary>
        /// Value of field: Sum Duration.
        /// </summary>
        public int Sum_Duration {
            get {
                // Sum_Duration is column 2 and, like the column before it, unboxes to int. A
                // stored object of any other numeric type raises InvalidCastException.
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsSum_DurationNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSum_DurationNull() {
             _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSum_Duration {
            get{ 
                return @"Sum Duration";
            }
        }

        /// <summary>
        /// Returns a ActivityPlanTimingRow object that refers to the current row.
        /// </summary>
        public ActivityPlanTimingRow  GetActivityPlanTimingRow() {
            // Uses the same literal as
            // ActivityPlanTimingRow.RelationNameActivityPlanTiming___ActivPlan_Hrs_SumDuration.
            // Both must change together so the upward and downward walks use one relation.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityPlanTiming - ActivPlan_Hrs_SumDuration");
            return parentRow == null ? null : new ActivityPlanTimingRow(parentRow);
        }

    }
}
