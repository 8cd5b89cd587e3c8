/*
 * Defines three typed wrappers over C1.Data.C1DataRow for the ds_research_Sport_Recup dataset.
 * Research_Ath_infoRow is the parent, and Research_data_SportRow and Research_data_recupRow are
 * its children. Each wrapper's Obj returns null unless the row's full rowset name matches this
 * dataset and that wrapper's own table view. Each column is read or written by a fixed ordinal
 * through a typed cast, a null test, a null setter and a static name string. Navigation runs both
 * ways through two named relations: the parent's Get...Rows methods build child wrappers, and each
 * child's GetResearch_Ath_infoRow builds the parent wrapper. The relation strings are passed by
 * name to GetParentRow and GetChildRows, so each must be spelled the same at both ends.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_Sport_Recup {
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class Research_data_SportRow {
        
        /// <summary>
        /// The wrapped row is the only state and is never reassigned after construction. All
        /// accessors read and write it directly.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Called by Obj after its check and by Research_Ath_infoRow.GetResearch_data_SportRows,
        /// which does no check. Any caller here is trusted to pass a Research_data_Sport row.
        /// </summary>
        internal Research_data_SportRow(C1.Data.C1DataRow dr) {
            this._c1DataRow = dr;
        }
        
        public static Research_data_SportRow Obj(C1.Data.C1DataRow dr) {
            // A null row or a row whose full rowset name is not ds_research_Sport_Recup /
            // Research_data_Sport gives null. Because of the short-circuit, the name check never
            // runs on null. A same-named view from ds_research_Sport_Read is rejected.
            if ((((dr == null) 
                        || (dr.CheckFullRowsetName("ds_research_Sport_Recup", "Research_data_Sport") == false)))) {
                return null;
            }
            else {
                return new Research_data_SportRow(dr);
            }
        }
        
        /// <summary>
        /// Gives the raw row for work that has no typed member here.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Must stay equal to the view name that Obj checks.
        /// </summary>
        public static string TableViewName {
            get {
                return "Research_data_Sport";
            }
        }
        
        /// <summary>
        /// Column 0. The (int) unbox requires a boxed int exactly; a boxed long throws
        /// InvalidCastException. IsAthleteKeyNull lets a caller test the field before reading.
        /// </summary>
        public int AthleteKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(0));
		    }
		    set {
			     // Writes by ordinal, so the positions in this class must follow the view's column
			     // order.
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
        
        public int SportEventKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(1));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(1, value);
		    }
	    }
	    
	    public bool IsSportEventKeyNull() {
		    return this._c1DataRow.IsFieldValueNull(1);
	    }
	    
	    public void SetSportEventKeyNull() {
		    this._c1DataRow.SetFieldValueNull(1);
	    }
	    
	    public static string FieldNameSportEventKey {
            get {
                return "SportEventKey";
            }
        }
        
        /// <summary>
        /// Column 2, the third of the three int keys at ordinals 0 to 2.
        /// </summary>
        public int SportEventResultKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(2));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(2, value);
		    }
	    }
	    
	    public bool IsSportEventResultKeyNull() {
		    return this._c1DataRow.IsFieldValueNull(2);
	    }
	    
	    public void SetSportEventResultKeyNull() {
		    this._c1DataRow.SetFieldValueNull(2);
	    }
	    
	    public static string FieldNameSportEventResultKey {
            get {
                return "SportEventResultKey";
            }
        }
        
        /// <summary>
        /// AthleteName is at ordinal 3 in this view but at 1 in Research_Ath_infoRow and at 2 in
        /// Research_data_recupRow. Ordinals are local to each view and cannot be copied between
        /// classes.
        /// </summary>
        public string AthleteName {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(3));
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
        
        public string SportDesc {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(4));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(4, value);
		    }
	    }
	    
	    public bool IsSportDescNull() {
		    return this._c1DataRow.IsFieldValueNull(4);
	    }
	    
	    public void SetSportDescNull() {
		    this._c1DataRow.SetFieldValueNull(4);
	    }
	    
	    public static string FieldNameSportDesc {
            get {
                return "SportDesc";
            }
        }
        
        public string TrainingUnitName {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(5));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(5, value);
		    }
	    }
	    
	    public bool IsTrainingUnitNameNull() {
		    return this._c1DataRow.IsFieldValueNull(5);
	    }
	    
	    public void SetTrainingUnitNameNull() {
		    this._c1DataRow.SetFieldValueNull(5);
	    }
	    
	    public static string FieldNameTrainingUnitName {
            get {
                return "TrainingUnitName";
            }
        }
        
        /// <summary>
        /// Column 6 is stored as int; the unit text is held separately at ordinal 7.
        /// </summary>
        public int Distance {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(6));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(6, value);
		    }
	    }
	    
	    public bool IsDistanceNull() {
		    return this._c1DataRow.IsFieldValueNull(6);
	    }
	    
	    public void SetDistanceNull() {
		    this._c1DataRow.SetFieldValueNull(6);
	    }
	    
	    public static string FieldNameDistance {
            get {
                return "Distance";
            }
        }
        
        public string UOMDesc {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(7));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(7, value);
		    }
	    }
	    
	    public bool IsUOMDescNull() {
		    return this._c1DataRow.IsFieldValueNull(7);
	    }
	    
	    public void SetUOMDescNull() {
		    this._c1DataRow.SetFieldValueNull(7);
	    }
	    
	    public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        
        public int Placement {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(8));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(8, value);
		    }
	    }
	    
	    public bool IsPlacementNull() {
		    return this._c1DataRow.IsFieldValueNull(8);
	    }
	    
	    public void SetPlacementNull() {
		    this._c1DataRow.SetFieldValueNull(8);
	    }
	    
	    public static string FieldNamePlacement {
            get {
                return "Placement";
            }
        }
        
        /// <summary>
        /// Column 9 is unboxed as Single, so a boxed double in the row throws InvalidCastException
        /// rather than narrowing.
        /// </summary>
        public float Speed_per_second {
		    get {
			    return (float)(this._c1DataRow.GetFieldValueNotNull(9));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(9, value);
		    }
	    }
	    
	    public bool IsSpeed_per_secondNull() {
		    return this._c1DataRow.IsFieldValueNull(9);
	    }
	    
	    public void SetSpeed_per_secondNull() {
		    this._c1DataRow.SetFieldValueNull(9);
	    }
	    
	    /// <summary>
	    /// Uses spaces where the property name has underscores. Use this string, not the property
	    /// name, when addressing the column by name.
	    /// </summary>
	    public static string FieldNameSpeed_per_second {
            get {
                return "Speed per second";
            }
        }
        
        public float Total_Time_Sec {
		    get {
			    return (float)(this._c1DataRow.GetFieldValueNotNull(10));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(10, value);
		    }
	    }
	    
	    public bool IsTotal_Time_SecNull() {
		    return this._c1DataRow.IsFieldValueNull(10);
	    }
	    
	    public void SetTotal_Time_SecNull() {
		    this._c1DataRow.SetFieldValueNull(10);
	    }
	    
	    public static string FieldNameTotal_Time_Sec {
            get {
                return "Total Time Sec";
            }
        }
        
        /// <summary>
        /// Column 11, unboxed to System.DateTime; the stored value must be a boxed DateTime.
        /// </summary>
        public System.DateTime Date_From {
		    get {
			    return (System.DateTime)(this._c1DataRow.GetFieldValueNotNull(11));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(11, value);
		    }
	    }
	    
	    public bool IsDate_FromNull() {
		    return this._c1DataRow.IsFieldValueNull(11);
	    }
	    
	    public void SetDate_FromNull() {
		    this._c1DataRow.SetFieldValueNull(11);
	    }
	    
	    public static string FieldNameDate_From {
            get {
                return "Date From";
            }
        }
        
        /// <summary>
        /// Column 12 is the highest ordinal this view uses.
        /// </summary>
        public System.DateTime Date_To {
		    get {
			    return (System.DateTime)(this._c1DataRow.GetFieldValueNotNull(12));
		    }
		    set {
			     this._c1DataRow.SetFieldValue(12, value);
		    }
	    }
	    
	    public bool IsDate_ToNull() {
		    return this._c1DataRow.IsFieldValueNull(12);
	    }
	    
	    public void SetDate_ToNull() {
		    this._c1DataRow.SetFieldValueNull(12);
	    }
	    
	    public static string FieldNameDate_To {
            get {
                return "Date To";
            }
        }



        /// <summary>
        /// Climbs from this sport row to its athlete parent. The result skips Obj's rowset check,
        /// and a missing parent yields null.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			// Must match RelationNameResearch_Ath_info___Research_data_Sport on the parent class,
			// including the spaces around the hyphen.
			C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			if ((dr == null)) {
				return null;
			}
			else {
				return new Research_Ath_infoRow(dr);
			}
		}
    }
}

namespace caltero.DataObjects.ds_research_Sport_Recup {
	/// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
	public class Research_Ath_infoRow {

        /// <summary>
        /// Holds the wrapped parent row; like the child wrappers, it keeps no other state.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Used by Obj and by both children's GetResearch_Ath_infoRow, which make no rowset check.
        /// </summary>
        internal Research_Ath_infoRow(C1.Data.C1DataRow dr) {
            this._c1DataRow = dr;
        }
        
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow dr) {
            // Accepts only rows of this dataset's Research_Ath_info view; a null row or any other
            // view gives null.
            if ((((dr == null) 
                        || (dr.CheckFullRowsetName("ds_research_Sport_Recup", "Research_Ath_info") == false)))) {
                return null;
            }
            else {
                return new Research_Ath_infoRow(dr);
            }
        }
        
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Must stay equal to the view name checked in Obj.
        /// </summary>
        public static string TableViewName {
            get {
                return "Research_Ath_info";
            }
        }
        
        /// <summary>
        /// Column 0, unboxed as int. It is the first column of all three views in this dataset.
        /// </summary>
        public int AthleteKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(0));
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
        /// Column 1 here, unboxed as string. A non-string value in the field throws
        /// InvalidCastException.
        /// </summary>
        public string AthleteName {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(1));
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
        
        /// <summary>
        /// Collects every child sport row of this athlete through the relation and wraps each one
        /// in the same order. For example, three child rows give an array of three wrappers whose
        /// index 0 wraps the first row returned; no child rows give an empty array, not null.
        /// </summary>
        public Research_data_SportRow[] GetResearch_data_SportRows() {
			C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
			int rsCount = drs.Length;
			// The result array is sized from the child count, so every slot is filled by the loop.
			Research_data_SportRow[] rs = new Research_data_SportRow[rsCount];
			for (int rsIndex = 0; (rsIndex < rsCount); rsIndex = (rsIndex + 1)) {
				// Uses the internal constructor, so the child rows are not passed back through
				// Obj's rowset check.
				rs[rsIndex] = new Research_data_SportRow(drs[rsIndex]);
			}
			return rs;
		}
        
        /// <summary>
        /// Relation name shared with Research_data_SportRow.GetResearch_Ath_infoRow. The property
        /// name replaces the " - " separator with three underscores.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_Sport {
			get {
				return "Research_Ath_info - Research_data_Sport";
			}
		}
		
		/// <summary>
		/// Works like GetResearch_data_SportRows, but over the recovery relation: one wrapper per
		/// child row in returned order, and an empty array when there are none.
		/// </summary>
		public Research_data_recupRow[] GetResearch_data_recupRows() {
			C1.Data.C1DataRow[] drs = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_recup");
			int rsCount = drs.Length;
			Research_data_recupRow[] rs = new Research_data_recupRow[rsCount];
			for (int rsIndex = 0; (rsIndex < rsCount); rsIndex = (rsIndex + 1)) {
				rs[rsIndex] = new Research_data_recupRow(drs[rsIndex]);
			}
			return rs;
		}
		
		/// <summary>
		/// Relation name shared with Research_data_recupRow.GetResearch_Ath_infoRow.
		/// </summary>
		public static string RelationNameResearch_Ath_info___Research_data_recup {
			get {
				return "Research_Ath_info - Research_data_recup";
			}
		}
	}
}

namespace caltero.DataObjects.ds_research_Sport_Recup {
	/// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
	public class Research_data_recupRow {

        /// <summary>
        /// The wrapped recovery row, set once and used by every accessor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Reached from Obj after its check, or from the parent's GetResearch_data_recupRows
        /// without one.
        /// </summary>
        internal Research_data_recupRow(C1.Data.C1DataRow dr) {
            this._c1DataRow = dr;
        }
        
        public static Research_data_recupRow Obj(C1.Data.C1DataRow dr) {
            // Only ds_research_Sport_Recup / Research_data_recup rows pass; null or any other view
            // returns null.
            if ((((dr == null) 
                        || (dr.CheckFullRowsetName("ds_research_Sport_Recup", "Research_data_recup") == false)))) {
                return null;
            }
            else {
                return new Research_data_recupRow(dr);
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
        /// Column 0, unboxed as int; the same exact-type rule as the other int keys applies.
        /// </summary>
        public int AthleteKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(0));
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
        /// Column 1 holds this view's second int key, in the slot the sport view uses for
        /// SportEventKey.
        /// </summary>
        public int RecupEventKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(1));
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
        /// Column 2 in this view, unboxed as string.
        /// </summary>
        public string AthleteName {
		    get {
			    return (string)(this._c1DataRow.GetFieldValueNotNull(2));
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
        /// The dates sit at ordinals 3 and 4 here, not 11 and 12 as in the sport view.
        /// </summary>
        public System.DateTime Date_From {
		    get {
			    return (System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3));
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
	    
	    public static string FieldNameDate_From {
            get {
                return "Date From";
            }
        }
        
        public System.DateTime Date_To {
		    get {
			    return (System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4));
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
        /// Column 5 is unboxed as double, unlike the float columns of the sport view. A boxed
        /// Single stored here throws InvalidCastException.
        /// </summary>
        public double Avg_score {
		    get {
			    return (double)(this._c1DataRow.GetFieldValueNotNull(5));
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
	    /// The name keeps its underscore, unlike the spaced date names, so it matches the property
	    /// name.
	    /// </summary>
	    public static string FieldNameAvg_score {
            get {
                return "Avg_score";
            }
        }
        
        /// <summary>
        /// Climbs from this recovery row to its athlete parent through the recovery relation. A
        /// missing parent returns null, and the wrapper skips Obj's check.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			// Must match RelationNameResearch_Ath_info___Research_data_recup on the parent
			// exactly.
			C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_recup");
			if ((dr == null)) {
				return null;
			}
			else {
				return new Research_Ath_infoRow(dr);
			}
		}
	}
}
#pragma warning restore 1591
