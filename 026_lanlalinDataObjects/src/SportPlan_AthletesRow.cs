/*
 * Wraps one SportPlan_Athletes row with two columns, an int key at ordinal 0 and a string name at
 * ordinal 1. It has no relation getters, so it is reached only through Obj or the exposed Row.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportPlan_AthletesRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportPlan_AthletesRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportPlan_AthletesRow Obj(C1.Data.C1DataRow dataRow) {
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportPlan_Athletes" )) {
                return new SportPlan_AthletesRow(dataRow);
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
                return "SportPlan_Athletes";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int; a boxed value of another numeric type throws
        /// InvalidCastException.
        /// </summary>
        public int AthleteKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        /// <summary>
        /// A reference cast at ordinal 1; check IsAthleteNameNull first to tell a null column
        /// apart.
        /// </summary>
        public string AthleteName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
    }
}
