/*
 * Wraps one generic C1DataRow from the MealEventTiming rowset in a typed view so callers read and
 * write columns by property instead of by ordinal. Outside code obtains an instance either from
 * the static Obj check or by navigating from a related wrapper, such as
 * MealEventsRow.GetMealEventTimingRows or MealIntakeRow.GetMealEventTimingRow. Each column has a
 * typed property, an Is…Null test, a Set…Null method and a static name constant, and all of them
 * forward to the same wrapped row. The relation methods pass fixed relation-name strings to the
 * row, wrap each result in the matching typed class, and let callers walk to parent and child
 * tables.
 */
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    /// <summary>
    /// Holds no data of its own: every read and write goes straight to the wrapped C1DataRow, so
    /// two wrappers around the same row always see each other's changes.
    /// </summary>
    public class MealEventTimingRow {
        
        /// <summary>
        /// The only state, set once by the constructor; every accessor and relation method
        /// dereferences it.
        /// </summary>
        private C1DataRow _c1DataRow;
        
        /// <summary>
        /// Internal, so code outside the assembly must go through Obj, which checks the rowset
        /// name. Sibling wrappers in this assembly call it directly and skip that check.
        /// </summary>
        internal MealEventTimingRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        /// <summary>
        /// Returns null rather than throwing in two cases: a null row, or a row whose rowset name
        /// CheckFullRowsetName rejects. For example, passing a row taken from the MealIntake rowset
        /// yields null. A caller can test the result for null to find out whether a row belongs to
        /// this table.
        /// </summary>
        public static MealEventTimingRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"MealEventTiming"))) {
                        return null;
                    }
                return new MealEventTimingRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "MealEventTiming";
            }
        }
        
        /// <summary>
        /// The column is reached by ordinal 0, not by the name in FieldNameMealEventTimingKey, so
        /// the property order here must match the column order of the rowset. The unboxing cast
        /// needs a boxed int; a value of any other type throws InvalidCastException.
        /// </summary>
        public int MealEventTimingKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Lets a caller test the column before reading MealEventTimingKey, whose getter goes
        /// through GetFieldValueNotNull and so is not the way to detect a null value.
        /// </summary>
        public bool IsMealEventTimingKeyNull() {
                return this._c1DataRow.IsFieldValueNull(0);
            }
        
        public void SetMealEventTimingKeyNull() {
                this._c1DataRow.SetFieldValueNull(0);
            }
        
        /// <summary>
        /// Only a constant; the accessors above never use it, so renaming the column means changing
        /// this string and the ordinal mapping separately.
        /// </summary>
        public static string FieldNameMealEventTimingKey {
            get {
                return "MealEventTimingKey";
            }
        }
        
        public int MealEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMealEventKeyNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetMealEventKeyNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }
        
        public int MealPlanTimingKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsMealPlanTimingKeyNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetMealPlanTimingKeyNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameMealPlanTimingKey {
            get {
                return "MealPlanTimingKey";
            }
        }
        
        public int HungerBeforeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsHungerBeforeKeyNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetHungerBeforeKeyNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNameHungerBeforeKey {
            get {
                return "HungerBeforeKey";
            }
        }
        
        public int HungerAfterKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsHungerAfterKeyNull() {
                return this._c1DataRow.IsFieldValueNull(4);
            }
        
        public void SetHungerAfterKeyNull() {
                this._c1DataRow.SetFieldValueNull(4);
            }
        
        public static string FieldNameHungerAfterKey {
            get {
                return "HungerAfterKey";
            }
        }
        
        /// <summary>
        /// Ordinal 5 and a string cast; like the int columns, a null value must be detected with
        /// IsNotesNull rather than by reading this property.
        /// </summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsNotesNull() {
                return this._c1DataRow.IsFieldValueNull(5);
            }
        
        public void SetNotesNull() {
                this._c1DataRow.SetFieldValueNull(5);
            }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        /// Follows the named relation up to the owning MealEvents row. It returns null when the row
        /// has no parent instead of wrapping a null row. The string must match the relation name
        /// exactly; MealEventsRow exposes the same text as
        /// RelationNameMealEvents___MealEventTiming.
        /// </summary>
        public MealEventsRow GetMealEventsRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealEvents - MealEventTiming");
                if ((_result == null)) {
                        return null;
                    }
                return new MealEventsRow(_result);
            }
        
        /// <summary>
        /// Copies every child row into a new typed array of the same length. For example, three
        /// related rows give _len = 3, and indices 0 to 2 are filled in order. When there are no
        /// children, the result is an empty array rather than null.
        /// </summary>
        public MealEvent_RecipeRow[] GetMealEvent_RecipeRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEventTiming - MealEvent_Recipe");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEvent_RecipeRow[] _childRows = new MealEvent_RecipeRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEvent_RecipeRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        /// <summary>
        /// Duplicates the literal used in GetMealEvent_RecipeRows; the method does not read this
        /// constant, so renaming the relation requires editing both.
        /// </summary>
        public static string RelationNameMealEventTiming___MealEvent_Recipe {
            get {
                return "MealEventTiming - MealEvent_Recipe";
            }
        }
        
        public MealEvent_TimingDescRow[] GetMealEvent_TimingDescRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEventTiming - MealEvent_TimingDesc");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEvent_TimingDescRow[] _childRows = new MealEvent_TimingDescRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEvent_TimingDescRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEventTiming___MealEvent_TimingDesc {
            get {
                return "MealEventTiming - MealEvent_TimingDesc";
            }
        }
        
        public MealIntakeRow[] GetMealIntakeRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEventTiming - MealIntake");
                int _len = _rows.Length;
                mirolix.DataObjects.MealIntakeRow[] _childRows = new MealIntakeRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealIntakeRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEventTiming___MealIntake {
            get {
                return "MealEventTiming - MealIntake";
            }
        }
        
        /// <summary>
        /// Same parent lookup pattern as GetMealEventsRow, through the MealPlanTiming relation; it
        /// returns null when no parent row exists.
        /// </summary>
        public MealPlanTimingRow GetMealPlanTimingRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanTiming - MealEventTiming");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanTimingRow(_result);
            }
    }
}
