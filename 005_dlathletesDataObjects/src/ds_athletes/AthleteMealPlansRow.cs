/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset AthleteMealPlans. Five columns are
 * exposed by index, each with a typed getter and setter, a null test and a null setter.
 * GetAthletesRow walks the relation back to the athlete. AthletesRow.GetAthleteMealPlansRows walks
 * the same relation forwards and wraps the rows with the internal constructor. Obj guards outside
 * callers by checking the rowset name first.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthleteMealPlansRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Stores the row without checking it. The internal access limits callers to this assembly,
        /// so only code that already knows the row comes from AthleteMealPlans can use it.
        /// </summary>
        internal AthleteMealPlansRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// A null row, or a row from any other rowset, returns null. A matching row always gets a
        /// new wrapper, so two calls on the same row give two distinct objects over one row.
        /// </summary>
        public static AthleteMealPlansRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"AthleteMealPlans") == false)) {
                return null;
            }
            return new AthleteMealPlansRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "AthleteMealPlans";
            }
        }
        
        public int AthleteMealPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteMealPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteMealPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteMealPlanKey {
            get {
                return "AthleteMealPlanKey";
            }
        }
        
        public int AthleteKey {
            get {
                // AthleteKey is at index 1 and MealPlanKey at index 2. Swapping these indexes
                // would still compile, since both are int, so the order must be checked against
                // the rowset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        public int MealPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsMealPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetMealPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameMealPlanKey {
            get {
                return "MealPlanKey";
            }
        }
        
        public bool ActiveFlag {
            get {
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        public string Notes {
            get {
                // Casting to string, a reference type, passes a null object through unchanged. The
                // int and bool casts above would fail on null instead.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsNotesNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetNotesNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        public AthletesRow GetAthletesRow() {
            // Uses the same relation string as
            // AthletesRow.RelationNameAthletes___AthleteMealPlans. Returns null when there is no
            // parent.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Athletes - AthleteMealPlans");
            AthletesRow returnValue;
            if ((parentRow == null)) {
                returnValue = null;
            }
            else {
                returnValue = new AthletesRow(parentRow);
            }
            return returnValue;
        }
    }
}
