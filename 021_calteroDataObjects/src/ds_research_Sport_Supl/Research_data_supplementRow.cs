using System;
using System.Data;
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_Supl {
    /// <summary>Data Row representing a record in Research_data_supplement rowset of the ds_research_Sport_Supl Named DataSet.</summary>
    public class Research_data_supplementRow {
        /// <exclude/>
        private C1.Data.C1DataRow _c1DataRow;
        /// <exclude/>
        internal Research_data_supplementRow(C1.Data.C1DataRow row) {
            // Field reads and writes below all go to this stored row; nothing is cached in the
            // wrapper.
            this._c1DataRow = row;
        }
        
        /// <summary>Get a type-safe data row instance from a given C1DataRow.</summary>
        /// <remarks>If the passed C1DataRow does not represent a Research_data_supplement record, <b>null</b> will be returned.</remarks>
        public static Research_data_supplementRow Obj(C1.Data.C1DataRow row) {
            // Both the dataset name and the rowset name must match; a supplement row from another
            // named dataset gives null.
            return (row == null || !row.CheckFullRowsetName("ds_research_Sport_Supl", "Research_data_supplement") ? null : new Research_data_supplementRow(row));
        }
        
        /// <summary>Get the associated C1DataRow instance.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>Get the view name for the Research_data_supplement rowset.</summary>
        public static string TableViewName {
            get {
                return "Research_data_supplement";
            }
        }
        
        /// <summary>Get or set a value for the AthleteKey field.</summary>
        /// <devdoc>Field {AthleteKey(int key)}</devdoc>
        public int AthleteKey {
            get {
                // Index 0 must track the rowset's field order; moving fields in the schema shifts
                // every index in this class.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="AthleteKey">AthleteKey</see> column is <b>null</b>.</summary>
        public bool IsAthleteKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>Set the value of the AthleteKey column to <b>null</b>.</summary>
        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="AthleteKey">AthleteKey</see> column.</summary>
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        
        /// <summary>Get or set a value for the SupplementEventKey field.</summary>
        /// <devdoc>Field {SupplementEventKey(int key)}</devdoc>
        public int SupplementEventKey {
            get {
                // Check IsSupplementEventKeyNull first when the key may be empty; the getter goes
                // through GetFieldValueNotNull and the unboxing cast to int cannot yield null.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SupplementEventKey">SupplementEventKey</see> column is <b>null</b>.</summary>
        public bool IsSupplementEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>Set the value of the SupplementEventKey column to <b>null</b>.</summary>
        public void SetSupplementEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SupplementEventKey">SupplementEventKey</see> column.</summary>
        public static string FieldNameSupplementEventKey {
            get {
                return "SupplementEventKey";
            }
        }
        
        /// <summary>Get or set a value for the SupplementKey field.</summary>
        /// <devdoc>Field {SupplementKey(int key)}</devdoc>
        public int SupplementKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SupplementKey">SupplementKey</see> column is <b>null</b>.</summary>
        public bool IsSupplementKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>Set the value of the SupplementKey column to <b>null</b>.</summary>
        public void SetSupplementKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SupplementKey">SupplementKey</see> column.</summary>
        public static string FieldNameSupplementKey {
            get {
                return "SupplementKey";
            }
        }
        
        /// <summary>Get or set a value for the AthleteName field.</summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="AthleteName">AthleteName</see> column is <b>null</b>.</summary>
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>Set the value of the AthleteName column to <b>null</b>.</summary>
        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="AthleteName">AthleteName</see> column.</summary>
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        /// <summary>Get or set a value for the Intake Date From field.</summary>
        public System.DateTime Intake_Date_From {
            get {
                // Intake Date From is read the same way as the other fields; check
                // IsIntake_Date_FromNull first, since DateTime cannot carry null.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Intake_Date_From">Intake_Date_From</see> column is <b>null</b>.</summary>
        public bool IsIntake_Date_FromNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>Set the value of the Intake_Date_From column to <b>null</b>.</summary>
        public void SetIntake_Date_FromNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Intake_Date_From">Intake_Date_From</see> column.</summary>
        public static string FieldNameIntake_Date_From {
            get {
                // The field name keeps its spaces, unlike the property name Intake_Date_From;
                // name-based lookups must use this string.
                return "Intake Date From";
            }
        }
        
        /// <summary>Get or set a value for the Intake Date To field.</summary>
        public System.DateTime Intake_Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Intake_Date_To">Intake_Date_To</see> column is <b>null</b>.</summary>
        public bool IsIntake_Date_ToNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>Set the value of the Intake_Date_To column to <b>null</b>.</summary>
        public void SetIntake_Date_ToNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Intake_Date_To">Intake_Date_To</see> column.</summary>
        public static string FieldNameIntake_Date_To {
            get {
                // As with the start date, the dataset field name contains spaces.
                return "Intake Date To";
            }
        }
        
        /// <summary>Get or set a value for the SupplementPlanName field.</summary>
        public string SupplementPlanName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SupplementPlanName">SupplementPlanName</see> column is <b>null</b>.</summary>
        public bool IsSupplementPlanNameNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>Set the value of the SupplementPlanName column to <b>null</b>.</summary>
        public void SetSupplementPlanNameNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SupplementPlanName">SupplementPlanName</see> column.</summary>
        public static string FieldNameSupplementPlanName {
            get {
                return "SupplementPlanName";
            }
        }
        
        /// <summary>Get or set a value for the Sum_ServingAmount field.</summary>
        /// <devdoc>Field {Sum_ServingAmount(double)}</devdoc>
        public double Sum_ServingAmount {
            get {
                // The stored value must be a boxed double for this unboxing cast; another numeric
                // type makes it throw.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Sum_ServingAmount">Sum_ServingAmount</see> column is <b>null</b>.</summary>
        public bool IsSum_ServingAmountNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>Set the value of the Sum_ServingAmount column to <b>null</b>.</summary>
        public void SetSum_ServingAmountNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Sum_ServingAmount">Sum_ServingAmount</see> column.</summary>
        public static string FieldNameSum_ServingAmount {
            get {
                return "Sum_ServingAmount";
            }
        }
        
        /// <summary>Get or set a value for the UOMDesc field.</summary>
        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="UOMDesc">UOMDesc</see> column is <b>null</b>.</summary>
        public bool IsUOMDescNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>Set the value of the UOMDesc column to <b>null</b>.</summary>
        public void SetUOMDescNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="UOMDesc">UOMDesc</see> column.</summary>
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        /// <summary>Get or set a value for the SupplementName field.</summary>
        public string SupplementName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SupplementName">SupplementName</see> column is <b>null</b>.</summary>
        public bool IsSupplementNameNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>Set the value of the SupplementName column to <b>null</b>.</summary>
        public void SetSupplementNameNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SupplementName">SupplementName</see> column.</summary>
        public static string FieldNameSupplementName {
            get {
                return "SupplementName";
            }
        }
        
        #region Relations

        /// <summary>Get the parent row of this Research_data_supplement row by following the Research_Ath_info - Research_data_supplement relation.</summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            // The parent is found through the supplement relation by its exact name; a row with no
            // parent athlete yields null.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_supplement");
            return (parentRow == null ? null : new Research_Ath_infoRow(parentRow));
        }
        #endregion
    }
}
