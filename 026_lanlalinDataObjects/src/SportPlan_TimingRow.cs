/*
 * Wraps one SportPlan_Timing row with two columns, an int key at ordinal 0 and a string
 * description at ordinal 1. It has no relation getters and shares its column layout pattern with
 * the other two-column wrappers.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportPlan_TimingRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportPlan_TimingRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportPlan_TimingRow Obj(C1.Data.C1DataRow dataRow) {
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportPlan_Timing" )) {
                return new SportPlan_TimingRow(dataRow);
            }
            return null;
        }
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        public static string TableName {
             get {
                return "SportPlan_Timing";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int; a stored value of another numeric type throws
        /// InvalidCastException.
        /// </summary>
        public int DayTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsDayTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetDayTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameDayTimingKey {
            get {
                return "DayTimingKey";
            }
        }
        /// <summary>
        /// Ordinal 1 here, although SportPlan_TimingInfoRow keeps a column of the same name at
        /// ordinal 2.
        /// </summary>
        public string DayTimingDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsDayTimingDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetDayTimingDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameDayTimingDesc {
            get {
                return "DayTimingDesc";
            }
        }
    }
}
