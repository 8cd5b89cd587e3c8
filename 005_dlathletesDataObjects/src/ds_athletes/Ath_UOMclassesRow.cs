/*
 * Typed wrapper over one ComponentOne C1DataRow of the ds_athletes rowset Ath_UOMclasses. Each
 * property reads or writes a column by its fixed position. The Get...Rows methods walk named
 * relations to child rows and wrap each one in its own typed class. The only state is the wrapped
 * row, so every wrapper built over the same row reads and writes the same values. Obj is the
 * checked entry point for outside callers. The internal constructor is used by sibling row classes
 * that already hold a row from a known relation.
 */
namespace dl_athletes.DataObjects.ds_athletes {
    
    public class Ath_UOMclassesRow {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Ath_UOMclassesRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }
        
        /// <summary>
        /// Returns null rather than throwing when the row is null or belongs to another rowset, so
        /// callers must null-check the result. The internal constructor below skips this check.
        /// </summary>
        public static Ath_UOMclassesRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName(@"ds_athletes", @"Ath_UOMclasses") == false)) {
                return null;
            }
            return new Ath_UOMclassesRow(row);
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableViewName {
            get {
                return "Ath_UOMclasses";
            }
        }
        
        public int UOMClassKey {
            get {
                // Column positions are fixed: index 0 here and 1 for UOMClassDesc must match the
                // column order of the rowset. FieldNameUOMClassKey is never consulted for access.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMClassKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMClassKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        
        public string UOMClassDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsUOMClassDescNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMClassDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMClassDesc {
            get {
                return "UOMClassDesc";
            }
        }
        
        public AthletesRow[] GetAthletesRows() {
            // Same relation name as RelationNameAth_UOMclasses___Athletes and as the parent lookup
            // in AthletesRow.GetAth_UOMclassesRow. Changing it in one place alone breaks the link.
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows(@"Ath_UOMclasses - Athletes");
            int nRows = rowArray.Length;
            // A fresh array is built on each call and is empty when there are no children. For
            // three child rows it holds three new wrappers, in the order GetChildRows returned
            // them.
            AthletesRow[] objArray = new AthletesRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new AthletesRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAth_UOMclasses___Athletes {
            get {
                return "Ath_UOMclasses - Athletes";
            }
        }
        
        public Ath_ReadingPlansRow[] GetAth_ReadingPlansRows() {
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows(@"Ath_UOMclasses - Ath_ReadingPlans");
            int nRows = rowArray.Length;
            Ath_ReadingPlansRow[] objArray = new Ath_ReadingPlansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new Ath_ReadingPlansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAth_UOMclasses___Ath_ReadingPlans {
            get {
                return "Ath_UOMclasses - Ath_ReadingPlans";
            }
        }
        
        public Ath_fitnessplansRow[] GetAth_fitnessplansRows() {
            C1.Data.C1DataRow[] rowArray = this._c1DataRow.GetChildRows(@"Ath_UOMclasses - Ath_fitnessplans");
            int nRows = rowArray.Length;
            Ath_fitnessplansRow[] objArray = new Ath_fitnessplansRow[unchecked((uint)nRows)];
            for (int nRow = 0; (nRow < nRows); nRow = (nRow + 1)) {
                objArray[nRow] = new Ath_fitnessplansRow(rowArray[nRow]);
            }
            return objArray;
        }
        
        public static string RelationNameAth_UOMclasses___Ath_fitnessplans {
            get {
                return "Ath_UOMclasses - Ath_fitnessplans";
            }
        }
    }
}
