/*
 * Wraps a row of the SportPlan_WeekFrequency table view in ds_SportPlans and exposes a frequency
 * key and its description at ordinals 0 and 1. Obj returns a wrapper only for a non-null row of
 * that rowset, and the class has no relation lookups.
 */
namespace lanlalin.DataObjects.ds_SportPlans {
    public class SportPlan_WeekFrequencyRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_WeekFrequencyRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow a) {
            // Null is returned both for a null row and for a row from a different rowset.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportPlans", "SportPlan_WeekFrequency")) ? null : new SportPlan_WeekFrequencyRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportPlan_WeekFrequency";
            }
        }

        public int WeekFrequencyKey {
            get {
                // Ordinal 0 here. SportPlan_PatternRow holds a column of the same name at ordinal
                // 2.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWeekFrequencyKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetWeekFrequencyKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWeekFrequencyKey {
            get {
                return "WeekFrequencyKey";
            }
        }

        public string WeekFrequencyDesc {
            get {
                // Ordinal 1, cast straight to string. Use IsWeekFrequencyDescNull to detect a null
                // column.
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsWeekFrequencyDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetWeekFrequencyDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameWeekFrequencyDesc {
            get {
                return "WeekFrequencyDesc";
            }
        }
    }
}
