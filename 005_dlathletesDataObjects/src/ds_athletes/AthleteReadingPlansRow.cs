/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset AthleteReadingPlans. Five columns are
 * read and written by index, each with a null test and a null setter. GetAthletesRow follows a
 * named relation to the owning athlete row. Outside callers wrap rows through Obj, which checks
 * the rowset. AthletesRow.GetAthleteReadingPlansRows wraps child rows directly with the internal
 * constructor.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthleteReadingPlansRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal AthleteReadingPlansRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Returns null for a null row, or when CheckFullRowsetName reports another rowset. For
        /// example, a row from AthleteMealPlans passed here yields null.
        /// </summary>
        public static AthleteReadingPlansRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"AthleteReadingPlans") == false)) {
                return null;
            }
            return new AthleteReadingPlansRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "AthleteReadingPlans";
            }
        }
        
        public int AthleteReadingPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteReadingPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteReadingPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteReadingPlanKey {
            get {
                return "AthleteReadingPlanKey";
            }
        }
        
        public int ReadingPlanKey {
            get {
                // Column order differs from the other plan rows: here ReadingPlanKey is index 1
                // and AthleteKey is index 2. AthleteKey must be read from 2, not from 1 as in
                // AthleteMealPlansRow.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsReadingPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetReadingPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameReadingPlanKey {
            get {
                return "ReadingPlanKey";
            }
        }
        
        public int AthleteKey {
            get {
                // Indexes 1 and 2 are both cast to int, so a swap would compile and run yet return
                // the wrong key. Keep them aligned with the rowset.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        public bool ActiveFlag {
            get {
                // ActiveFlag at index 3 is cast to bool. Unboxing requires exactly a bool stored
                // there.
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
                // Notes, at index 4, is cast to string, so a null object returned by the row
                // passes through rather than failing the cast.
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
            // The relation string must match
            // AthletesRow.RelationNameAthletes___AthleteReadingPlans. With no parent the result is
            // null, otherwise a fresh AthletesRow wrapper.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Athletes - AthleteReadingPlans");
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
