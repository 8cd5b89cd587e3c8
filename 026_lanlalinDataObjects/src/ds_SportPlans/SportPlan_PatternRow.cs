/*
 * Wraps a row of the SportPlan_Pattern table view in ds_SportPlans. It exposes seven columns that
 * tie a sport plan key to week pattern and week frequency keys, plus their description texts.
 * Access follows the same scheme as the other row wrappers: Obj checks the rowset name, each
 * property reads or writes a fixed column ordinal, and GetSportPlansRow follows the "SportPlans -
 * SportPlan_Pattern" relation to the parent plan.
 */
namespace lanlalin.DataObjects.ds_SportPlans {
    public class SportPlan_PatternRow {
        /// <summary>
        /// Holds the wrapped row. The wrapper stores no other state.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_PatternRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportPlan_PatternRow Obj(C1.Data.C1DataRow a) {
            // Yields a wrapper only for a non-null row whose rowset is
            // ds_SportPlans/SportPlan_Pattern, and null otherwise.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportPlans", "SportPlan_Pattern")) ? null : new SportPlan_PatternRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportPlan_Pattern";
            }
        }

        public int SportPlanKey {
            get {
                // Ordinal 0, cast directly to int. Check IsSportPlanKeyNull first when the column
                // may be null.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsSportPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetSportPlanKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameSportPlanKey {
            get {
                return "SportPlanKey";
            }
        }

        public int WeekPatternKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsWeekPatternKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetWeekPatternKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameWeekPatternKey {
            get {
                return "WeekPatternKey";
            }
        }

        public int WeekFrequencyKey {
            get {
                // WeekFrequencyKey and WeekFrequencyDesc sit at ordinals 2 and 3 here, but at 0
                // and 1 in SportPlan_WeekFrequencyRow. Same names do not mean same indexes.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsWeekFrequencyKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetWeekFrequencyKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameWeekFrequencyKey {
            get {
                return "WeekFrequencyKey";
            }
        }

        public string WeekFrequencyDesc {
            get {
                // Stored in this row's own column. Nothing in this wrapper reads it from or writes
                // it to a SportPlan_WeekFrequency row.
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsWeekFrequencyDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetWeekFrequencyDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameWeekFrequencyDesc {
            get {
                return "WeekFrequencyDesc";
            }
        }

        public string WeekDayDesc {
            get {
                // WeekDayDesc and WeekDesc, ordinals 4 and 5, are independent string columns with
                // their own null methods.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsWeekDayDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetWeekDayDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWeekDayDesc {
            get {
                return "WeekDayDesc";
            }
        }

        public string WeekDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsWeekDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetWeekDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameWeekDesc {
            get {
                return "WeekDesc";
            }
        }

        public string Pattern_Desc {
            get {
                // A C# identifier cannot contain a space, so the property uses an underscore. The
                // column itself is named "Pattern Desc", as FieldNamePattern_Desc returns.
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsPattern_DescNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetPattern_DescNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNamePattern_Desc {
            get {
                // Returns the real column name with its space. Use this string, not the property
                // name, for name-based access.
                return "Pattern Desc";
            }
        }

        public SportPlansRow GetSportPlansRow() {
            // Returns null when GetParentRow returns null. Otherwise it wraps the parent plan row
            // directly, without an Obj-style check.
            C1.Data.C1DataRow a = _c1DataRow.GetParentRow("SportPlans - SportPlan_Pattern");
            return a == null ? null : new SportPlansRow(a);
        }
    }
}
