using System;
using System.Data;
using C1.Data;

namespace caltero.DataObjects.ds_research_Diet_facts {
    /// <summary>Data Row representing a record in Research_data_dietfacts rowset of the ds_research_Diet_facts Named DataSet.</summary>
    public class Research_data_dietfactsRow {
        /// <exclude/>
        private C1.Data.C1DataRow _c1DataRow;
        /// <exclude/>
        internal Research_data_dietfactsRow(C1.Data.C1DataRow row) {
            // The wrapper holds no field data of its own; every read and write goes straight to
            // this C1DataRow, so two wrappers over the same row always see the same values.
            this._c1DataRow = row;
        }
        
        /// <summary>Get a type-safe data row instance from a given C1DataRow.</summary>
        /// <remarks>If the passed C1DataRow does not represent a Research_data_dietfacts record, <b>null</b> will be returned.</remarks>
        public static Research_data_dietfactsRow Obj(C1.Data.C1DataRow row) {
            // Returns null both for a null row and for a row from another rowset or named dataset,
            // so callers must check the result rather than expect an exception on a mismatched
            // row.
            return (row == null || !row.CheckFullRowsetName("ds_research_Diet_facts", "Research_data_dietfacts") ? null : new Research_data_dietfactsRow(row));
        }
        
        /// <summary>Get the associated C1DataRow instance.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>Get the view name for the Research_data_dietfacts rowset.</summary>
        public static string TableViewName {
            get {
                return "Research_data_dietfacts";
            }
        }
        
