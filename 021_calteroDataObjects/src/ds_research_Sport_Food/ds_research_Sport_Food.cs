/*
 * Wraps rows of three tables of the ds_research_Sport_Food dataset in typed classes:
 * Research_data_Sport, Research_Ath_info and Research_data_MealFacts. Each class reads and writes
 * columns by fixed position on an underlying C1DataRow. A wrapper keeps only a reference to that
 * row, so every setter writes straight into it and two wrappers over the same row see each other's
 * changes. Research_Ath_infoRow is the parent side of two named relations and returns arrays of
 * sport and meal-fact child rows; each child class walks back to its parent through the same
 * relation name. Code outside the assembly gets a wrapper through the static Obj factory, which
 * checks the row first.
 */
#pragma warning disable 1591

namespace caltero.DataObjects.ds_research_Sport_Food {
    
    
	/// <summary>
	///Represents a strong-typed row of DataTable 'Research_data_Sport'.
	///</summary>
	public class Research_data_SportRow {
        
        /// <summary>
        /// The only state of the wrapper, set once by the constructor; every property and method
        /// reads or writes through this row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Internal, so code outside the assembly has to go through Obj; the relation methods in
        /// this file call the constructor directly and so skip the check that Obj makes.
        /// </summary>
        internal Research_data_SportRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}
        
