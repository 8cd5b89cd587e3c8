using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in AthleteSportPlans
    public class AthleteSportPlansRow
    {
        private C1DataRow _c1DataRow;

        internal AthleteSportPlansRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static AthleteSportPlansRow Obj(C1DataRow objC1DataRow)
        {
            // Returns null instead of throwing when the row is missing or belongs to a different
            // rowset, so callers must check the result.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "AthleteSportPlans"))
                return null;

            return new AthleteSportPlansRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "AthleteSportPlans"; } }

		// the AthleteSportPlanKey field
		public int AthleteSportPlanKey { 
			// Field positions are fixed ordinals; reordering the table's columns silently remaps
			// every accessor in this class.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in AthleteSportPlanKey
		public bool IsAthleteSportPlanKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the AthleteSportPlanKey field to be null
		public void SetAthleteSportPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the AthleteSportPlanKey field 
		public static string FieldNameAthleteSportPlanKey { get { return "AthleteSportPlanKey"; } } 

		// the AthleteKey field
		public int AthleteKey { 
			// Reading a null field through GetFieldValueNotNull does not yield zero, so test
			// IsAthleteKeyNull first when the column may be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in AthleteKey
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the AthleteKey field to be null
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the AthleteKey field 
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } } 

		// the SportPlanKey field
		public int SportPlanKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in SportPlanKey
		public bool IsSportPlanKeyNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the SportPlanKey field to be null
		public void SetSportPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the SportPlanKey field 
		public static string FieldNameSportPlanKey { get { return "SportPlanKey"; } } 

		// the ActiveFlag field
		public bool ActiveFlag { 
			// The cast requires the stored value to be a bool; a different column type at ordinal
			// 3 fails at run time.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3);} 
			set { _c1DataRow.SetFieldValue(3, value); } 
		}
		// Test for null value in ActiveFlag
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(3);} 
		// Set the ActiveFlag field to be null
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

		// the column name for the ActiveFlag field 
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } } 

		// Get the parent row in the "SportPlans - AthleteSportPlans" relation
        public SportPlansRow GetSportPlansRow() 
        {
            // The relation name must match the data set's relation text exactly, including the
            // spaces around the dash.
            C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("SportPlans - AthleteSportPlans");
            // A row with no matching parent gives null rather than an empty wrapper.
            return (aRow==null) ? null : new SportPlansRow(aRow);
        }
    }
}
