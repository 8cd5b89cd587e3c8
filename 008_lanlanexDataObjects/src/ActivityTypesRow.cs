/*
 * Wraps one C1DataRow of the ActivityTypes rowset, exposing the type key, description and active
 * flag at columns 0 to 2. It walks the 'ActivityTypes - Activities' relation down to the activity
 * rows. Obj checks the rowset name before wrapping, while GetActivitiesRows wraps each child
 * directly and returns them in the order fetched.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivityTypes table.
    /// </summary>
    public class ActivityTypesRow {

        /// <summary>
        /// The wrapped type row, set only by the constructor and used by every accessor and the
        /// child walk.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal ActivityTypesRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// Returns null for a null row or a mismatched rowset name; the internal constructor is the
        /// only other way to build a wrapper.
        /// </summary>
        public static ActivityTypesRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivityTypesRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivityTypes
        ///</summary>
        public static string TableName {
            get {
                return @"ActivityTypes";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityTypeKey.
        /// </summary>
        public int ActivityTypeKey {
            get {
                // Unboxes column 0 to int with no null test. Check IsActivityTypeKeyNull first
                // where the key may be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityTypeKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameActivityTypeKey {
            get{ 
                return @"ActivityTypeKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityTypeDesc.
        /// </summary>
        public string ActivityTypeDesc {
            get {
                // ActivityTypeDesc is column 1 here but column 2 in ActivPlan_ActivityRow, so the
                // index is specific to this class.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityTypeDescNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityTypeDesc {
            get{ 
                return @"ActivityTypeDesc";
            }
        }

        /// <summary>
        /// Value of field: ActiveFlag.
        /// </summary>
        public bool ActiveFlag {
            get {
                // Unboxes column 2 to bool. A flag stored as a number would raise
                // InvalidCastException.
                return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull() {
             _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag {
            get{ 
                return @"ActiveFlag";
            }
        }

        /// <summary>
        /// Returns an array of ActivitiesRow objects that refer to the current row.
        /// </summary>
        public ActivitiesRow[] GetActivitiesRows() {
            // With no related activities, count is 0 and an empty array is returned instead of
            // null.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ActivityTypes - Activities");
            int count = childRows.Length;
            // Length is never negative, so the uint cast keeps the size. For 4 children, slots 0
            // to 3 are filled in fetch order.
            ActivitiesRow[] returnArray = new ActivitiesRow[(uint)count];
            for (int i=0; i<count; i++){
                returnArray[i] = new ActivitiesRow(childRows[i]);
            }
            return returnArray;
        }

        /// <summary>
        /// Returns the same literal passed to GetChildRows in GetActivitiesRows; change both
        /// together.
        /// </summary>
        public static string RelationNameActivityTypes___Activities {
            get{
                return @"ActivityTypes - Activities";
            }
        }

    }
}
