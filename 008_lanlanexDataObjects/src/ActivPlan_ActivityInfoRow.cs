/*
 * Wraps one C1DataRow of the ActivPlan_ActivityInfo rowset and exposes its two columns as typed
 * properties, each read and written by a fixed column index. Callers get a wrapper through Obj,
 * which checks the row's rowset name against TableName. GetActivityPlanActivitiesRow follows a
 * named relation up to a parent row. The wrapper holds no data of its own, so every get and set
 * goes straight to the underlying row.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_ActivityInfo table.
    /// </summary>
    public class ActivPlan_ActivityInfoRow {

        /// <summary>
        /// The only state in the class. Every property, null test and relation walk acts on this
        /// row. Only the constructor assigns it, so a wrapper never switches rows.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ActivPlan_ActivityInfoRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Returns null both for a null row and for a row whose full rowset name does not match
        /// TableName, so a null result can mean either case. Only a matching row is wrapped.
        /// </summary>
        public static ActivPlan_ActivityInfoRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_ActivityInfoRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_ActivityInfo
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_ActivityInfo";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityPlanActivitykey.
        /// </summary>
        public int ActivityPlanActivitykey {
            get {
                // The getter does no null test of its own and unboxes column 0 with a direct cast.
                // Check IsActivityPlanActivitykeyNull first when the key may be empty. A stored
                // object that is not an int raises InvalidCastException.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityPlanActivitykeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityPlanActivitykeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameActivityPlanActivitykey {
            get{ 
                return @"ActivityPlanActivitykey";
            }
        }

        /// <summary>
        /// Value of field: Activity.
        /// </summary>
        public string Activity {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivity {
            get{ 
                return @"Activity";
            }
        }

        /// <summary>
        /// Returns a ActivityPlanActivitiesRow object that refers to the current row.
        /// </summary>
        public ActivityPlanActivitiesRow  GetActivityPlanActivitiesRow() {
            // The literal relation name selects which parent to follow. When no parent row is
            // found, the method returns null rather than a wrapper.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivPlan_ActivityInfo");
            return parentRow == null ? null : new ActivityPlanActivitiesRow(parentRow);
        }

    }
}
