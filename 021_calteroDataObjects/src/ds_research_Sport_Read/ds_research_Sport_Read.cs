/*
 * Wraps rows of the ds_research_Sport_Read dataset in typed classes that read columns by position
 * on a shared C1DataRow. Research_Ath_infoRow stands for an athlete and Research_data_ReadingsRow
 * for a reading linked to that athlete. The athlete class returns its sport and reading children
 * through two named relations, and a reading row finds its athlete through the reading relation.
 * These types live in their own namespace, so they are distinct from the classes of the same name
 * for ds_research_Sport_Food, and Obj checks this dataset's name rather than that one.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_Sport_Read {
    
    
	/// <summary>
	///Represents a strong-typed row of DataTable 'Research_Ath_info'.
	///</summary>
	public class Research_Ath_infoRow {
        
        /// <summary>
        /// The only state of the wrapper; properties read and write through it, so a change made
        /// here shows in any other wrapper over the same row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Called directly by the relation methods below, which therefore skip the check done in
        /// Obj.
        /// </summary>
        internal Research_Ath_infoRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}
        
        /// <summary>
        /// Returns null for a null row or when CheckFullRowsetName returns false for dataset
        /// ds_research_Sport_Read and table Research_Ath_info. A Research_Ath_infoRow from the
        /// ds_research_Sport_Food namespace cannot be used in place of this one, since the two are
        /// separate types despite the shared name.
        /// </summary>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("ds_research_Sport_Read", "Research_Ath_info") == false))) {
				return null;
			}
			else {
				return new Research_Ath_infoRow(row);
			}
		}
        
        /// <summary>
        /// Returns internal C1.DataRow.
        /// </summary>
		public C1.Data.C1DataRow Row {
            get {
				return this._c1DataRow;
			}
		}
        
        /// <summary>
        /// Returns the name of strong-typed C1DataView for this table.
        /// </summary>
		public static string TableViewName {
            get {
				return "Research_Ath_info";
			}
		}
        
        /// <summary>
        /// Column 0, unboxed to int: a null or non-int object makes the getter throw, so check
        /// IsAthleteKeyNull where the key may be empty.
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
        
        public string AthleteName {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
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
        /// Wraps each row returned for the sport relation in a new object, in the order
        /// GetChildRows gives. No child rows yields an empty array, and the checked uint conversion
        /// works on an array length, so it never overflows.
        /// </summary>
        public Research_data_SportRow[] GetResearch_data_SportRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
			int length = rows.Length;
			Research_data_SportRow[] outRows = new Research_data_SportRow[checked((uint)length)];
			for(int index=0; (index < length); index = (index + 1)) {
				outRows[index] = new Research_data_SportRow(rows[index]);
			}
			return outRows;
		}
        
        public static string RelationNameResearch_Ath_info___Research_data_Sport {
            get {
				return "Research_Ath_info - Research_data_Sport";
			}
		}
        
        /// <summary>
        /// Same pattern over the readings relation; the literal must match
        /// RelationNameResearch_Ath_info___Research_data_Readings and the name passed to
        /// GetParentRow in Research_data_ReadingsRow.
        /// </summary>
        public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
			int length = rows.Length;
			Research_data_ReadingsRow[] outRows = new Research_data_ReadingsRow[checked((uint)length)];
			for(int index=0; (index < length); index = (index + 1)) {
				outRows[index] = new Research_data_ReadingsRow(rows[index]);
			}
			return outRows;
		}
        
        public static string RelationNameResearch_Ath_info___Research_data_Readings {
            get {
				return "Research_Ath_info - Research_data_Readings";
			}
		}
	}
	
	/// <summary>
	///Represents a strong-typed row of DataTable 'Research_data_Readings'.
	///</summary>
	public class Research_data_ReadingsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Research_data_ReadingsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}
        
        /// <summary>
        /// Returns null for a null row or when CheckFullRowsetName returns false for dataset
        /// ds_research_Sport_Read and table Research_data_Readings.
        /// </summary>
        public static Research_data_ReadingsRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("ds_research_Sport_Read", "Research_data_Readings") == false))) {
				return null;
			}
			else {
				return new Research_data_ReadingsRow(row);
			}
		}
        
        /// <summary>
        /// Returns internal C1.DataRow.
        /// </summary>
		public C1.Data.C1DataRow Row {
            get {
				return this._c1DataRow;
			}
		}
        
        /// <summary>
        /// Returns the name of strong-typed C1DataView for this table.
        /// </summary>
		public static string TableViewName {
            get {
				return "Research_data_Readings";
			}
		}
        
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
        
        public int ReadingEventKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
        
        public bool IsReadingEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
        
        public void SetReadingEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
        
        public static string FieldNameReadingEventKey {
            get {
				return "ReadingEventKey";
			}
		}
        
        public int ReadingEventTakenKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
        
        public bool IsReadingEventTakenKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
        
        public void SetReadingEventTakenKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
        
        public static string FieldNameReadingEventTakenKey {
            get {
				return "ReadingEventTakenKey";
			}
		}
        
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
        
        public string ReadingPlanName {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
        
        public bool IsReadingPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
        
        public void SetReadingPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
        
        public static string FieldNameReadingPlanName {
            get {
				return "ReadingPlanName";
			}
		}
        
        public string ReadingTimingDesc {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
        
        public bool IsReadingTimingDescNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
        
        public void SetReadingTimingDescNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
        
        public static string FieldNameReadingTimingDesc {
            get {
				return "ReadingTimingDesc";
			}
		}
        
        public string ReadingTypeDesc {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
        
        public bool IsReadingTypeDescNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
        
        public void SetReadingTypeDescNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
        
        public static string FieldNameReadingTypeDesc {
            get {
				return "ReadingTypeDesc";
			}
		}
        
        /// <summary>
        /// The column name contains spaces, unlike this identifier. A DateTime cannot be null, so
        /// an empty date must be found with IsReading_Date_FromNull before reading.
        /// </summary>
        public System.DateTime Reading_Date_From {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				this._c1DataRow.SetFieldValue(7, value);
			}
		}
        
        public bool IsReading_Date_FromNull() {
			return this._c1DataRow.IsFieldValueNull(7);
		}
        
        public void SetReading_Date_FromNull() {
			this._c1DataRow.SetFieldValueNull(7);
		}
        
        public static string FieldNameReading_Date_From {
            get {
				return "Reading Date From";
			}
		}
        
        public System.DateTime Reading_Date_To {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(8)));
			}
			set {
				this._c1DataRow.SetFieldValue(8, value);
			}
		}
        
        public bool IsReading_Date_ToNull() {
			return this._c1DataRow.IsFieldValueNull(8);
		}
        
        public void SetReading_Date_ToNull() {
			this._c1DataRow.SetFieldValueNull(8);
		}
        
        public static string FieldNameReading_Date_To {
            get {
				return "Reading Date To";
			}
		}
        
        /// <summary>
        /// Unboxes to decimal, which throws if the column holds a boxed double or float. The setter
        /// boxes a decimal, so a value written here reads back unchanged through the getter.
        /// </summary>
        public decimal ReadingValue {
            get {
				return ((decimal)(this._c1DataRow.GetFieldValueNotNull(9)));
			}
			set {
				this._c1DataRow.SetFieldValue(9, value);
			}
		}
        
        public bool IsReadingValueNull() {
			return this._c1DataRow.IsFieldValueNull(9);
		}
        
        public void SetReadingValueNull() {
			this._c1DataRow.SetFieldValueNull(9);
		}
        
        public static string FieldNameReadingValue {
            get {
				return "ReadingValue";
			}
		}
        
        /// <summary>
        /// Indexes follow the table's column order, so this key is column 10, after ReadingValue,
        /// while the other keys of this table are columns 0 to 2.
        /// </summary>
        public int ReadingTypeKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(10)));
			}
			set {
				this._c1DataRow.SetFieldValue(10, value);
			}
		}
        
        public bool IsReadingTypeKeyNull() {
			return this._c1DataRow.IsFieldValueNull(10);
		}
        
        public void SetReadingTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(10);
		}
        
        public static string FieldNameReadingTypeKey {
            get {
				return "ReadingTypeKey";
			}
		}
        
        /// <summary>
        /// Follows the readings relation back to the athlete: null when GetParentRow finds no
        /// parent row, otherwise a new wrapper on each call.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
			if ((row == null)) {
				return null;
			}
			else {
				return new Research_Ath_infoRow(row);
			}
		}
	}
}

#pragma warning restore 1591
