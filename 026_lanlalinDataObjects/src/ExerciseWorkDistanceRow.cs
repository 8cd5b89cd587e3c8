using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in ExerciseWorkDistance
    public class ExerciseWorkDistanceRow
    {
        private C1DataRow _c1DataRow;

        internal ExerciseWorkDistanceRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static ExerciseWorkDistanceRow Obj(C1DataRow objC1DataRow)
        {
            // Null or a row from a different rowset produces null.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "ExerciseWorkDistance"))
                return null;

            return new ExerciseWorkDistanceRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "ExerciseWorkDistance"; } }

		// the WorkDistanceKey field
		public int WorkDistanceKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in WorkDistanceKey
		public bool IsWorkDistanceKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the WorkDistanceKey field to be null
		public void SetWorkDistanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the WorkDistanceKey field 
		public static string FieldNameWorkDistanceKey { get { return "WorkDistanceKey"; } } 

		// the AthleteKey field
		public int AthleteKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in AthleteKey
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the AthleteKey field to be null
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the AthleteKey field 
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } } 

		// the Distance field
		public float Distance { 
			// Distance is read as float; a different stored numeric type makes the cast fail.
			get { return (float)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in Distance
		public bool IsDistanceNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the Distance field to be null
		public void SetDistanceNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the Distance field 
		public static string FieldNameDistance { get { return "Distance"; } } 

		// the EquipmentExerciseKey field
		public int EquipmentExerciseKey { 
			// The column here is spelled EquipmentExerciseKey, while the parent table's key is
			// EquipmentExcerciseKey; keep each spelling as the schema has it.
			get { return (int)_c1DataRow.GetFieldValueNotNull(3);} 
			set { _c1DataRow.SetFieldValue(3, value); } 
		}
		// Test for null value in EquipmentExerciseKey
		public bool IsEquipmentExerciseKeyNull() {return _c1DataRow.IsFieldValueNull(3);} 
		// Set the EquipmentExerciseKey field to be null
		public void SetEquipmentExerciseKeyNull() { _c1DataRow.SetFieldValueNull(3); }

		// the column name for the EquipmentExerciseKey field 
		public static string FieldNameEquipmentExerciseKey { get { return "EquipmentExerciseKey"; } } 

		// Get the parent row in the "EquipmentExcercises - ExerciseWorkDistance" relation
        public EquipmentExcercisesRow GetEquipmentExcercisesRow() 
        {
            // Must match the parent-side relation name in EquipmentExcercisesRow exactly.
            C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("EquipmentExcercises - ExerciseWorkDistance");
            // Null when no parent equipment exercise matches.
            return (aRow==null) ? null : new EquipmentExcercisesRow(aRow);
        }

		// Get the list of child rows in the "ExerciseWorkDistance - WOPlanWorkDistance" relation
        public WOPlanWorkDistanceRow[] GetWOPlanWorkDistanceRows() 
        {
            // The relation text must equal RelationNameExerciseWorkDistance___WOPlanWorkDistance.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("ExerciseWorkDistance - WOPlanWorkDistance");
            int i, cnt = aRows.Length;
            // No child rows yield a zero-length array.
            WOPlanWorkDistanceRow[] rowObjs = new WOPlanWorkDistanceRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new WOPlanWorkDistanceRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameExerciseWorkDistance___WOPlanWorkDistance { get { return "ExerciseWorkDistance - WOPlanWorkDistance"; } }

    }
}
