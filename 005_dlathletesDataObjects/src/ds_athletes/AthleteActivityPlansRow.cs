/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset AthleteActivityPlans. It exposes four
 * columns by position, with an Is...Null and Set...Null pair for each, and a parent lookup back to
 * the athlete row. Outside callers go through Obj, which checks the rowset.
 * AthletesRow.GetAthleteActivityPlansRows builds instances through the internal constructor
 * without that check. Setters write straight into the shared row, so changes are visible through
 * every wrapper over it.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthleteActivityPlansRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal AthleteActivityPlansRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Gives null for a null row, or for a row whose full rowset name is not
        /// ds_athletes/AthleteActivityPlans. A caller that skips the null check gets a
        /// NullReferenceException on the first property access.
        /// </summary>
        public static AthleteActivityPlansRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"AthleteActivityPlans") == false)) {
                return null;
            }
            return new AthleteActivityPlansRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "AthleteActivityPlans";
            }
        }
        
        public int AthleteActivityPlanKey {
            get {
                // The result of GetFieldValueNotNull is cast to int, so the column at index 0 must
                // hold an int. IsAthleteActivityPlanKeyNull lets a caller test the field before
                // reading it.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteActivityPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteActivityPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteActivityPlanKey {
            get {
                return "AthleteActivityPlanKey";
            }
        }
        
        public int AthleteKey {
            get {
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
        
        public int ActivityPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsActivityPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetActivityPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameActivityPlanKey {
            get {
                return "ActivityPlanKey";
            }
        }
        
        public bool ActiveFlag {
            get {
                // ActiveFlag is column 3 and is cast to bool. If the rowset's columns move, every
                // index in this class must be updated.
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
        
        public AthletesRow GetAthletesRow() {
            // The relation string must match
            // AthletesRow.RelationNameAthletes___AthleteActivityPlans. No parent yields null. Each
            // call wraps the parent in a new AthletesRow, so compare Row values, not wrapper
            // references.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Athletes - AthleteActivityPlans");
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
