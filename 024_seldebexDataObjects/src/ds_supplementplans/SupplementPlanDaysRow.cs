/*
 * Wraps one C1DataRow of the SupplementPlanDays table view in the ds_supplementplans dataset and
 * exposes its six columns as typed properties, each read and written by a fixed ordinal. A wrapper
 * comes either from Obj, which checks the row's dataset and table names, or from a navigation
 * method on a related wrapper. Each column has a getter/setter pair, a null test, a null setter
 * and a static name string. The navigation methods follow named relations up to the owning
 * SupplementPlansRow and down to timing, daily cost and day info rows. They wrap each related row
 * in a new object.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementplans {
    public class SupplementPlanDaysRow {
        /// <summary>
        /// Every property and navigation call works through this row, so writes land in the shared
        /// C1 row and not in the wrapper.
        /// </summary>
        private C1DataRow _c1DataRow;
        /// <summary>
        /// Internal, so code outside this assembly must wrap rows through Obj. Navigation methods
        /// such as SupplementPlansRow.GetSupplementPlanDaysRows call it directly, without the
        /// rowset check.
        /// </summary>
        internal SupplementPlanDaysRow(C1DataRow row) {
            _c1DataRow = row;
        }
        public static SupplementPlanDaysRow Obj(C1DataRow row) {
            // The object cast makes the null test a reference check that ignores any == overload
            // on C1DataRow. A row from another dataset or view, for example
            // ds_supplements/ShoppingItems, yields null instead of a wrapper, so callers must test
            // the result.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplementplans", "SupplementPlanDays") ? null : new SupplementPlanDaysRow(row);
        }
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "SupplementPlanDays";
            }
        }
        /// <summary>
        /// Ordinals 0 to 5 in this class must follow the column order of the SupplementPlanDays
        /// view. A shifted index reads a neighbouring column or fails the cast.
        /// </summary>
        public int SupplementPlanDayKey {
            get {
                // The result is unboxed straight to int and the getter has no null handling of its
                // own. Test IsSupplementPlanDayKeyNull first wherever the column may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsSupplementPlanDayKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        /// <summary>
        /// A value-type setter cannot pass null, so this method is how the column is cleared.
        /// </summary>
        public void SetSupplementPlanDayKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        /// <summary>
        /// Gives callers the column name without retyping the literal. Keep it equal to the view's
        /// column name.
        /// </summary>
        public static string FieldNameSupplementPlanDayKey {
            get {
                return "SupplementPlanDayKey";
            }
        }
        public int SupplementPlanKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsSupplementPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetSupplementPlanKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameSupplementPlanKey {
            get {
                return "SupplementPlanKey";
            }
        }
        public bool ActiveFlag {
            get {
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
        public int DayNbr {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, (object)value);
            }
        }
        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetDayNbrNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameDayNbr {
            get {
                return "DayNbr";
            }
        }
        /// <summary>
        /// Notes is a string, yet it is still read through GetFieldValueNotNull, so use IsNotesNull
        /// to tell an empty column apart.
        /// </summary>
        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, (object)value);
            }
        }
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        public int WeekPatternKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, (object)value);
            }
        }
        public bool IsWeekPatternKeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetWeekPatternKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameWeekPatternKey {
            get {
                return "WeekPatternKey";
            }
        }
        /// <summary>
        /// Climbs the relation whose literal must match the dataset's relation name. A day with no
        /// matching plan returns null, not a wrapper around a null row.
        /// </summary>
        public SupplementPlansRow GetSupplementPlansRow() {
            C1DataRow parentRow = _c1DataRow.GetParentRow("SupplementPlans - SupplementPlanDays");
            SupplementPlansRow result;
            if ((object)parentRow == null) {
                result = null;
            }
            else {
                result=new SupplementPlansRow(parentRow);
            }
            return result;
        }
        /// <summary>
        /// Each call builds a fresh array of fresh wrappers, so two calls give distinct objects
        /// over the same rows. A day with no timing rows gives an empty array, not null.
        /// </summary>
        public SupplementPlanTimingRow[] GetSupplementPlanTimingRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanDays - SupplementPlanTiming");
            int count = childRows.Length;
            checked {
                SupplementPlanTimingRow[] result = new SupplementPlanTimingRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupplementPlanTimingRow(childRows[i]);
                }
                return result;
            }
        }
        /// <summary>
        /// Same literal that GetChildRows uses above; rename both together.
        /// </summary>
        public static string RelationNameSupplementPlanDays___SupplementPlanTiming {
            get {
                return "SupplementPlanDays - SupplementPlanTiming";
            }
        }
        /// <summary>
        /// Daily cost rows are wrapped the same way: one new SupPlan_DailyCostRow per related row.
        /// </summary>
        public SupPlan_DailyCostRow[] GetSupPlan_DailyCostRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanDays - SupPlan_DailyCost");
            int count = childRows.Length;
            checked {
                SupPlan_DailyCostRow[] result = new SupPlan_DailyCostRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupPlan_DailyCostRow(childRows[i]);
                }
                return result;
            }
        }
        public static string RelationNameSupplementPlanDays___SupPlan_DailyCost {
            get {
                return "SupplementPlanDays - SupPlan_DailyCost";
            }
        }
        /// <summary>
        /// Zero related day info rows give a zero-length array.
        /// </summary>
        public SupPlan_DayInfoRow[] GetSupPlan_DayInfoRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlanDays - SupPlan_DayInfo");
            int count = childRows.Length;
            checked {
                SupPlan_DayInfoRow[] result = new SupPlan_DayInfoRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupPlan_DayInfoRow(childRows[i]);
                }
                return result;
            }
        }
        public static string RelationNameSupplementPlanDays___SupPlan_DayInfo {
            get {
                return "SupplementPlanDays - SupPlan_DayInfo";
            }
        }
    }
}
