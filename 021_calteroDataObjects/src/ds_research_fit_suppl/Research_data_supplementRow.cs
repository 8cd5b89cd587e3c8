/*
 * Gives typed access to one row of Research_data_supplement in ds_research_fit_suppl through ten
 * columns at fixed positions 0 to 9. Obj screens rows by set and table name.
 * GetResearch_Ath_infoRow follows the supplement relation up to the parent row. Property,
 * null-test and null-setter calls all act on the single wrapped row, and the static FieldName
 * strings give the column names for name-based access.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_fit_suppl {
    
    
    /// <summary>
    ///Represents strong-typed DataRow for table Research_data_supplement.
    ///</summary>
    public class Research_data_supplementRow {
        
        /// <summary>
        /// Sole state; nothing is cached, so each call sees the row's current values.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked internal constructor; unlike Obj, it performs no rowset-name test.
        /// </summary>
        internal Research_data_supplementRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Static factory method which returns null if underlying C1DataRow is null
        ///</summary>
        public static Research_data_supplementRow Obj(C1.Data.C1DataRow row) {
            // Null is returned for a null row and also when CheckFullRowsetName rejects
            // "ds_research_fit_suppl" and "Research_data_supplement".
            if (((row == null) 
                        || (row.CheckFullRowsetName("ds_research_fit_suppl", "Research_data_supplement") == false))) {
                return null;
            }
            else {
                return new Research_data_supplementRow(row);
            }
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Research_data_supplement";
            }
        }
        
        /// <summary>
        /// Ordinal 0 is unboxed to int, so the stored value must be a boxed int and nothing wider.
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
        /// Positions 1 and 2 are two int keys next to each other. Exchanging their indexes would
        /// give wrong values with no cast error.
        /// </summary>
        public int SupplementEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplementEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetSupplementEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementEventKey {
            get {
                return "SupplementEventKey";
            }
        }
        
        /// <summary>
        /// Position 2, unboxed to int like the other keys.
        /// </summary>
        public int SupplementKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSupplementKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetSupplementKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSupplementKey {
            get {
                return "SupplementKey";
            }
        }
        
        /// <summary>
        /// Position 3 is cast to string; a non-string value throws InvalidCastException.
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
        /// Position 4 must hold a boxed DateTime; the cast does no conversion.
        /// </summary>
        public System.DateTime Intake_Date_From {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsIntake_Date_FromNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetIntake_Date_FromNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// The field name "Intake Date From" contains spaces, so it differs from the property name
        /// Intake_Date_From.
        /// </summary>
        public static string FieldNameIntake_Date_From {
            get {
                return "Intake Date From";
            }
        }
        
        /// <summary>
        /// Position 5 follows at once; the dates here sit at 4 and 5, not at the positions used in
        /// other tables.
        /// </summary>
        public System.DateTime Intake_Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsIntake_Date_ToNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetIntake_Date_ToNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameIntake_Date_To {
            get {
                return "Intake Date To";
            }
        }
        
        /// <summary>
        /// Position 6, a string column read by ordinal.
        /// </summary>
        public string SupplementPlanName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsSupplementPlanNameNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetSupplementPlanNameNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameSupplementPlanName {
            get {
                return "SupplementPlanName";
            }
        }
        
        /// <summary>
        /// Position 7 is unboxed to double; a stored decimal or float throws rather than
        /// converting.
        /// </summary>
        public double Sum_ServingAmount {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsSum_ServingAmountNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetSum_ServingAmountNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>
        /// This field name matches its property name exactly, unlike the intake date columns.
        /// </summary>
        public static string FieldNameSum_ServingAmount {
            get {
                return "Sum_ServingAmount";
            }
        }
        
        /// <summary>
        /// Position 8 is cast to string; a non-string value throws.
        /// </summary>
        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        public bool IsUOMDescNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        public void SetUOMDescNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        /// <summary>
        /// The last column, at position 9; adding columns to the rowset ahead of it would shift
        /// every ordinal read in this class.
        /// </summary>
        public string SupplementName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        public bool IsSupplementNameNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }

        public void SetSupplementNameNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        public static string FieldNameSupplementName {
            get {
                return "SupplementName";
            }
        }
        
        /// <summary>
        /// This relation string must match the one used on the parent side for supplement rows.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            C1.Data.C1DataRow c1Row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_supplement");
            // With no parent row this returns null, and it never wraps a null reference.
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
