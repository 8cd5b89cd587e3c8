/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset AthleteConditionPlans. Five columns
 * are read and written by fixed position, each with an Is...Null test and a Set...Null method. A
 * lookup through a named relation finds the owning athlete. Obj checks the rowset before wrapping,
 * while AthletesRow.GetAthleteConditionPlansRows calls the internal constructor on rows it got
 * from the relation. No state lives here apart from the row reference.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthleteConditionPlansRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal AthleteConditionPlansRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Two early exits: a null row and a row from a different rowset both give null. For
        /// example, passing an AthleteMealPlans row here returns null rather than a mis-typed
        /// wrapper.
        /// </summary>
        public static AthleteConditionPlansRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"AthleteConditionPlans") == false)) {
                return null;
            }
            return new AthleteConditionPlansRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "AthleteConditionPlans";
            }
        }
        
        public int AthleteConditionPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteConditionPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteConditionPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteConditionPlanKey {
            get {
                return "AthleteConditionPlanKey";
            }
        }
        
        public int AthleteKey {
            get {
                // Column index 1 must hold an int for this cast. The same layout (own key 0,
                // AthleteKey 1, plan key 2, ActiveFlag 3) is used by AthleteActivityPlansRow, and
                // AthleteMealPlansRow also shares Notes at 4.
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
        
        public int ConditionPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsConditionPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetConditionPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameConditionPlanKey {
            get {
                return "ConditionPlanKey";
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
                // Notes is column 4, the only column here that is neither a key nor a flag.
                // SetNotesNull marks it null through the row rather than through this setter.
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
            // Walks the parent side of the relation that AthletesRow walks as children. Returns
            // null when the row has no parent in that relation, otherwise a new AthletesRow over
            // the shared parent row.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Athletes - AthleteConditionPlans");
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
