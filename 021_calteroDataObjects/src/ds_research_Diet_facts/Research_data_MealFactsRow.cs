using System;
using System.Data;
using C1.Data;

namespace caltero.DataObjects.ds_research_Diet_facts {
    /// <summary>Data Row representing a record in Research_data_MealFacts rowset of the ds_research_Diet_facts Named DataSet.</summary>
    public class Research_data_MealFactsRow {
        /// <exclude/>
        private C1.Data.C1DataRow _c1DataRow;
        /// <exclude/>
        internal Research_data_MealFactsRow(C1.Data.C1DataRow row) {
            // Every field access passes through this stored row; the wrapper neither copies nor
            // caches values.
            this._c1DataRow = row;
        }
        
        /// <summary>Get a type-safe data row instance from a given C1DataRow.</summary>
        /// <remarks>If the passed C1DataRow does not represent a Research_data_MealFacts record, <b>null</b> will be returned.</remarks>
        public static Research_data_MealFactsRow Obj(C1.Data.C1DataRow row) {
            // The rowset check uses both the dataset name and the rowset name, so a MealFacts row
            // from another named dataset is rejected and null is returned.
            return (row == null || !row.CheckFullRowsetName("ds_research_Diet_facts", "Research_data_MealFacts") ? null : new Research_data_MealFactsRow(row));
        }
        
        /// <summary>Get the associated C1DataRow instance.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>Get the view name for the Research_data_MealFacts rowset.</summary>
        public static string TableViewName {
            get {
                return "Research_data_MealFacts";
            }
        }
        
        /// <summary>Get or set a value for the AthleteKey field.</summary>
        /// <devdoc>Field {AthleteKey(int key)}</devdoc>
        public int AthleteKey {
            get {
                // Field indexes in this class follow the MealFacts rowset's own order, which
                // differs from the dietfacts rowset; FactKey is 2 here but 4 there.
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
        
        /// <summary>Get or set a value for the MealEventKey field.</summary>
        /// <devdoc>Field {MealEventKey(int key)}</devdoc>
        public int MealEventKey {
            get {
                // Check IsMealEventKeyNull first when the key may be missing; the getter goes
                // through GetFieldValueNotNull and the unboxing cast to int cannot yield null.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="MealEventKey">MealEventKey</see> column is <b>null</b>.</summary>
        public bool IsMealEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>Set the value of the MealEventKey column to <b>null</b>.</summary>
        public void SetMealEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="MealEventKey">MealEventKey</see> column.</summary>
        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }
        
        /// <summary>Get or set a value for the FactKey field.</summary>
        /// <devdoc>Field {FactKey(int key)}</devdoc>
        public int FactKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="FactKey">FactKey</see> column is <b>null</b>.</summary>
        public bool IsFactKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>Set the value of the FactKey column to <b>null</b>.</summary>
        public void SetFactKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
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
                // As with the other string fields, the getter goes through GetFieldValueNotNull,
                // so test IsAthleteNameNull before reading a name that may be empty.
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
        
        /// <summary>Get or set a value for the MealPlanName field.</summary>
        public string MealPlanName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="MealPlanName">MealPlanName</see> column is <b>null</b>.</summary>
        public bool IsMealPlanNameNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>Set the value of the MealPlanName column to <b>null</b>.</summary>
        public void SetMealPlanNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="MealPlanName">MealPlanName</see> column.</summary>
        public static string FieldNameMealPlanName {
            get {
                return "MealPlanName";
            }
        }
        
        /// <summary>Get or set a value for the Date From field.</summary>
        public System.DateTime Date_From {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Date_From">Date From</see> column is <b>null</b>.</summary>
        public bool IsDate_FromNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>Set the value of the Date From column to <b>null</b>.</summary>
        public void SetDate_FromNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Date_From">Date From</see> column.</summary>
        public static string FieldNameDate_From {
            get {
                // The dataset field name keeps its space, so name lookups must use "Date From",
                // not the property name.
                return "Date From";
            }
        }
        
        /// <summary>Get or set a value for the Date To field.</summary>
        public System.DateTime Date_To {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="Date_To">Date To</see> column is <b>null</b>.</summary>
        public bool IsDate_ToNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>Set the value of the Date To column to <b>null</b>.</summary>
        public void SetDate_ToNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="Date_To">Date To</see> column.</summary>
        public static string FieldNameDate_To {
            get {
                return "Date To";
            }
        }
        
        /// <summary>Get or set a value for the DisplaySeq field.</summary>
        /// <devdoc>Field {DisplaySeq(int)}</devdoc>
        public int DisplaySeq {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="DisplaySeq">DisplaySeq</see> column is <b>null</b>.</summary>
        public bool IsDisplaySeqNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>Set the value of the DisplaySeq column to <b>null</b>.</summary>
        public void SetDisplaySeqNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="DisplaySeq">DisplaySeq</see> column.</summary>
        public static string FieldNameDisplaySeq {
            get {
                return "DisplaySeq";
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
        
        /// <summary>Get or set a value for the FactUOMDesc field.</summary>
        public string FactUOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="FactUOMDesc">FactUOMDesc</see> column is <b>null</b>.</summary>
        public bool IsFactUOMDescNull() {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>Set the value of the FactUOMDesc column to <b>null</b>.</summary>
        public void SetFactUOMDescNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="FactUOMDesc">FactUOMDesc</see> column.</summary>
        public static string FieldNameFactUOMDesc {
            get {
                return "FactUOMDesc";
            }
        }
        
        /// <summary>Get or set a value for the SumFactValue field.</summary>
        /// <devdoc>Field {SumFactValue(double)}</devdoc>
        public double SumFactValue {
            get {
                // The stored value must be a boxed double for this cast; check IsSumFactValueNull
                // first when no total is present.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SumFactValue">SumFactValue</see> column is <b>null</b>.</summary>
        public bool IsSumFactValueNull() {
            return this._c1DataRow.IsFieldValueNull(10);
        }
        
        /// <summary>Set the value of the SumFactValue column to <b>null</b>.</summary>
        public void SetSumFactValueNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SumFactValue">SumFactValue</see> column.</summary>
        public static string FieldNameSumFactValue {
            get {
                return "SumFactValue";
            }
        }
        
        /// <summary>Get or set a value for the SumDailyPercent field.</summary>
        /// <devdoc>Field {SumDailyPercent(double)}</devdoc>
        public double SumDailyPercent {
            get {
                // Like SumFactValue, the value must be stored as a double, and a null field must
                // be checked with IsSumDailyPercentNull before reading.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(11)));
            }
            set {
                this._c1DataRow.SetFieldValue(11, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="SumDailyPercent">SumDailyPercent</see> column is <b>null</b>.</summary>
        public bool IsSumDailyPercentNull() {
            return this._c1DataRow.IsFieldValueNull(11);
        }
        
        /// <summary>Set the value of the SumDailyPercent column to <b>null</b>.</summary>
        public void SetSumDailyPercentNull() {
            this._c1DataRow.SetFieldValueNull(11);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="SumDailyPercent">SumDailyPercent</see> column.</summary>
        public static string FieldNameSumDailyPercent {
            get {
                return "SumDailyPercent";
            }
        }
        
        #region Relations

        /// <summary>Get the parent row of this Research_data_MealFacts row by following the Research_Ath_info - Research_data_MealFacts relation.</summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
            // This relation name is distinct from the dietfacts one; both rowsets hang under the
            // same athlete row by separate relations.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealFacts");
            return (parentRow == null ? null : new Research_Ath_infoRow(parentRow));
        }
        #endregion
    }
}
