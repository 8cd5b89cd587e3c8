/*
 * Gives typed access to one row of Research_Data_FitnessScore in ds_research_fit_Recup, with eight
 * columns read and written by fixed position 0 to 7. Obj is the screened entry point.
 * GetResearch_Ath_infoRow climbs the shared relation to this set's Research_Ath_infoRow, whose
 * GetResearch_Data_FitnessScoreRows walks the same relation back down. All accessors pass through
 * the single wrapped row, so changes made through any wrapper of that row show up in every other.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_fit_Recup {
    
    
    /// <summary>
    ///Represents strong-typed DataRow for table Research_Data_FitnessScore.
    ///</summary>
    public class Research_Data_FitnessScoreRow {
        
        /// <summary>
        /// Holds the only reference to the data; no column value is cached.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Internal entry used by the parent wrapper's child getter. Unlike Obj, it accepts any row
        /// without checking its rowset name.
        /// </summary>
        internal Research_Data_FitnessScoreRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Static factory method which returns null if underlying C1DataRow is null
        ///</summary>
        public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow row) {
            // Null comes back for a null row and also when CheckFullRowsetName rejects the pair
            // "ds_research_fit_Recup" and "Research_Data_FitnessScore". A row from another set's
            // fitness-score table is therefore refused.
            if (((row == null) 
                        || (row.CheckFullRowsetName("ds_research_fit_Recup", "Research_Data_FitnessScore") == false))) {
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
        /// Reads by ordinal 0, so the column order of the underlying rowset must stay fixed. The
        /// unboxing cast to int throws on any other stored type.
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
        /// Test this first where the key may be missing, since the getter unboxes the returned
        /// value directly.
        /// </summary>
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Puts null into position 0 through the row; AthleteKey reads after this depend on
        /// GetFieldValueNotNull's handling of null.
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
        /// Position 1 holds the plan key and position 2 the event key. Swapping these indexes would
        /// silently exchange two int values without any cast error.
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
        /// A string cast at position 3; a non-string value throws InvalidCastException.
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
        /// Position 4 is another string column read by ordinal, next to AthleteName at 3. Swapping
        /// the two would give no error, only wrong text.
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
        /// The stored value must be exactly a boxed DateTime; the cast does no conversion from
        /// strings or other types.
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
        /// "Date From" contains a space, unlike the property name Date_From, so name-based code
        /// must take this constant.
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
        /// Column 7 is unboxed to double. A decimal or float in the row throws InvalidCastException
        /// instead of converting.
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
        /// The field name again contains a space and so differs from the property name
        /// Fitness_Score.
        /// </summary>
        public static string FieldNameFitness_Score {
            get {
                return "Fitness Score";
            }
        }
        
        /// <summary>
        /// This passes the same relation name that Research_Ath_infoRow publishes as
        /// RelationNameResearch_Ath_info___Research_Data_FitnessScore.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            C1.Data.C1DataRow c1Row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
            if ((c1Row == null)) {
                return null;
            }
            else {
                // Wraps through the internal constructor, so no rowset-name check is made on the
                // parent row.
                return new Research_Ath_infoRow(c1Row);
            }
        }
    }
}

#pragma warning restore 1591
