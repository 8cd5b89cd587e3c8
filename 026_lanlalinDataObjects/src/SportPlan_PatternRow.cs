/*
 * Wraps one SportPlan_Pattern row: three int keys followed by four string columns, each addressed
 * by ordinal. A single getter climbs to the owning SportPlans row. One column's stored name
 * contains a space, so its FieldName property differs from the property identifier.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportPlan_PatternRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportPlan_PatternRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportPlan_PatternRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null unless the row is non-null and CheckFullRowsetName accepts it for
            // "SportPlan_Pattern".
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportPlan_Pattern" )) {
                return new SportPlan_PatternRow(dataRow);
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
                return "SportPlan_Pattern";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int, with the same exact-type rule as the other key columns.
        /// </summary>
        public int SportPlanKey {
            get {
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
        /// <summary>
        /// WeekPatternKey (ordinal 1) and WeekFrequencyKey (ordinal 2) are stored as plain ints.
        /// Nothing in this class checks them against each other or against the description strings
        /// that follow.
        /// </summary>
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
        /// <summary>
        /// WeekFrequencyDesc, WeekDayDesc and WeekDesc (ordinals 3 to 5) are read as strings
        /// independently of the keys above.
        /// </summary>
        public string WeekFrequencyDesc {
            get {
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
        /// <summary>
        /// Ordinal 6. The identifier uses an underscore because the column name itself contains a
        /// space.
        /// </summary>
        public string Pattern_Desc {
            get {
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
        /// <summary>
        /// Returns the column name with a space, "Pattern Desc", not "Pattern_Desc". Code that
        /// looks columns up by name must use this string, not the property identifier.
        /// </summary>
        public static string FieldNamePattern_Desc {
            get {
                return "Pattern Desc";
            }
        }
        /// <summary>
        /// Get the SportPlansRow relationship
        /// </summary>
        public SportPlansRow GetSportPlansRow() 
        {
            C1DataRow pRow;
            
            // Parent lookup through the "SportPlans - SportPlan_Pattern" relation; a missing
            // parent returns null.
            pRow = _c1DataRow.GetParentRow("SportPlans - SportPlan_Pattern");
            if (pRow == null)
                return null;
            // Wrapped through SportPlansRow's constructor directly, with no rowset-name check.
            return new SportPlansRow(pRow);
            
        }
    }
}
