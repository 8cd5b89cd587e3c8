/*
 * Wraps one C1DataRow of the ActivPlan_Pattern rowset, mapping seven columns, indexes 0 to 6, to
 * three int keys and four description strings. Each column has a getter and setter on the wrapped
 * row, a null test, a null setter and a static name, all tied to the same index. Obj checks the
 * rowset name before wrapping. GetActivityPlansRow follows the 'ActivityPlans - ActivPlan_Pattern'
 * relation up to a plan row, and ActivityPlansRow.GetActivPlan_PatternRows walks that relation
 * downward.
 */
namespace lanlanex.DataObjects {
    /// <summary>
    /// Represents the ActivPlan_Pattern table.
    /// </summary>
    public class ActivPlan_PatternRow {

        /// <summary>
        /// The wrapped row that all seven column accessors read and write; only the constructor
        /// assigns it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal. ActivityPlansRow.GetActivPlan_PatternRows calls it directly for each child
        /// row, bypassing the rowset name check in Obj.
        /// </summary>
        internal ActivPlan_PatternRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;

        }

        /// <summary>
        /// A null row and a row from another rowset both give null, and no exception is thrown for
        /// a mismatch, so a null result can mean either case.
        /// </summary>
        public static ActivPlan_PatternRow Obj(C1.Data.C1DataRow row) {
            return row == null || !row.CheckFullRowsetName("", TableName) ? null : new ActivPlan_PatternRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        ///<summary>
        /// Table name: ActivPlan_Pattern
        ///</summary>
        public static string TableName {
            get {
                return @"ActivPlan_Pattern";
            }
        }
            
        /// <summary>
        /// Value of field: WeekPatternKey.
        /// </summary>
        public int WeekPatternKey {
            get {
                // WeekPatternKey is column 0 here but column 6 in ActivityPlanTimingRow, so
                // indexes cannot be shared between the classes.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWeekPatternKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetWeekPatternKeyNull() {
             _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWeekPatternKey {
            get{ 
                return @"WeekPatternKey";
            }
        }

        /// <summary>
        /// Value of field: ActivityPlanKey.
        /// </summary>
        public int ActivityPlanKey {
            get {
                // Setting ActivityPlanKey changes only column 1 of the wrapped row.
                // GetActivityPlansRow finds its parent through the relation name, not by reading
                // this property.
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActivityPlanKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActivityPlanKeyNull() {
             _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActivityPlanKey {
            get{ 
                return @"ActivityPlanKey";
            }
        }

        /// <summary>
        /// Value of field: WeekFrequencyKey.
        /// </summary>
        public int WeekFrequencyKey {
            get {
                // WeekFrequencyKey is column 2 here and column 4 in ActivityPlansRow. Each class
                // must keep its own index.
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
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
            get{ 
                return @"WeekFrequencyKey";
            }
        }

        /// <summary>
        /// Value of field: WeekFrequencyDesc.
        /// </summary>
        public string WeekFrequencyDesc {
            get {
                // String columns are cast rather than unboxed, so a null reference passes through.
                // Use IsWeekFrequencyDescNull to tell an empty column apart.
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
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
            get{ 
                return @"WeekFrequencyDesc";
            }
        }

        /// <summary>
        /// Value of field: WeekDayDesc.
        /// </summary>
        public string WeekDayDesc {
            get {
                // WeekDayDesc is column 4. Its getter, setter and null members must all keep that
                // index.
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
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
            get{ 
                return @"WeekDayDesc";
            }
        }

        /// <summary>
        /// Value of field: WeekDesc.
        /// </summary>
        public string WeekDesc {
            get {
                // WeekDesc is column 5. It is read and written the same way as the other string
                // columns, with a direct cast and no null test.
                return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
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
            get{ 
                return @"WeekDesc";
            }
        }

        /// <summary>
        /// Value of field: Pattern Desc.
        /// </summary>
        public string Pattern_Desc {
            get {
                // Column 6 is the last one mapped. Adding a column to the rowset would not shift
                // these indexes only if it is appended after this one.
                return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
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

        public static string FieldNamePattern_Desc {
            get{ 
                // Returns 'Pattern Desc' with a space, while the property spells it with an
                // underscore.
                return @"Pattern Desc";
            }
        }

        /// <summary>
        /// Returns a ActivityPlansRow object that refers to the current row.
        /// </summary>
        public ActivityPlansRow  GetActivityPlansRow() {
            // When the relation yields no parent, the method returns null rather than a wrapper
            // around a missing row.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityPlans - ActivPlan_Pattern");
            return parentRow == null ? null : new ActivityPlansRow(parentRow);
        }

    }
}