        /// <summary>Get or set a value for the AthleteKey field.</summary>
        /// <devdoc>Field {AthleteKey(int key)}</devdoc>
        public int AthleteKey {
            get {
                // Index 0 must stay in step with the rowset's field order; if a field is added or
                // moved in the schema, every numeric index below shifts and the casts read the
                // wrong column.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                // Assigning through the property always stores a value; use SetAthleteKeyNull to
                // clear the field, since an int cannot carry null.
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
        
        /// <summary>Get or set a value for the DietKey field.</summary>
        /// <devdoc>Field {DietKey(int key)}</devdoc>
        public int DietKey {
            get {
                // Call IsDietKeyNull first when the field may be empty; the getter goes through
                // GetFieldValueNotNull and the unboxing cast to int cannot yield null.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DietKey">DietKey</see> column is <b>null</b>.</summary>
        public bool IsDietKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>Set the value of the DietKey column to <b>null</b>.</summary>
        public void SetDietKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DietKey">DietKey</see> column.</summary>
        public static string FieldNameDietKey {
            get {
                return "DietKey";
            }
        }
        
        /// <summary>Get or set a value for the DietStageKey field.</summary>
        /// <devdoc>Field {DietStageKey(int key)}</devdoc>
        public int DietStageKey {
            get {
                // The cast is an unboxing conversion, so the stored value must be a boxed int
                // exactly; a long or short from the data source fails the cast.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DietStageKey">DietStageKey</see> column is <b>null</b>.</summary>
        public bool IsDietStageKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>Set the value of the DietStageKey column to <b>null</b>.</summary>
        public void SetDietStageKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DietStageKey">DietStageKey</see> column.</summary>
        public static string FieldNameDietStageKey {
            get {
                return "DietStageKey";
            }
        }
        
        /// <summary>Get or set a value for the DietCompositionKey field.</summary>
        /// <devdoc>Field {DietCompositionKey(int key)}</devdoc>
        public int DietCompositionKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DietCompositionKey">DietCompositionKey</see> column is <b>null</b>.</summary>
        public bool IsDietCompositionKeyNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>Set the value of the DietCompositionKey column to <b>null</b>.</summary>
        public void SetDietCompositionKeyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DietCompositionKey">DietCompositionKey</see> column.</summary>
        public static string FieldNameDietCompositionKey {
            get {
                return "DietCompositionKey";
            }
        }
        
        /// <summary>Get or set a value for the FactKey field.</summary>
        /// <devdoc>Field {FactKey(int key)}</devdoc>
        public int FactKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="FactKey">FactKey</see> column is <b>null</b>.</summary>
        public bool IsFactKeyNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>Set the value of the FactKey column to <b>null</b>.</summary>
        public void SetFactKeyNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="FactKey">FactKey</see> column.</summary>
        public static string FieldNameFactKey {
            get {
                return "FactKey";
            }
        }
        
        /// <summary>Get or set a value for the AthleteName field.</summary>
        public string AthleteName {
            get {
                // Unlike the value-type fields, a string could in principle hold null, yet this
                // getter still goes through GetFieldValueNotNull, so test IsAthleteNameNull before
                // reading a field that may be empty.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="AthleteName">AthleteName</see> column is <b>null</b>.</summary>
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>Set the value of the AthleteName column to <b>null</b>.</summary>
        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="AthleteName">AthleteName</see> column.</summary>
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        /// <summary>Get or set a value for the DietDesc field.</summary>
        public string DietDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DietDesc">DietDesc</see> column is <b>null</b>.</summary>
        public bool IsDietDescNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>Set the value of the DietDesc column to <b>null</b>.</summary>
        public void SetDietDescNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DietDesc">DietDesc</see> column.</summary>
        public static string FieldNameDietDesc {
            get {
                return "DietDesc";
            }
        }
        
        /// <summary>Get or set a value for the StageDesc field.</summary>
        public string StageDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="StageDesc">StageDesc</see> column is <b>null</b>.</summary>
        public bool IsStageDescNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>Set the value of the StageDesc column to <b>null</b>.</summary>
        public void SetStageDescNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="StageDesc">StageDesc</see> column.</summary>
        public static string FieldNameStageDesc {
            get {
                return "StageDesc";
            }
        }
        
        /// <summary>Get or set a value for the FactDesc field.</summary>
        public string FactDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="FactDesc">FactDesc</see> column is <b>null</b>.</summary>
        public bool IsFactDescNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>Set the value of the FactDesc column to <b>null</b>.</summary>
        public void SetFactDescNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="FactDesc">FactDesc</see> column.</summary>
        public static string FieldNameFactDesc {
            get {
                return "FactDesc";
            }
        }
        
        /// <summary>Get or set a value for the QualifierDesc field.</summary>
        public string QualifierDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="QualifierDesc">QualifierDesc</see> column is <b>null</b>.</summary>
        public bool IsQualifierDescNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>Set the value of the QualifierDesc column to <b>null</b>.</summary>
        public void SetQualifierDescNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="QualifierDesc">QualifierDesc</see> column.</summary>
        public static string FieldNameQualifierDesc {
            get {
                return "QualifierDesc";
            }
        }
        
        /// <summary>Get or set a value for the Amount field.</summary>
        /// <devdoc>Field {Amount(double)}</devdoc>
        public double Amount {
            get {
                // The unboxing cast needs a boxed double; a stored float or decimal makes the cast
                // throw rather than convert.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Amount">Amount</see> column is <b>null</b>.</summary>
        public bool IsAmountNull() {
            return this._c1DataRow.IsFieldValueNull(10);
        }
        
        /// <summary>Set the value of the Amount column to <b>null</b>.</summary>
        public void SetAmountNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Amount">Amount</see> column.</summary>
        public static string FieldNameAmount {
            get {
                return "Amount";
            }
        }
        
        /// <summary>Get or set a value for the UOMDesc field.</summary>
        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(11)));
            }
            set {
                this._c1DataRow.SetFieldValue(11, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="UOMDesc">UOMDesc</see> column is <b>null</b>.</summary>
        public bool IsUOMDescNull() {
            return this._c1DataRow.IsFieldValueNull(11);
        }
        
        /// <summary>Set the value of the UOMDesc column to <b>null</b>.</summary>
        public void SetUOMDescNull() {
            this._c1DataRow.SetFieldValueNull(11);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="UOMDesc">UOMDesc</see> column.</summary>
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        /// <summary>Get or set a value for the DisplaySeq field.</summary>
        /// <devdoc>Field {DisplaySeq(int)}</devdoc>
        public int DisplaySeq {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(12)));
            }
            set {
                this._c1DataRow.SetFieldValue(12, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DisplaySeq">DisplaySeq</see> column is <b>null</b>.</summary>
        public bool IsDisplaySeqNull() {
            return this._c1DataRow.IsFieldValueNull(12);
        }
        
        /// <summary>Set the value of the DisplaySeq column to <b>null</b>.</summary>
        public void SetDisplaySeqNull() {
            this._c1DataRow.SetFieldValueNull(12);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DisplaySeq">DisplaySeq</see> column.</summary>
        public static string FieldNameDisplaySeq {
            get {
                return "DisplaySeq";
            }
        }
        
        /// <summary>Get or set a value for the Date From field.</summary>
        public System.DateTime Date_From {
            get {
                // Date From is read the same way as the other fields; check IsDate_FromNull first
                // when the row has no start date, since DateTime cannot carry null.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(13)));
            }
            set {
                this._c1DataRow.SetFieldValue(13, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Date_From">Date From</see> column is <b>null</b>.</summary>
        public bool IsDate_FromNull() {
            return this._c1DataRow.IsFieldValueNull(13);
        }
        
        /// <summary>Set the value of the Date From column to <b>null</b>.</summary>
        public void SetDate_FromNull() {
            this._c1DataRow.SetFieldValueNull(13);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Date_From">Date From</see> column.</summary>
        public static string FieldNameDate_From {
            get {
                // The dataset field name contains a space, so this string differs from the
                // property name Date_From; use this value wherever the field is looked up by name.
                return "Date From";
            }
        }
        
        /// <summary>Get or set a value for the Date To field.</summary>
        public System.DateTime Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(14)));
            }
            set {
                this._c1DataRow.SetFieldValue(14, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Date_To">Date To</see> column is <b>null</b>.</summary>
        public bool IsDate_ToNull() {
            return this._c1DataRow.IsFieldValueNull(14);
        }
        
        /// <summary>Set the value of the Date To column to <b>null</b>.</summary>
        public void SetDate_ToNull() {
            this._c1DataRow.SetFieldValueNull(14);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Date_To">Date To</see> column.</summary>
        public static string FieldNameDate_To {
            get {
                // Like Date From, the field name keeps its space, unlike the property name
                // Date_To.
                return "Date To";
            }
        }
        
        #region Relations

        /// <summary>Get the parent row of this Research_data_dietfacts row by following the Research_Ath_info - Research_data_dietfacts relation.</summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            // The relation is found by its exact name string, which must match the name defined in
            // the dataset schema, including the spaces around the dash.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_dietfacts");
            // A row with no matching parent yields null here rather than an empty wrapper.
            return (parentRow == null ? null : new Research_Ath_infoRow(parentRow));
        }
        #endregion
    }
}
