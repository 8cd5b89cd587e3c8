/*
 * Wraps one C1DataRow of the ActivPlan_Activity rowset and maps its four columns, indexes 0 to 3,
 * to typed properties. Each column also has a null test, a null setter and a static field-name
 * property. Obj is the public way in and checks the rowset name before wrapping, while the
 * internal constructor skips that check. The class has no relation navigation, so it only reads
 * and writes the row it wraps.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_Activity table.
    /// </summary>
    public class ActivPlan_ActivityRow {

        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal, so code outside this assembly must go through Obj and its rowset name check.
        /// </summary>
        internal ActivPlan_ActivityRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// A row from another rowset, for example ActivPlan_ActivityInfo, yields null here instead
        /// of a wrapper whose column indexes would point at the wrong fields.
        /// </summary>
        public static ActivPlan_ActivityRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_ActivityRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_Activity
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_Activity";
            }
        }
            
        /// <summary>
        /// Value of field: ActivityKey.
        /// </summary>
        public int ActivityKey {
            get {
                // Indexes are positional: ActivityKey is column 0. This getter, the setter,
                // IsActivityKeyNull and SetActivityKeyNull must all keep the same index, or they
                // would touch different columns.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsActivityKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetActivityKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Gives the column's name for code that addresses the column by name rather than by index.
        /// It has to stay equal to the rowset's column name.
        /// </summary>
        public static string FieldNameActivityKey {
            get{ 
                return @"ActivityKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityDesc.
        /// </summary>
        public string ActivityDesc {
            get {
                // A string cast lets a null reference through unchanged, so this getter's result
                // for an empty column depends on what GetFieldValueNotNull returns.
                // IsActivityDescNull gives a definite answer.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityDescNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityDesc {
            get{ 
                return @"ActivityDesc";
            }
        }

        /// <summary>
        /// Value of field: ActivityTypeDesc.
        /// </summary>
        public string ActivityTypeDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActivityTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetActivityTypeDescNull() {
             _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActivityTypeDesc {
            get{ 
                return @"ActivityTypeDesc";
            }
        }

        /// <summary>
        /// Value of field: Activity.
        /// </summary>
        public string Activity {
            get {
                // Activity sits at column 3 here but at column 1 in ActivPlan_ActivityInfoRow. The
                // index cannot be copied between the two classes even though the field name is the
                // same.
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActivityNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetActivityNull() {
             _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActivity {
            get{ 
                return @"Activity";
            }
        }

    }
}
