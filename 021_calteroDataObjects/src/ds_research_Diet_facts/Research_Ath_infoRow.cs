using System.Data;
using C1.Data;

namespace caltero.DataObjects.ds_research_Diet_facts {
    /// <summary>Data Row representing a record in Research_Ath_info rowset of the ds_research_Diet_facts Named DataSet.</summary>
    public class Research_Ath_infoRow {
        /// <exclude/>
        private C1.Data.C1DataRow _c1DataRow;
        /// <exclude/>
        internal Research_Ath_infoRow(C1.Data.C1DataRow row) {
            // Wrappers are only created from rows already known to belong to Research_Ath_info;
            // the Obj factory performs that check for external callers.
            this._c1DataRow = row;
        }
        
        /// <summary>Get a type-safe data row instance from a given C1DataRow.</summary>
        /// <remarks>If the passed C1DataRow does not represent a Research_Ath_info record, <b>null</b> will be returned.</remarks>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
            // This class lives in the Diet_facts dataset; a Research_Ath_info row from the
            // Sport_Supl dataset fails this check and yields null.
            return (row == null || !row.CheckFullRowsetName("ds_research_Diet_facts", "Research_Ath_info") ? null : new Research_Ath_infoRow(row));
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

        /// <summary>Get Research_data_MealFacts rows related to this record by the Research_Ath_info - Research_data_MealFacts relation.</summary>
        public Research_data_MealFactsRow[] GetResearch_data_MealFactsRows() {
            // GetChildRows returns the MealFacts rows linked through the named relation; an
            // athlete with none gives an empty array, so the result here is a zero-length array,
            // not null.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealFacts");
            int count = rows.Length;
            // The checked conversion to uint throws OverflowException on a negative count rather
            // than building an invalid array size.
            Research_data_MealFactsRow[] typedRows = new Research_data_MealFactsRow[checked((uint)count)];
            for (int i = 0; (i < count); i = (i + 1)) {
                // Child rows are wrapped directly with the constructor, skipping the rowset-name
                // check in Obj, since the relation already fixes their rowset.
                typedRows[i] = new Research_data_MealFactsRow(rows[i]);
            }
            return typedRows;
        }
        
        /// <summary>Get the name of the row relation Research_Ath_info - Research_data_MealFacts.</summary>
        public static string RelationNameResearch_Ath_info___Research_data_MealFacts {
            get {
                return "Research_Ath_info - Research_data_MealFacts";
            }
        }

        /// <summary>Get Research_data_dietfacts rows related to this record by the Research_Ath_info - Research_data_dietfacts relation.</summary>
        public Research_data_dietfactsRow[] GetResearch_data_dietfactsRows() {
            // Same pattern as the MealFacts children; an athlete with no diet facts yields an
            // empty array.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_dietfacts");
            int count = rows.Length;
            Research_data_dietfactsRow[] typedRows = new Research_data_dietfactsRow[checked((uint)count)];
            // The array size conversion is checked, so a negative count throws rather than
            // producing a bad size.
            for (int i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new Research_data_dietfactsRow(rows[i]);
            }
            return typedRows;
        }
        
        /// <summary>Get the name of the row relation Research_Ath_info - Research_data_dietfacts.</summary>
        public static string RelationNameResearch_Ath_info___Research_data_dietfacts {
            get {
                return "Research_Ath_info - Research_data_dietfacts";
            }
        }
        #endregion
    }
}
