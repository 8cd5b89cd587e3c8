/*
 * Wraps one C1DataRow of the Research_data_recup rowset in ds_research_fit_Recup, with six columns
 * exposed by fixed position 0 to 5. Obj screens incoming rows. Research_Ath_infoRow's
 * GetResearch_data_recupRows builds these wrappers directly for each child row, and
 * GetResearch_Ath_infoRow follows the same relation back up. No values are cached; each accessor
 * goes through the wrapped row.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_fit_Recup {
    
    
    /// <summary>
    ///Represents strong-typed DataRow for table Research_data_recup.
    ///</summary>
    public class Research_data_recupRow {
        
        /// <summary>
        /// The only field; all reads and writes pass through it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Internal constructor without the rowset check; the parent's child getter uses it for
        /// each child row.
        /// </summary>
        internal Research_data_recupRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Static factory method which returns null if underlying C1DataRow is null
        ///</summary>
        public static Research_data_recupRow Obj(C1.Data.C1DataRow row) {
            // Returns null when the row is null or when CheckFullRowsetName rejects
            // "ds_research_fit_Recup" and "Research_data_recup", so callers must test the result.
            if (((row == null) 
                        || (row.CheckFullRowsetName("ds_research_fit_Recup", "Research_data_recup") == false))) {
                return null;
            }
            else {
                return new Research_data_recupRow(row);
            }
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Research_data_recup";
            }
        }
        
        /// <summary>
        /// Ordinal 0, unboxed to int; any other stored numeric type throws InvalidCastException.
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
        
        /// <summary>
        /// Position 1 here, whereas the fitness-score rows keep a different key at position 1.
        /// Indexes are per table and must not be copied across wrappers.
        /// </summary>
        public int RecupEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsRecupEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecupEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameRecupEventKey {
            get {
                return "RecupEventKey";
            }
        }
        
        /// <summary>
        /// Position 2 is cast to string, so a non-string value throws InvalidCastException.
        /// </summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        /// <summary>
        /// The dates sit at positions 3 and 4 here, not at 5 and 6 as in the fitness-score table.
        /// The cast needs a boxed DateTime.
        /// </summary>
        public System.DateTime Date_From {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsDate_FromNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetDate_FromNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// Field name with a space ("Date From"); use this constant wherever the row is addressed
        /// by name.
        /// </summary>
        public static string FieldNameDate_From {
            get {
                return "Date From";
            }
        }
        
        public System.DateTime Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsDate_ToNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetDate_ToNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameDate_To {
            get {
                return "Date To";
            }
        }
        
        /// <summary>
        /// Position 5 is unboxed to double and throws on decimal or float values.
        /// </summary>
        public double Avg_score {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsAvg_scoreNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetAvg_scoreNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>
        /// This field name matches the property name exactly, unlike the date columns.
        /// </summary>
        public static string FieldNameAvg_score {
            get {
                return "Avg_score";
            }
        }
        
        /// <summary>
        /// The relation string matches RelationNameResearch_Ath_info___Research_data_recup on the
        /// parent wrapper and must change with it.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            C1.Data.C1DataRow c1Row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_recup");
            if ((c1Row == null)) {
                return null;
            }
            else {
                // Built with the internal constructor, so the parent row is not screened by rowset
                // name.
                return new Research_Ath_infoRow(c1Row);
            }
        }
    }
}

#pragma warning restore 1591
