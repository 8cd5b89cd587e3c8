/*
 * Wraps one C1DataRow of the ActivPlan_Energy rowset and maps four columns, indexes 0 to 3, to
 * typed properties. Those columns are its own key, an ActivityPlanActivitykey value, a VigorDesc
 * string and a float METLevel. Obj checks the rowset name before wrapping.
 * GetActivityPlanActivitiesRow walks the named relation up to a parent row and gives null when
 * there is none.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_Energy table.
    /// </summary>
    public class ActivPlan_EnergyRow {

        /// <summary>
        /// The single wrapped row that all accessors and the relation walk act on; only the
        /// constructor sets it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ActivPlan_EnergyRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Null in, or a row whose rowset name is not ActivPlan_Energy, gives null out; otherwise
        /// the row is wrapped.
        /// </summary>
        public static ActivPlan_EnergyRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_EnergyRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_Energy
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_Energy";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityEnergyKey.
        /// </summary>
        public int ActivityEnergyKey {
            get {
                // Unboxes column 0 to int with no null test of its own. Check
                // IsActivityEnergyKeyNull first if the key can be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityEnergyKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityEnergyKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameActivityEnergyKey {
            get{ 
                return @"ActivityEnergyKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityPlanActivitykey.
        /// </summary>
        public int ActivityPlanActivitykey {
            get {
                // ActivityPlanActivitykey is column 1 here but column 0 in
                // ActivPlan_ActivityInfoRow, so the same field name maps to different indexes per
                // class.
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityPlanActivitykeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityPlanActivitykeyNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityPlanActivitykey {
            get{ 
                return @"ActivityPlanActivitykey";
            }
        }

        /// <summary>
        /// Value of field: VigorDesc.
        /// </summary>
        public string VigorDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsVigorDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetVigorDescNull() {
             _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameVigorDesc {
            get{ 
                return @"VigorDesc";
            }
        }

        /// <summary>
        /// Value of field: METLevel.
        /// </summary>
        public float METLevel {
            get {
                // Unboxing requires the stored object to be exactly a float. A value held as a
                // double, for example 3.5d, raises InvalidCastException even though it would fit,
                // so the column's data type must stay single precision.
                return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsMETLevelNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetMETLevelNull() {
             _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Returns the column name used when the field is addressed by name; it must match the
        /// rowset's column.
        /// </summary>
        public static string FieldNameMETLevel {
            get{ 
                return @"METLevel";
            }
        }

        /// <summary>
        /// Returns a ActivityPlanActivitiesRow object that refers to the current row.
        /// </summary>
        public ActivityPlanActivitiesRow  GetActivityPlanActivitiesRow() {
            // The relation literal decides which parent is found. Changing this property's value
            // does not change which parent row the relation returns.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivPlan_Energy");
            return parentRow == null ? null : new ActivityPlanActivitiesRow(parentRow);
        }

    }
}
