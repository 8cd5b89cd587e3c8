/*
 * Wraps one C1DataRow of the SupplementPlanTiming table view in ds_supplementplans. It gives typed
 * access to six columns by fixed ordinal, each with a null test, a null setter and a static
 * column-name string. Obj is the validated entry point. GetSupplementPlanDaysRow climbs to the
 * owning day over the same relation that SupplementPlanDaysRow.GetSupplementPlanTimingRows
 * descends, so day and timing wrappers can be walked in both directions. The three child lookups
 * wrap rows of the SupplementPlanSup, Supl_Timing_Info and SupPlan_TimingInfo kinds, creating new
 * wrappers on every call.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementplans {
    public class SupplementPlanTimingRow {
        /// <summary>
        /// The wrapper keeps no copy of field values; every read and write goes to this shared row.
        /// </summary>
        private C1DataRow _c1DataRow;
        internal SupplementPlanTimingRow(C1DataRow row) {
            _c1DataRow = row;
        }
        public static SupplementPlanTimingRow Obj(C1DataRow row) {
            // Returns null for a null row or one whose full rowset name is not
            // ds_supplementplans/SupplementPlanTiming. A SupplementPlanDays row passed by mistake
            // is therefore refused rather than read at the wrong ordinals.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplementplans", "SupplementPlanTiming") ? null : new SupplementPlanTimingRow(row);
        }
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "SupplementPlanTiming";
            }
        }
        /// <summary>
        /// Ordinal 0; the indexes 0 to 5 across this class must follow the view's column order.
        /// </summary>
        public int SupplementPlanTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsSupplementPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSupplementPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSupplementPlanTimingKey {
            get {
                return "SupplementPlanTimingKey";
            }
        }
        /// <summary>
        /// Unboxed directly to int; read IsSupplementPlanDayKeyNull first where the column may be
        /// empty.
        /// </summary>
        public int SupplementPlanDayKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsSupplementPlanDayKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetSupplementPlanDayKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameSupplementPlanDayKey {
            get {
                return "SupplementPlanDayKey";
            }
        }
        public bool ActiveFlag {
            get {
                // A stored value boxed as anything other than bool throws InvalidCastException
                // here.
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, (object)value);
            }
        }
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, (object)value);
            }
        }
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        /// <summary>
        /// TimingKey and MealTimingKey are separate int columns at ordinals 4 and 5; writing one
        /// leaves the other unchanged.
        /// </summary>
        public int TimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, (object)value);
            }
        }
        public bool IsTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameTimingKey {
            get {
                return "TimingKey";
            }
        }
        public int MealTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, (object)value);
            }
        }
        public bool IsMealTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetMealTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameMealTimingKey {
            get {
                return "MealTimingKey";
            }
        }
        /// <summary>
        /// Uses the same relation literal as SupplementPlanDaysRow.GetSupplementPlanTimingRows. A
        /// timing row without a parent day returns null.
        /// </summary>
        public SupplementPlanDaysRow GetSupplementPlanDaysRow() {
            C1DataRow parentRow = _c1DataRow.GetParentRow("SupplementPlanDays - SupplementPlanTiming");
            SupplementPlanDaysRow result;
            if ((object)parentRow == null) {
                result = null;
            } else {
                result=new SupplementPlanDaysRow(parentRow);
            }
            return result;
        }

        /// <summary>
        /// Returns an empty array when no rows match. Wrappers are rebuilt on each call, so compare
        /// them through Row, not by reference.
        /// </summary>
        public SupplementPlanSupRow[] GetSupplementPlanSupRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanTiming - SupplementPlanSup");
            int count = childRows.Length;
            checked {
                SupplementPlanSupRow[] result = new SupplementPlanSupRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupplementPlanSupRow(childRows[i]);
                }
                return result;
            }
        }

        public static string RelationNameSupplementPlanTiming___SupplementPlanSup {
            get {
                return "SupplementPlanTiming - SupplementPlanSup";
            }
        }

        /// <summary>
        /// Returns Supl_Timing_InfoRow wrappers, but the relation it follows is the one exposed by
        /// RelationNameSupplementPlanTiming___SupplementPlanTiming. That literal names
        /// SupplementPlanTiming at both ends.
        /// </summary>
        public Supl_Timing_InfoRow[] GetSupl_Timing_InfoRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanTiming - SupplementPlanTiming");
            int count = childRows.Length;
            checked {
                Supl_Timing_InfoRow[] result = new Supl_Timing_InfoRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new Supl_Timing_InfoRow(childRows[i]);
                }
                return result;
            }
        }

        public static string RelationNameSupplementPlanTiming___SupplementPlanTiming {
            get {
                return "SupplementPlanTiming - SupplementPlanTiming";
            }
        }

        /// <summary>
        /// One new SupPlan_TimingInfoRow per child row, and an empty array when there are none.
        /// </summary>
        public SupPlan_TimingInfoRow[] GetSupPlan_TimingInfoRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanTiming - SupPlan_TimingInfo");
            int count = childRows.Length;
            checked {
                SupPlan_TimingInfoRow[] result = new SupPlan_TimingInfoRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupPlan_TimingInfoRow(childRows[i]);
                }
                return result;
            }
        }

        /// <summary>
        /// Must equal the literal passed to GetChildRows just above.
        /// </summary>
        public static string RelationNameSupplementPlanTiming___SupPlan_TimingInfo {
            get {
                return "SupplementPlanTiming - SupPlan_TimingInfo";
            }
        }
    }
}
