/*
 * Wraps one SportPlan_TimingInfo row: an int key, an int day number and two strings, each read by
 * ordinal. One getter climbs to the SportPlanTiming parent. Like the pattern wrapper, one stored
 * column name contains a space that the property name writes as an underscore.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportPlan_TimingInfoRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportPlan_TimingInfoRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportPlan_TimingInfoRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null unless the row is non-null and passes CheckFullRowsetName for
            // "SportPlan_TimingInfo".
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportPlan_TimingInfo" )) {
                return new SportPlan_TimingInfoRow(dataRow);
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
                return "SportPlan_TimingInfo";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int, with the same exact-type rule as the other key columns.
        /// </summary>
        public int SportPlanTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsSportPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSportPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSportPlanTimingKey {
            get {
                return "SportPlanTimingKey";
            }
        }
        /// <summary>
        /// Ordinal 1, an int. Nothing here limits its range.
        /// </summary>
        public int DayNbr {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetDayNbrNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameDayNbr {
            get {
                return "DayNbr";
            }
        }
        /// <summary>
        /// DayTimingDesc sits at ordinal 2 here but at ordinal 1 in SportPlan_TimingRow; ordinals
        /// are per rowset and must not be copied between wrappers.
        /// </summary>
        public string DayTimingDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsDayTimingDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetDayTimingDescNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameDayTimingDesc {
            get {
                return "DayTimingDesc";
            }
        }
        /// <summary>
        /// Ordinal 3; the identifier's underscore stands for a space in the column name.
        /// </summary>
        public string Timing_Info {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsTiming_InfoNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetTiming_InfoNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        /// <summary>
        /// The name contains a space, "Timing Info", so by-name lookups must use this string rather
        /// than the property identifier.
        /// </summary>
        public static string FieldNameTiming_Info {
            get {
                return "Timing Info";
            }
        }
        /// <summary>
        /// Get the SportPlanTimingRow relationship
        /// </summary>
        public SportPlanTimingRow GetSportPlanTimingRow() 
        {
            C1DataRow pRow;
            
            // Upward lookup through "SportPlanTiming - SportPlan_TimingInfo"; null is returned
            // when there is no parent.
            pRow = _c1DataRow.GetParentRow("SportPlanTiming - SportPlan_TimingInfo");
            if (pRow == null)
                return null;
            // Built through the internal constructor, skipping the rowset-name check that Obj
            // would make.
            return new SportPlanTimingRow(pRow);
            
        }
    }
}
