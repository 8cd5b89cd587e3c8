/*
 * Wraps one C1DataRow of the Research_Ath_info rowset in ds_research_fit_Recup, exposing
 * AthleteKey and AthleteName at positions 0 and 1. It also navigates down to two kinds of child
 * rows: each child getter asks the row for its children over a named relation and wraps every one.
 * The same relation names are published as static strings, and the child wrappers pass them to
 * their parent lookups.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_fit_Recup {
    
    
    /// <summary>
    ///Represents strong-typed DataRow for table Research_Ath_info.
    ///</summary>
    public class Research_Ath_infoRow {
        
        /// <summary>
        /// Sole state; the wrapper copies no column values, so each property call reads the row
        /// anew.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Research_Ath_infoRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Static factory method which returns null if underlying C1DataRow is null
        ///</summary>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
            // Returns null both for a null row and for a row that CheckFullRowsetName rejects for
            // this set and table, so callers must test the result.
            if (((row == null) 
                        || (row.CheckFullRowsetName("ds_research_fit_Recup", "Research_Ath_info") == false))) {
                return null;
            }
            else {
                return new Research_Ath_infoRow(row);
            }
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Research_Ath_info";
            }
        }
        
        /// <summary>
        /// Position 0 is unboxed to int; any other boxed type throws InvalidCastException.
        /// </summary>
        public int AthleteKey {
            get {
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
        
        public Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows() {
            C1.Data.C1DataRow[] c1ChildRows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
            // With no child rows the count is 0 and the method returns an empty array, not null.
            int count = c1ChildRows.Length;
            // count comes from an array Length and is never negative, so the checked cast to uint
            // cannot overflow.
            Research_Data_FitnessScoreRow[] rows = new Research_Data_FitnessScoreRow[checked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                // Each call builds fresh wrappers, so two calls give distinct wrapper objects over
                // the same rows. Compare through the Row property, not by wrapper reference.
                rows[i] = new Research_Data_FitnessScoreRow(c1ChildRows[i]);
            }
            return rows;
        }
        
        /// <summary>
        /// This is the same literal passed to GetChildRows above and to GetParentRow in this set's
        /// fitness-score row. Renaming the relation means changing all three together.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore {
            get {
                return "Research_Ath_info - Research_Data_FitnessScore";
            }
        }
        
        /// <summary>
        /// Same pattern as the fitness-score children, but over the relation to
        /// Research_data_recup. Zero children again give an empty array.
        /// </summary>
        public Research_data_recupRow[] GetResearch_data_recupRows() {
            C1.Data.C1DataRow[] c1ChildRows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_recup");
            int count = c1ChildRows.Length;
            Research_data_recupRow[] rows = new Research_data_recupRow[checked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                rows[i] = new Research_data_recupRow(c1ChildRows[i]);
            }
            return rows;
        }
        
        public static string RelationNameResearch_Ath_info___Research_data_recup {
            get {
                return "Research_Ath_info - Research_data_recup";
            }
        }
    }
}

#pragma warning restore 1591
