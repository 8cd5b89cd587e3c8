/*
 * Wraps one C1.Data.C1DataRow from the Research_data_Sport table view of the
 * ds_research_Sport_Read dataset and gives typed access to its thirteen columns. Obj is the
 * checked way in: it returns null unless the row belongs to that dataset and view, while the
 * internal constructor skips that check. Each column is reached by a fixed ordinal from 0 to 12
 * through four members: a typed property, an Is...Null test, a Set...Null method and a static
 * FieldName string. The wrapper keeps no state of its own, so every read and write goes straight
 * to the wrapped row. GetResearch_Ath_infoRow climbs from this row to its parent through a named
 * relation.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_Sport_Read {
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class Research_data_SportRow {
        
        /// <summary>
        /// The wrapped row is set once in the constructor and is the only state. Every accessor
        /// works on it directly, so two wrappers over the same row see each other's writes.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Makes no null or rowset check. Code in this assembly that calls it must already know the
        /// row comes from Research_data_Sport; outside callers go through Obj.
        /// </summary>
        internal Research_data_SportRow(C1.Data.C1DataRow dr) {
            this._c1DataRow = dr;
        }
        
        public static Research_data_SportRow Obj(C1.Data.C1DataRow dr) {
            // The || short-circuits, so CheckFullRowsetName is never called on a null row. A row
            // from another dataset, such as a Research_data_Sport row of ds_research_Sport_Supl,
            // fails the dataset half of the check and yields null, so callers must test the
            // result.
            if ((((dr == null) 
                        || (dr.CheckFullRowsetName("ds_research_Sport_Read", "Research_data_Sport") == false)))) {
                return null;
            }
            else {
                return new Research_data_SportRow(dr);
            }
        }
        
        /// <summary>
        /// Hands back the wrapped row for operations that have no typed member here.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Must stay equal to the table-view argument that Obj passes to CheckFullRowsetName.
        /// </summary>
        public static string TableViewName {
            get {
                return "Research_data_Sport";
            }
        }
        
        /// <summary>
        /// Column 0. The getter unboxes with an (int) cast, so the stored value must be a boxed
        /// int; a boxed long or short throws InvalidCastException instead of converting.
        /// IsAthleteKeyNull lets a caller test for null before reading.
        /// </summary>
        public int AthleteKey {
		    get {
			    return (int)(this._c1DataRow.GetFieldValueNotNull(0));
		    }
		    set {
			     // The value is boxed and written by ordinal, not by name. If the view's columns
			     // were reordered, this property would silently move to another field.
			     this._c1DataRow.SetFieldValue(0, value);
		    }
	    }
	    
	    /// <summary>
	    /// This test, the null setter below and the property all use ordinal 0, so a change to one
	    /// column's position must be made in all four members.
	    /// </summary>
	    public bool IsAthleteKeyNull() {
		    return this._c1DataRow.IsFieldValueNull(0);
	    }
	    
	    public void SetAthleteKeyNull() {
		    this._c1DataRow.SetFieldValueNull(0);
	    }
	    
	    /// <summary>
	    /// Gives the column name for code that addresses the field by name. The ordinal accessors
	    /// never use it, so nothing checks that it matches position 0.
	    /// </summary>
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
        /// Column 6 is held as int, unlike the float columns at 9 and 10.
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
        /// Column 9. The (float) unbox needs a boxed Single; a boxed double stored in the row
        /// throws InvalidCastException rather than narrowing.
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
	    /// The field name has spaces where the property name has underscores. Code that addresses
	    /// the column by name must use this string, not the property name.
	    /// </summary>
	    public static string FieldNameSpeed_per_second {
            get {
                return "Speed per second";
            }
        }
        
        /// <summary>
        /// Column 10, also unboxed as Single, so the same exact-type rule as Speed_per_second
        /// applies.
        /// </summary>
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
        /// Follows the relation Research_Ath_info - Research_data_Sport from this child row up to
        /// its parent. The result is wrapped through the internal constructor, so Obj's rowset
        /// check is skipped.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1.Data.C1DataRow dr = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			// With no matching parent row the method returns null, not an empty wrapper.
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
