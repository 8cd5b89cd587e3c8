/*
 * Typed wrapper over one C1DataRow of the ds_athletes rowset Athletes, and the hub of the athlete
 * object graph. Eleven columns are exposed by fixed index. One parent lookup reaches
 * Ath_UOMclassesRow, and seven child lookups return arrays of wrappers over rows linked by named
 * relations. Child classes such as AthleteImagesRow point back here through GetAthletesRow with
 * the same relation strings, so a relation name must change on both sides together. The only state
 * is the wrapped row, which every setter writes into directly.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class AthletesRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal AthletesRow(C1.Data.C1DataRow row) {
            // Used by the child classes' GetAthletesRow and by Ath_UOMclassesRow.GetAthletesRows.
            // These wrap rows from a known relation without the rowset check in Obj.
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// A null row gives null, and so does a row from any rowset other than
        /// ds_athletes/Athletes. For example, passing the Row of an AthleteImagesRow returns null.
        /// </summary>
        public static AthletesRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"Athletes") == false)) {
                return null;
            }
            return new AthletesRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Athletes";
            }
        }
        
        public int AthleteKey {
            get {
                // Column 0 is cast to int. Every property in this class reads its own fixed index
                // from 0 to 10, and these must follow the rowset's column order because the
                // FieldName constants are never used for access.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        public string AthleteName {
            get {
                // AthleteName at index 1 is cast to string, a reference type. Unlike the int, bool
                // and DateTime casts here, it would let a null object through.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        public bool AthleteActiveFlag {
            get {
                // The two bool columns, AthleteActiveFlag at 2 and DefaultFlag at 9, both unbox
                // from the stored object and need an actual bool in the field.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsAthleteActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetAthleteActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAthleteActiveFlag {
            get {
                return "AthleteActiveFlag";
            }
        }
        
        public int SexKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsSexKeyNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetSexKeyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameSexKey {
            get {
                return "SexKey";
            }
        }
        
        public int BodyTypeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsBodyTypeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetBodyTypeKeyNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameBodyTypeKey {
            get {
                return "BodyTypeKey";
            }
        }
        
        public System.DateTime DOB {
            get {
                // DOB at index 5 is cast to System.DateTime. IsDOBNull lets a caller test the
                // field before this cast is reached.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsDOBNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetDOBNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameDOB {
            get {
                return "DOB";
            }
        }
        
        public int UOMClassKey {
            get {
                // UOMClassKey sits at index 6, and Ath_UOMclassesRow has a column of the same name
                // at index 0. GetAth_UOMclassesRow below reaches that parent through a relation
                // name rather than through this value.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsUOMClassKeyNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetUOMClassKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        
        public int BodyTypeEKey {
            get {
                // BodyTypeEKey at 7 and BodyTypeKey at 4 are separate int columns. The similar
                // names make index mix-ups easy, and either mix-up would compile.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsBodyTypeEKeyNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        public void SetBodyTypeEKeyNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameBodyTypeEKey {
            get {
                return "BodyTypeEKey";
            }
        }
        
        public int UserKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        public bool IsUserKeyNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }
        
        public void SetUserKeyNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameUserKey {
            get {
                return "UserKey";
            }
        }
        
        public bool DefaultFlag {
            get {
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        public bool IsDefaultFlagNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        public void SetDefaultFlagNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        public static string FieldNameDefaultFlag {
            get {
                return "DefaultFlag";
            }
        }
        
        public int BloodTypeKey {
            get {
                // BloodTypeKey is the highest index read here, 10. Each Is...Null and Set...Null
                // pair repeats the same index as its getter and setter, so all four must change
                // together.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }
        
        public bool IsBloodTypeKeyNull() {
            return this._c1DataRow.IsFieldValueNull(10);
        }
        
        public void SetBloodTypeKeyNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }
        
        public static string FieldNameBloodTypeKey {
            get {
                return "BloodTypeKey";
            }
        }
        
        public Ath_UOMclassesRow GetAth_UOMclassesRow() {
            // The constant for this relation name lives in
            // Ath_UOMclassesRow.RelationNameAth_UOMclasses___Athletes, not in this class. No
            // parent gives null, otherwise a new Ath_UOMclassesRow over it.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Ath_UOMclasses - Athletes");
            Ath_UOMclassesRow returnValue;
            if ((parentRow == null)) {
                returnValue = null;
            }
            else {
                returnValue = new Ath_UOMclassesRow(parentRow);
            }
            return returnValue;
        }
        
        public AthleteActivityPlansRow[] GetAthleteActivityPlansRows() {
            // All child lookups follow one pattern: fetch the rows for the relation, allocate an
            // array of the same length, and wrap each row in order. With no children the result is
            // an empty array, and each call allocates new wrappers.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteActivityPlans");
            int nRows = rowArray.Length;
            // unchecked((uint)nRows) only feeds the array size, and nRows comes from Length so it
            // is never negative. For 4 child rows, the array has 4 slots filled at indices 0 to 3.
            AthleteActivityPlansRow[] objArray = new AthleteActivityPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteActivityPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        /// <summary>
        /// Kept equal to the string passed to GetChildRows above and to the one used by
        /// AthleteActivityPlansRow.GetAthletesRow.
        /// </summary>
        public static string RelationNameAthletes___AthleteActivityPlans {
            get {
                return "Athletes - AthleteActivityPlans";
            }
        }
        
        public AthleteSupplementPlansRow[] GetAthleteSupplementPlansRows() {
            // Same pattern as above. The string here and in
            // RelationNameAthletes___AthleteSupplementPlans must stay identical.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteSupplementPlans");
            int nRows = rowArray.Length;
            AthleteSupplementPlansRow[] objArray = new AthleteSupplementPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteSupplementPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteSupplementPlans {
            get {
                return "Athletes - AthleteSupplementPlans";
            }
        }
        
        public AthleteReadingPlansRow[] GetAthleteReadingPlansRows() {
            // The relation name must match the one in AthleteReadingPlansRow.GetAthletesRow, so
            // the child can navigate back to this row.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteReadingPlans");
            int nRows = rowArray.Length;
            AthleteReadingPlansRow[] objArray = new AthleteReadingPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteReadingPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteReadingPlans {
            get {
                return "Athletes - AthleteReadingPlans";
            }
        }
        
        public AthleteMealPlansRow[] GetAthleteMealPlansRows() {
            // ActiveFlag is not filtered here, so inactive meal plans are returned alongside
            // active ones.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteMealPlans");
            int nRows = rowArray.Length;
            AthleteMealPlansRow[] objArray = new AthleteMealPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteMealPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteMealPlans {
            get {
                return "Athletes - AthleteMealPlans";
            }
        }
        
        public AthleteImagesRow[] GetAthleteImagesRows() {
            // Each returned AthleteImagesRow shares the underlying child row, so setting Image or
            // Notes on it writes into that row.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteImages");
            int nRows = rowArray.Length;
            AthleteImagesRow[] objArray = new AthleteImagesRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteImagesRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteImages {
            get {
                return "Athletes - AthleteImages";
            }
        }
        
        public AthleteConditionPlansRow[] GetAthleteConditionPlansRows() {
            // Condition plan rows come back in the order GetChildRows returns them. Nothing here
            // sorts them by key or flag.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteConditionPlans");
            int nRows = rowArray.Length;
            AthleteConditionPlansRow[] objArray = new AthleteConditionPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteConditionPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteConditionPlans {
            get {
                return "Athletes - AthleteConditionPlans";
            }
        }
        
        public AthleteSportPlansRow[] GetAthleteSportPlansRows() {
            // An empty array from GetChildRows gives an empty array here, not null, as with the
            // other child lookups.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows("Athletes - AthleteSportPlans");
            int nRows = rowArray.Length;
            AthleteSportPlansRow[] objArray = new AthleteSportPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthleteSportPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAthletes___AthleteSportPlans {
            get {
                return "Athletes - AthleteSportPlans";
            }
        }
    }
}
