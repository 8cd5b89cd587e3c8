using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in MaxloadExercises
    public class MaxloadExercisesRow
    {
        private C1DataRow _c1DataRow;

        internal MaxloadExercisesRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static MaxloadExercisesRow Obj(C1DataRow objC1DataRow)
        {
            // Returns null for a null row or one from another rowset, so check the result.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "MaxloadExercises"))
                return null;

            return new MaxloadExercisesRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "MaxloadExercises"; } }

		// the MaxLoadExerKey field
		public int MaxLoadExerKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in MaxLoadExerKey
		public bool IsMaxLoadExerKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the MaxLoadExerKey field to be null
		public void SetMaxLoadExerKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the MaxLoadExerKey field 
		public static string FieldNameMaxLoadExerKey { get { return "MaxLoadExerKey"; } } 

		// the MaxLoadReadEventKey field
		public int MaxLoadReadEventKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in MaxLoadReadEventKey
		public bool IsMaxLoadReadEventKeyNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the MaxLoadReadEventKey field to be null
		public void SetMaxLoadReadEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the MaxLoadReadEventKey field 
		public static string FieldNameMaxLoadReadEventKey { get { return "MaxLoadReadEventKey"; } } 

		// the ActiveFlag field
		public bool ActiveFlag { 
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in ActiveFlag
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the ActiveFlag field to be null
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the ActiveFlag field 
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } } 

		// the MaxLoad field
		public int MaxLoad { 
			// MaxLoad is an int, so fractional loads cannot be stored through this property.
			get { return (int)_c1DataRow.GetFieldValueNotNull(3);} 
			set { _c1DataRow.SetFieldValue(3, value); } 
		}
		// Test for null value in MaxLoad
		public bool IsMaxLoadNull() {return _c1DataRow.IsFieldValueNull(3);} 
		// Set the MaxLoad field to be null
		public void SetMaxLoadNull() { _c1DataRow.SetFieldValueNull(3); }

		// the column name for the MaxLoad field 
		public static string FieldNameMaxLoad { get { return "MaxLoad"; } } 

		// the WOPlanExerciseKey field
		public int WOPlanExerciseKey { 
			// This column links to the WOPlanExercises parent reached by GetWOPlanExercisesRow.
			get { return (int)_c1DataRow.GetFieldValueNotNull(4);} 
			set { _c1DataRow.SetFieldValue(4, value); } 
		}
		// Test for null value in WOPlanExerciseKey
		public bool IsWOPlanExerciseKeyNull() {return _c1DataRow.IsFieldValueNull(4);} 
		// Set the WOPlanExerciseKey field to be null
		public void SetWOPlanExerciseKeyNull() { _c1DataRow.SetFieldValueNull(4); }

		// the column name for the WOPlanExerciseKey field 
		public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; } } 

		// the Notes field
		public string Notes { 
			// A null Notes value must be tested with IsNotesNull; the getter does not return null
			// for it.
			get { return (string)_c1DataRow.GetFieldValueNotNull(5);} 
			set { _c1DataRow.SetFieldValue(5, value); } 
		}
		// Test for null value in Notes
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(5);} 
		// Set the Notes field to be null
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(5); }

		// the column name for the Notes field 
		public static string FieldNameNotes { get { return "Notes"; } } 

		// Get the list of child rows in the "MaxloadExercises - WOEventExercises" relation
        public WOEventExercisesRow[] GetWOEventExercisesRows() 
        {
            // Relation text must stay identical to
            // RelationNameMaxloadExercises___WOEventExercises.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("MaxloadExercises - WOEventExercises");
            int i, cnt = aRows.Length;
            // An exercise with no event rows gives an empty array, not null.
            WOEventExercisesRow[] rowObjs = new WOEventExercisesRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new WOEventExercisesRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameMaxloadExercises___WOEventExercises { get { return "MaxloadExercises - WOEventExercises"; } }


		// Get the parent row in the "MaxLoadReadEvents - MaxloadExercises" relation
        public MaxLoadReadEventsRow GetMaxLoadReadEventsRow() 
        {
            // The row has two parents; this follows the read-event side and returns null if none
            // matches.
            C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("MaxLoadReadEvents - MaxloadExercises");
            return (aRow==null) ? null : new MaxLoadReadEventsRow(aRow);
        }

		// Get the parent row in the "WOPlanExercises - MaxloadExercises" relation
        public WOPlanExercisesRow GetWOPlanExercisesRow() 
        {
            // The other parent, reached through the workout-plan exercise relation; null if
            // unmatched.
            C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("WOPlanExercises - MaxloadExercises");
            return (aRow==null) ? null : new WOPlanExercisesRow(aRow);
        }
    }
}
