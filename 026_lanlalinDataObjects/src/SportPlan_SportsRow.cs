/*
 * Wraps one SportPlan_Sports row with two columns, an int key at ordinal 0 and a string
 * description at ordinal 1. It has no relation getters and is reached through Obj.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportPlan_SportsRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportPlan_SportsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportPlan_SportsRow Obj(C1.Data.C1DataRow dataRow) {
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportPlan_Sports" )) {
                return new SportPlan_SportsRow(dataRow);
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
                return "SportPlan_Sports";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int; a stored long or short would throw InvalidCastException.
        /// </summary>
        public int SportKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsSportKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSportKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSportKey {
            get {
                return "SportKey";
            }
        }
        /// <summary>
        /// A reference cast at ordinal 1; use IsSportDescNull to detect a null column before
        /// reading.
        /// </summary>
        public string SportDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsSportDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetSportDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameSportDesc {
            get {
                return "SportDesc";
            }
        }
    }
}
