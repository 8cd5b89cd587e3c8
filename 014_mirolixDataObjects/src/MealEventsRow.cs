/*
 * Gives typed access to one row of the MealEvents rowset by wrapping a C1DataRow and mapping each
 * column ordinal to a property of the matching CLR type. Callers get a wrapper from Obj, which
 * checks the row's rowset name, or from the relation methods of other wrappers. Each column has a
 * getter and setter pair, a null test, a null setter and a name constant, all acting on the same
 * underlying row. The relation methods move from an event up to its athlete-info and plan-day
 * parents, and down to its cost, plan description, timing and MealEventTiming children, wrapping
 * every row they return.
 */
using System;
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    /// <summary>
    /// A thin view: it caches nothing, so values read through it always reflect the current
    /// contents of the wrapped row.
    /// </summary>
    public class MealEventsRow {
        
        private C1DataRow _c1DataRow;
        
        internal MealEventsRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        /// <summary>
        /// Returns null for a null row, or when CheckFullRowsetName rejects "MealEvents"; only in
        /// the remaining case does it build a wrapper. The constructor itself performs no such
        /// check.
        /// </summary>
        public static MealEventsRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"MealEvents"))) {
                        return null;
                    }
                return new MealEventsRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "MealEvents";
            }
        }
        
        /// <summary>
        /// Ordinal 0. Every property in this class addresses its column by position, so inserting a
        /// column into the rowset would shift all later properties onto the wrong data.
        /// </summary>
        public int MealEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMealEventKeyNull() {
                return this._c1DataRow.IsFieldValueNull(0);
            }
        
        public void SetMealEventKeyNull() {
                this._c1DataRow.SetFieldValueNull(0);
            }
        
        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }
        
        /// <summary>
        /// The getter unboxes to System.DateTime, so the stored value must be a boxed DateTime; a
        /// string or other type throws InvalidCastException. A null column should be detected with
        /// IsEventDateNull before reading.
        /// </summary>
        public System.DateTime EventDate {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsEventDateNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetEventDateNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }
        
        /// <summary>
        /// A separate column at ordinal 2 with the same DateTime type as EventDate; the two are
        /// read and written independently, and nothing here combines them.
        /// </summary>
        public System.DateTime EventTime {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsEventTimeNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetEventTimeNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameEventTime {
            get {
                return "EventTime";
            }
        }
        
        public int MealPlanDayKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsMealPlanDayKeyNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetMealPlanDayKeyNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNameMealPlanDayKey {
            get {
                return "MealPlanDayKey";
            }
        }
        
        public int TestGroupSubjectKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsTestGroupSubjectKeyNull() {
                return this._c1DataRow.IsFieldValueNull(4);
            }
        
        public void SetTestGroupSubjectKeyNull() {
                this._c1DataRow.SetFieldValueNull(4);
            }
        
        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }
        
        /// <summary>
        /// Stored as a plain int at ordinal 5; no lookup of the key's meaning happens in this
        /// class.
        /// </summary>
        public int EventStatusKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsEventStatusKeyNull() {
                return this._c1DataRow.IsFieldValueNull(5);
            }
        
        public void SetEventStatusKeyNull() {
                this._c1DataRow.SetFieldValueNull(5);
            }
        
        public static string FieldNameEventStatusKey {
            get {
                return "EventStatusKey";
            }
        }
        
        /// <summary>
        /// Ordinal 6 is the last column mapped here; the getter casts the stored object to string.
        /// </summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsNotesNull() {
                return this._c1DataRow.IsFieldValueNull(6);
            }
        
        public void SetNotesNull() {
                this._c1DataRow.SetFieldValueNull(6);
            }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        /// Climbs the "Meal_Athlete_Info - MealEvents" relation and wraps the parent. It returns
        /// null when no parent row is linked.
        /// </summary>
        public Meal_Athlete_InfoRow GetMeal_Athlete_InfoRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("Meal_Athlete_Info - MealEvents");
                if ((_result == null)) {
                        return null;
                    }
                return new Meal_Athlete_InfoRow(_result);
            }
        
        /// <summary>
        /// Builds a typed array exactly as long as the child array returned by GetChildRows. For
        /// example, two cost rows produce a two-element array, with element 0 wrapping the first
        /// child row. Each wrapper is created through the internal constructor, so no rowset-name
        /// check runs.
        /// </summary>
        public MealEvent_CostRow[] GetMealEvent_CostRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEvents - MealEvent_Cost");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEvent_CostRow[] _childRows = new MealEvent_CostRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEvent_CostRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEvents___MealEvent_Cost {
            get {
                return "MealEvents - MealEvent_Cost";
            }
        }
        
        public MealEvent_PlanDescRow[] GetMealEvent_PlanDescRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEvents - MealEvent_PlanDesc");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEvent_PlanDescRow[] _childRows = new MealEvent_PlanDescRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEvent_PlanDescRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEvents___MealEvent_PlanDesc {
            get {
                return "MealEvents - MealEvent_PlanDesc";
            }
        }
        
        /// <summary>
        /// "MealEvents - MealEvent_Timing" and "MealEvents - MealEventTiming" are separate
        /// relations returning different wrapper types; choosing the wrong name string yields the
        /// other table's rows.
        /// </summary>
        public MealEvent_TimingRow[] GetMealEvent_TimingRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEvents - MealEvent_Timing");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEvent_TimingRow[] _childRows = new MealEvent_TimingRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEvent_TimingRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEvents___MealEvent_Timing {
            get {
                return "MealEvents - MealEvent_Timing";
            }
        }
        
        /// <summary>
        /// The inverse of MealEventTimingRow.GetMealEventsRow: both methods use the same relation
        /// name, one going up and one going down.
        /// </summary>
        public MealEventTimingRow[] GetMealEventTimingRows() {
                C1DataRow[] _rows = this._c1DataRow.GetChildRows("MealEvents - MealEventTiming");
                int _len = _rows.Length;
                mirolix.DataObjects.MealEventTimingRow[] _childRows = new MealEventTimingRow[((uint)(_len))];
                int _iIdx;
                for (_iIdx = 0; (_iIdx < _len); _iIdx = (_iIdx + 1)) {
                        _childRows[_iIdx] = new MealEventTimingRow(_rows[_iIdx]);
                    }
                return _childRows;
            }
        
        public static string RelationNameMealEvents___MealEventTiming {
            get {
                return "MealEvents - MealEventTiming";
            }
        }
        
        /// <summary>
        /// Parent lookup through "MealPlanDays - MealEvents"; it returns null when the event has no
        /// plan-day row.
        /// </summary>
        public MealPlanDaysRow GetMealPlanDaysRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanDays - MealEvents");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanDaysRow(_result);
            }
    }
}
