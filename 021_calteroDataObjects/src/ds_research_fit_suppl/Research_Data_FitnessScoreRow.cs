/*
 * Exposes one row of Research_Data_FitnessScore in ds_research_fit_suppl as eight typed properties
 * mapped to fixed column positions 0 to 7. Obj screens rows against this set's name, so a
 * fitness-score row from the Read or Recup sets is refused even though its layout matches.
 * GetResearch_Ath_infoRow climbs to the parent row over a named relation. Every accessor reads or
 * writes the wrapped row directly, keeping nothing locally.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_fit_suppl {
    
    
    /// <summary>
    ///Represents strong-typed DataRow for table Research_Data_FitnessScore.
    ///</summary>
    public class Research_Data_FitnessScoreRow {
        
        /// <summary>
        /// Single reference through which every member works; it is set once in the constructor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Accepts any row with no check, so only code that already knows the row's table should
        /// call it.
        /// </summary>
        internal Research_Data_FitnessScoreRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Static factory method which returns null if underlying C1DataRow is null
        ///</summary>
        public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow row) {
            // Null results cover both a null row and a row that CheckFullRowsetName refuses for
            // "ds_research_fit_suppl" and "Research_Data_FitnessScore".
            if (((row == null) 
                        || (row.CheckFullRowsetName("ds_research_fit_suppl", "Research_Data_FitnessScore") == false))) {
                return null;
            }
            else {
                return new Research_Data_FitnessScoreRow(row);
            }
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Research_Data_FitnessScore";
            }
        }
        
        /// <summary>
        /// Read by ordinal 0 and unboxed; the stored value must be a boxed int exactly.
        /// </summary>
        public int AthleteKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Check here before reading AthleteKey when the column can be empty.
        /// </summary>
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Writes null at position 0 through the row; later getter calls depend on how
        /// GetFieldValueNotNull treats null.
        /// </summary>
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        /// <summary>
        /// Positions 1 and 2 are both int keys. Mixing up the indexes would return the wrong key
        /// without any error.
        /// </summary>
        public int ConditionPlanKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsConditionPlanKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetConditionPlanKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameConditionPlanKey {
            get {
                return "ConditionPlanKey";
            }
        }
        
        public int ConditionEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsConditionEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetConditionEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameConditionEventKey {
            get {
                return "ConditionEventKey";
            }
        }
        
        /// <summary>
        /// Cast to string at position 3; a value of another type throws InvalidCastException.
        /// </summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        /// <summary>
        /// Position 4, a second string column; its order relative to position 3 is fixed by the
        /// rowset layout.
        /// </summary>
        public string ConditionPlanName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsConditionPlanNameNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetConditionPlanNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameConditionPlanName {
            get {
                return "ConditionPlanName";
            }
        }
        
        /// <summary>
        /// The value must be a boxed DateTime; the cast performs no parsing or conversion.
        /// </summary>
        public System.DateTime Date_From {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsDate_FromNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetDate_FromNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// The field name "Date From" has a space, so it differs from the property name Date_From.
        /// </summary>
        public static string FieldNameDate_From {
            get {
                return "Date From";
            }
        }
        
        public System.DateTime Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsDate_ToNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetDate_ToNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameDate_To {
            get {
                return "Date To";
            }
        }
        
        /// <summary>
        /// Column 7 is unboxed to double; a stored decimal or float throws instead of converting.
        /// </summary>
        public double Fitness_Score {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsFitness_ScoreNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetFitness_ScoreNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>
        /// Another field name with a space, distinct from the property name.
        /// </summary>
        public static string FieldNameFitness_Score {
            get {
                return "Fitness Score";
            }
        }
        
        /// <summary>
        /// The relation name must match the one defined between the rowsets in this set, character
        /// for character.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            C1.Data.C1DataRow c1Row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
            // Having no parent row gives null, so callers must check before using the result.
            if ((c1Row == null)) {
                return null;
            }
            else {
                return new Research_Ath_infoRow(c1Row);
            }
        }
    }
}

#pragma warning restore 1591
