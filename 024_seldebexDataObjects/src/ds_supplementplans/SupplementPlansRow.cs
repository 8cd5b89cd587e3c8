/*
 * Wraps one C1DataRow of the SupplementPlans table view in ds_supplementplans. Within this code it
 * defines no parent lookup, only four child lookups. Its five columns are reached by fixed ordinal
 * through typed properties, each paired with a null test, a null setter and a static name string.
 * GetSupplementPlanDaysRows descends over the relation that
 * SupplementPlanDaysRow.GetSupplementPlansRow climbs. The other lookups wrap pattern, plan cost
 * and athlete plan rows. Obj checks dataset and table names before wrapping.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementplans {
    public class SupplementPlansRow {
        /// <summary>
        /// The wrapper adds no state of its own, so several wrappers over one row see each other's
        /// writes.
        /// </summary>
        private C1DataRow _c1DataRow;

        internal SupplementPlansRow(C1DataRow row) {
            _c1DataRow = row;
        }

        public static SupplementPlansRow Obj(C1DataRow row) {
            // Returns null for a null row or one whose rowset is not
            // ds_supplementplans/SupplementPlans; callers must null-check the result.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplementplans", "SupplementPlans") ? null : new SupplementPlansRow(row);
        }

        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SupplementPlans";
            }
        }

        /// <summary>
        /// Read by ordinal 0 and unboxed to int with no null handling. Check
        /// IsSupplementPlanKeyNull first where the column may be empty.
        /// </summary>
        public int SupplementPlanKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }

        public bool IsSupplementPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSupplementPlanKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSupplementPlanKey {
            get {
                return "SupplementPlanKey";
            }
        }

        /// <summary>
        /// Stored at ordinal 1 and cast to bool. Clearing it needs SetSupplementPlanActiveFlagNull,
        /// since the bool setter cannot pass null.
        /// </summary>
        public bool SupplementPlanActiveFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }

        public bool IsSupplementPlanActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSupplementPlanActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSupplementPlanActiveFlag {
            get {
                return "SupplementPlanActiveFlag";
            }
        }

        public string SupplementPlanName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, (object)value);
            }
        }

        public bool IsSupplementPlanNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSupplementPlanNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSupplementPlanName {
            get {
                return "SupplementPlanName";
            }
        }

        public string SupplementPlanDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, (object)value);
            }
        }

        public bool IsSupplementPlanDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetSupplementPlanDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameSupplementPlanDesc {
            get {
                return "SupplementPlanDesc";
            }
        }

        public int WeekFrequencyKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, (object)value);
            }
        }

        public bool IsWeekFrequencyKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetWeekFrequencyKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWeekFrequencyKey {
            get {
                return "WeekFrequencyKey";
            }
        }

        /// <summary>
        /// Descends over the same relation that SupplementPlanDaysRow.GetSupplementPlansRow climbs.
        /// A plan with no days yields an empty array, and every call allocates new wrappers.
        /// </summary>
        public SupplementPlanDaysRow[] GetSupplementPlanDaysRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlans - SupplementPlanDays");
            int count = childRows.Length;
            checked {
                SupplementPlanDaysRow[] result = new SupplementPlanDaysRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupplementPlanDaysRow(childRows[i]);
                }
                return result;
            }
        }

        /// <summary>
        /// Keep equal to the literal above. In the shown relation names the parent table comes
        /// before the dash and the child after it.
        /// </summary>
        public static string RelationNameSupplementPlans___SupplementPlanDays {
            get {
                return "SupplementPlans - SupplementPlanDays";
            }
        }

        public SupPlan_PatternRow[] GetSupPlan_PatternRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlans - SupPlan_Pattern");
            int count = childRows.Length;
            checked {
                SupPlan_PatternRow[] result = new SupPlan_PatternRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupPlan_PatternRow(childRows[i]);
                }
                return result;
            }
        }

        public static string RelationNameSupplementPlans___SupPlan_Pattern {
            get {
                return "SupplementPlans - SupPlan_Pattern";
            }
        }

        public SupPlan_PlanCostRow[] GetSupPlan_PlanCostRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlans - SupPlan_PlanCost");
            int count = childRows.Length;
            checked {
                SupPlan_PlanCostRow[] result = new SupPlan_PlanCostRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new SupPlan_PlanCostRow(childRows[i]);
                }
                return result;
            }
        }

        public static string RelationNameSupplementPlans___SupPlan_PlanCost {
            get {
                return "SupplementPlans - SupPlan_PlanCost";
            }
        }

        /// <summary>
        /// The array length comes from the child rows, so the result has exactly one wrapper per
        /// related athlete plan row.
        /// </summary>
        public AthleteSupplementPlansRow[] GetAthleteSupplementPlansRows() {
            C1DataRow[] childRows = _c1DataRow.GetChildRows("SupplementPlans - AthleteSupplementPlans");
            int count = childRows.Length;
            checked {
                AthleteSupplementPlansRow[] result = new AthleteSupplementPlansRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new AthleteSupplementPlansRow(childRows[i]);
                }
                return result;
            }
        }

        public static string RelationNameSupplementPlans___AthleteSupplementPlans {
            get {
                return "SupplementPlans - AthleteSupplementPlans";
            }
        }
    }
}
