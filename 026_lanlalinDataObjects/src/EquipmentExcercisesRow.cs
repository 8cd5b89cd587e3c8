using C1.Data;

namespace lanlalin.DataObjects
{
    //Represent a row in EquipmentExcercises
    public class EquipmentExcercisesRow
    {
        private C1DataRow _c1DataRow;

        internal EquipmentExcercisesRow(C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }

        public static EquipmentExcercisesRow Obj(C1DataRow objC1DataRow)
        {
            // Returns null for a null row or a row from another rowset.
            if((objC1DataRow == null) || !objC1DataRow.CheckFullRowsetName("", "EquipmentExcercises"))
                return null;

            return new EquipmentExcercisesRow(objC1DataRow);
        }

		// the underlying C1DataRow
        public C1DataRow Row { get { return _c1DataRow; } }

		// the table name in the data set
        public static string TableName { get { return "EquipmentExcercises"; } }

		// the EquipmentExcerciseKey field
		public int EquipmentExcerciseKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0);} 
			set { _c1DataRow.SetFieldValue(0, value); } 
		}
		// Test for null value in EquipmentExcerciseKey
		public bool IsEquipmentExcerciseKeyNull() {return _c1DataRow.IsFieldValueNull(0);} 
		// Set the EquipmentExcerciseKey field to be null
		public void SetEquipmentExcerciseKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		// the column name for the EquipmentExcerciseKey field 
		public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; } } 

		// the EquipmenKey field
		public int EquipmenKey { 
			// The property keeps the column's spelling EquipmenKey; renaming it here alone would
			// break the FieldName lookup.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1);} 
			set { _c1DataRow.SetFieldValue(1, value); } 
		}
		// Test for null value in EquipmenKey
		public bool IsEquipmenKeyNull() {return _c1DataRow.IsFieldValueNull(1);} 
		// Set the EquipmenKey field to be null
		public void SetEquipmenKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		// the column name for the EquipmenKey field 
		public static string FieldNameEquipmenKey { get { return "EquipmenKey"; } } 

		// the ExcerciseKey field
		public int ExcerciseKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2);} 
			set { _c1DataRow.SetFieldValue(2, value); } 
		}
		// Test for null value in ExcerciseKey
		public bool IsExcerciseKeyNull() {return _c1DataRow.IsFieldValueNull(2);} 
		// Set the ExcerciseKey field to be null
		public void SetExcerciseKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		// the column name for the ExcerciseKey field 
		public static string FieldNameExcerciseKey { get { return "ExcerciseKey"; } } 

		// Get the list of child rows in the "EquipmentExcercises - ExerciseWorkDistance" relation
        public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows() 
        {
            // The relation string must match the data set exactly and agree with
            // RelationNameEquipmentExcercises___ExerciseWorkDistance.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("EquipmentExcercises - ExerciseWorkDistance");
            int i, cnt = aRows.Length;
            // A zero child count gives an empty array rather than null.
            ExerciseWorkDistanceRow[] rowObjs = new ExerciseWorkDistanceRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new ExerciseWorkDistanceRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameEquipmentExcercises___ExerciseWorkDistance { get { return "EquipmentExcercises - ExerciseWorkDistance"; } }


		// Get the list of child rows in the "EquipmentExcercises - WOPlanExercises" relation
        public WOPlanExercisesRow[] GetWOPlanExercisesRows() 
        {
            // Keep this text in step with RelationNameEquipmentExcercises___WOPlanExercises below.
            C1.Data.C1DataRow[] aRows = _c1DataRow.GetChildRows("EquipmentExcercises - WOPlanExercises");
            int i, cnt = aRows.Length;
            WOPlanExercisesRow[] rowObjs = new WOPlanExercisesRow[cnt];
            for (i=0; i<cnt; i++) 
            {
                rowObjs[i] = new WOPlanExercisesRow(aRows[i]);
            }

            return rowObjs;
        }
        public static string RelationNameEquipmentExcercises___WOPlanExercises { get { return "EquipmentExcercises - WOPlanExercises"; } }

	}
}
