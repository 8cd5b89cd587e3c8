using System.Data;
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_Supl {
    /// <summary>Data Row representing a record in Research_Ath_info rowset of the ds_research_Sport_Supl Named DataSet.</summary>
    public class Research_Ath_infoRow {
        /// <exclude/>
        private C1.Data.C1DataRow _c1DataRow;
        /// <exclude/>
        internal Research_Ath_infoRow(C1.Data.C1DataRow row) {
            // This type has the same name as the Diet_facts athlete wrapper but lives in a
            // separate namespace and wraps rows of the Sport_Supl dataset only.
            this._c1DataRow = row;
        }
        
        /// <summary>Get a type-safe data row instance from a given C1DataRow.</summary>
        /// <remarks>If the passed C1DataRow does not represent a Research_Ath_info record, <b>null</b> will be returned.</remarks>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
            // The dataset name in this check is Sport_Supl, so athlete rows from the Diet_facts
            // dataset are rejected and null is returned.
            return (row == null || !row.CheckFullRowsetName("ds_research_Sport_Supl", "Research_Ath_info") ? null : new Research_Ath_infoRow(row));
        }
        
        /// <summary>Get the associated C1DataRow instance.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>Get the view name for the Research_Ath_info rowset.</summary>
        public static string TableViewName {
            get {
                return "Research_Ath_info";
            }
        }
        
        /// <summary>Get or set a value for the AthleteKey field.</summary>
        /// <devdoc>Field {AthleteKey(int key)}</devdoc>
        public int AthleteKey {
            get {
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
        
        /// <summary>Get or set a value for the AthleteName field.</summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>Check whether the value for <see cref="AthleteName">AthleteName</see> column is <b>null</b>.</summary>
        public bool IsAthleteNameNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>Set the value of the AthleteName column to <b>null</b>.</summary>
        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>Get the name of the corresponding Dataset Field for the <see cref="AthleteName">AthleteName</see> column.</summary>
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        #region Relations

        /// <summary>Get Research_data_supplement rows related to this record by the Research_Ath_info - Research_data_supplement relation.</summary>
        public Research_data_supplementRow[] GetResearch_data_supplementRows() {
            // Returns an empty array, not null, when the athlete has no supplement rows under this
            // relation.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_supplement");
            int count = rows.Length;
            Research_data_supplementRow[] typedRows = new Research_data_supplementRow[checked((uint)count)];
            // Children are wrapped without the Obj rowset check, relying on the relation to yield
            // only supplement rows.
            for (int i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new Research_data_supplementRow(rows[i]);
            }
            return typedRows;
        }
        
        /// <summary>Get the name of the row relation Research_Ath_info - Research_data_supplement.</summary>
        public static string RelationNameResearch_Ath_info___Research_data_supplement {
            get {
                return "Research_Ath_info - Research_data_supplement";
            }
        }

        /// <summary>Get Research_data_Sport rows related to this record by the Research_Ath_info - Research_data_Sport relation.</summary>
        public Research_data_SportRow[] GetResearch_data_SportRows() {
            // Uses a separate relation from the supplement children; the sport rows are fetched
            // and wrapped the same way.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
            int count = rows.Length;
            // The checked conversion throws OverflowException on a negative count rather than
            // allocating a wrong-sized array.
            Research_data_SportRow[] typedRows = new Research_data_SportRow[checked((uint)count)];
            for (int i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new Research_data_SportRow(rows[i]);
            }
            return typedRows;
        }
        
        /// <summary>Get the name of the row relation Research_Ath_info - Research_data_Sport.</summary>
        public static string RelationNameResearch_Ath_info___Research_data_Sport {
            get {
                return "Research_Ath_info - Research_data_Sport";
            }
        }
        #endregion
    }
}