        /// <summary>
        /// Returns null either for a null row or when CheckFullRowsetName returns false for dataset
        /// ds_research_Sport_Food and table Research_data_Sport. A caller can then test the result
        /// for null instead of getting a wrapper whose column indexes point at the wrong table.
        /// </summary>
        public static Research_data_SportRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("ds_research_Sport_Food", "Research_data_Sport") == false))) {
				return null;
			}
			else {
				return new Research_data_SportRow(row);
			}
		}
        
        /// <summary>
        /// Returns internal C1.DataRow.
        /// </summary>
		public C1.Data.C1DataRow Row {
            // Hands out the wrapped row itself, the same object this wrapper writes to, so changes
            // made through it show in this wrapper's properties and the reverse.
            get {
				return this._c1DataRow;
			}
		}
        
        /// <summary>
        /// Returns the name of strong-typed C1DataView for this table.
        /// </summary>
		public static string TableViewName {
            // Same literal as the table name passed to CheckFullRowsetName in Obj; both have to
            // change together if the table is renamed.
            get {
				return "Research_data_Sport";
			}
		}
        
        /// <summary>
        /// Reads column 0 by position, so the indexes of all properties have to follow the column
        /// order of the table; a moved column without renumbering makes a getter read its
        /// neighbour. The result is unboxed to int, which throws if the object handed back is null
        /// or a boxed type other than int, so test IsAthleteKeyNull first where the column may be
        /// empty.
        /// </summary>
        public int AthleteKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				// An int cannot be null, so clearing this column goes through SetAthleteKeyNull
				// and not through this setter.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
        
        public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
        
        public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
        
        /// <summary>
        /// The column name as text, for code that addresses the column by name; here it equals the
        /// property name, unlike the columns further down whose names contain spaces.
        /// </summary>
        public static string FieldNameAthleteKey {
            get {
				return "AthleteKey";
			}
		}
        
        /// <summary>
        /// Column 1; the same null test and unboxing rule as for AthleteKey hold for this and each
        /// value-typed getter below.
        /// </summary>
        public int SportEventKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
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
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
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
        /// A string is a reference type, so a null result passes this cast unchanged; only an
        /// object of another type makes it throw InvalidCastException.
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
        
        public string SportDesc {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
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
				return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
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
        
        public int Distance {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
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
				return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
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
				return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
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
        /// The cast is an unboxing to float, which needs a boxed float exactly: a column holding a
        /// double or decimal makes this getter throw rather than convert, so the property type has
        /// to stay in step with the column type.
        /// </summary>
        public float Speed_per_second {
            get {
				return ((float)(this._c1DataRow.GetFieldValueNotNull(9)));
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
        /// Differs from the property name because the column name contains spaces; code that looks
        /// this column up by name must use this literal, not the identifier Speed_per_second.
        /// </summary>
        public static string FieldNameSpeed_per_second {
            get {
				return "Speed per second";
			}
		}
        
        public float Total_Time_Sec {
            get {
				return ((float)(this._c1DataRow.GetFieldValueNotNull(10)));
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
        /// Column 11, unboxed to DateTime; since a DateTime cannot be null, an empty date can only
        /// be detected through IsDate_FromNull.
        /// </summary>
        public System.DateTime Date_From {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(11)));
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
        
        /// <summary>
        /// Again the column name holds a space, unlike the identifier Date_From.
        /// </summary>
        public static string FieldNameDate_From {
            get {
				return "Date From";
			}
		}
        
        public System.DateTime Date_To {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(12)));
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
        /// Looks up the parent through a relation literal that is repeated in
        /// Research_Ath_infoRow.RelationNameResearch_Ath_info___Research_data_Sport, so a renamed
        /// relation has to be changed in both places. A null from GetParentRow comes back as null
        /// instead of a wrapper; otherwise each call builds a new wrapper over the parent row.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			if ((row == null)) {
				return null;
			}
			else {
				return new Research_Ath_infoRow(row);
			}
		}
	}
	
	/// <summary>
	///Represents a strong-typed row of DataTable 'Research_Ath_info'.
	///</summary>
	public class Research_Ath_infoRow {
        
        /// <summary>
        /// Same role as in Research_data_SportRow: the wrapped row, set once and shared with any
        /// other wrapper created over it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Research_Ath_infoRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}
        
        /// <summary>
        /// Returns null for a null row or when CheckFullRowsetName returns false for dataset
        /// ds_research_Sport_Food and table Research_Ath_info.
        /// </summary>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("ds_research_Sport_Food", "Research_Ath_info") == false))) {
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
        /// AthleteName is column 1 here but column 3 in Research_data_Sport and
        /// Research_data_MealFacts; indexes are per table, so an index taken from one table's class
        /// cannot be used on another table's row.
        /// </summary>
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
        /// Collects this athlete's children through the sport relation and wraps each one, keeping
        /// the order GetChildRows returns. The count is an array length, so it is never negative
        /// and the checked conversion to uint cannot overflow. With no child rows the result is an
        /// empty array, not null, and each call builds new wrappers over the same underlying rows.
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
        
        /// <summary>
        /// Must equal the literal passed to GetChildRows above and to GetParentRow in
        /// Research_data_SportRow; all three name the same relation.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_Sport {
            get {
				return "Research_Ath_info - Research_data_Sport";
			}
		}
        
        /// <summary>
        /// Works like GetResearch_data_SportRows but over the meal-fact relation, so an athlete
        /// with sport rows and no meal facts gets an empty array here.
        /// </summary>
        public Research_data_MealFactsRow[] GetResearch_data_MealFactsRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealFacts");
			int length = rows.Length;
			Research_data_MealFactsRow[] outRows = new Research_data_MealFactsRow[checked((uint)length)];
			for(int index=0; (index < length); index = (index + 1)) {
				outRows[index] = new Research_data_MealFactsRow(rows[index]);
			}
			return outRows;
		}
        
        public static string RelationNameResearch_Ath_info___Research_data_MealFacts {
            get {
				return "Research_Ath_info - Research_data_MealFacts";
			}
		}
	}
	
	/// <summary>
	///Represents a strong-typed row of DataTable 'Research_data_MealFacts'.
	///</summary>
	public class Research_data_MealFactsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal Research_data_MealFactsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}
        
        /// <summary>
        /// Returns null for a null row or when CheckFullRowsetName returns false for dataset
        /// ds_research_Sport_Food and table Research_data_MealFacts, so a Research_data_Sport row
        /// passed here yields null even though both tables hold AthleteKey at column 0.
        /// </summary>
        public static Research_data_MealFactsRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("ds_research_Sport_Food", "Research_data_MealFacts") == false))) {
				return null;
			}
			else {
				return new Research_data_MealFactsRow(row);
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
				return "Research_data_MealFacts";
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
        
        public int MealEventKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
        
        public bool IsMealEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
        
        public void SetMealEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
        
        public static string FieldNameMealEventKey {
            get {
				return "MealEventKey";
			}
		}
        
        public int FactKey {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
        
        public bool IsFactKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
        
        public void SetFactKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
        
        public static string FieldNameFactKey {
            get {
				return "FactKey";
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
        
        public string MealPlanName {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
        
        public bool IsMealPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
        
        public void SetMealPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
        
        public static string FieldNameMealPlanName {
            get {
				return "MealPlanName";
			}
		}
        
        public System.DateTime Date_From {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
        
        public bool IsDate_FromNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
        
        public void SetDate_FromNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
        
        public static string FieldNameDate_From {
            get {
				return "Date From";
			}
		}
        
        public System.DateTime Date_To {
            get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
        
        public bool IsDate_ToNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
        
        public void SetDate_ToNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
        
        public static string FieldNameDate_To {
            get {
				return "Date To";
			}
		}
        
        public int DisplaySeq {
            get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				this._c1DataRow.SetFieldValue(7, value);
			}
		}
        
        public bool IsDisplaySeqNull() {
			return this._c1DataRow.IsFieldValueNull(7);
		}
        
        public void SetDisplaySeqNull() {
			this._c1DataRow.SetFieldValueNull(7);
		}
        
        public static string FieldNameDisplaySeq {
            get {
				return "DisplaySeq";
			}
		}
        
        public string FactDesc {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
			}
			set {
				this._c1DataRow.SetFieldValue(8, value);
			}
		}
        
        public bool IsFactDescNull() {
			return this._c1DataRow.IsFieldValueNull(8);
		}
        
        public void SetFactDescNull() {
			this._c1DataRow.SetFieldValueNull(8);
		}
        
        public static string FieldNameFactDesc {
            get {
				return "FactDesc";
			}
		}
        
        public string FactUOMDesc {
            get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
			}
			set {
				this._c1DataRow.SetFieldValue(9, value);
			}
		}
        
        public bool IsFactUOMDescNull() {
			return this._c1DataRow.IsFieldValueNull(9);
		}
        
        public void SetFactUOMDescNull() {
			this._c1DataRow.SetFieldValueNull(9);
		}
        
        public static string FieldNameFactUOMDesc {
            get {
				return "FactUOMDesc";
			}
		}
        
        /// <summary>
        /// Unboxes to double, while Speed_per_second in Research_data_SportRow expects float; each
        /// getter needs the exact boxed type of its column, and a mismatch makes the read throw.
        /// </summary>
        public double SumFactValue {
            get {
				return ((double)(this._c1DataRow.GetFieldValueNotNull(10)));
			}
			set {
				this._c1DataRow.SetFieldValue(10, value);
			}
		}
        
        public bool IsSumFactValueNull() {
			return this._c1DataRow.IsFieldValueNull(10);
		}
        
        public void SetSumFactValueNull() {
			this._c1DataRow.SetFieldValueNull(10);
		}
        
        public static string FieldNameSumFactValue {
            get {
				return "SumFactValue";
			}
		}
        
        public double SumDailyPercent {
            get {
				return ((double)(this._c1DataRow.GetFieldValueNotNull(11)));
			}
			set {
				this._c1DataRow.SetFieldValue(11, value);
			}
		}
        
        public bool IsSumDailyPercentNull() {
			return this._c1DataRow.IsFieldValueNull(11);
		}
        
        public void SetSumDailyPercentNull() {
			this._c1DataRow.SetFieldValueNull(11);
		}
        
        public static string FieldNameSumDailyPercent {
            get {
				return "SumDailyPercent";
			}
		}
        
        /// <summary>
        /// Walks the meal-fact relation back to its athlete; the literal must match
        /// RelationNameResearch_Ath_info___Research_data_MealFacts, and a missing parent is
        /// returned as null.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealFacts");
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
