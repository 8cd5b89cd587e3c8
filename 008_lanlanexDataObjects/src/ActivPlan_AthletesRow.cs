/*
 * Wraps one C1DataRow of the ActivPlan_Athletes rowset, exposing an int key at column 0 and a name
 * string at column 1. Obj validates the rowset name before wrapping. Every accessor reads or
 * writes the wrapped row directly, and the class has no relation navigation.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_Athletes table.
    /// </summary>
    public class ActivPlan_AthletesRow {

        /// <summary>
        /// Assigned once in the constructor and shared by every accessor below.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ActivPlan_AthletesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// A null row or a row from any other rowset gives null, so a foreign row is never read
        /// through these column indexes.
        /// </summary>
        public static ActivPlan_AthletesRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_AthletesRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_Athletes
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_Athletes";
            }
        }
            
        /// <summary>
        /// Value of field: AthleteKey.
        /// </summary>
        public int AthleteKey {
            get {
                // Unboxes column 0 straight to int with no null test. Use IsAthleteKeyNull first
                // where the key may be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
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
            get{ 
                return @"AthleteKey";
            }
        }

        /// <summary>
        /// Value of field: AthleteName.
        /// </summary>
        public string AthleteName {
            get {
                // Column 1 is cast to string, so a null reference would pass through the cast.
                // IsAthleteNameNull is the reliable test for an empty name.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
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
            get{ 
                return @"AthleteName";
            }
        }

    }
}
