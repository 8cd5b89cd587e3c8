/*
 * Wraps one C1DataRow of the Exer_exercises table, giving an int key at ordinal 0 and a string
 * description at ordinal 1, each with a null test, a null setter and a static column name. Obj
 * checks the row before wrapping it and returns null if the row is null or belongs to another
 * table.
 */
namespace lanlanex.DataObjects
{
    public class Exer_exercisesRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// No checks here; Obj tests for null and for the table.
        /// </summary>
        internal Exer_exercisesRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null instead of a wrapper for a null row or a mismatched rowset.
        /// </summary>
        public static Exer_exercisesRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_exercises")))
            {
                return new Exer_exercisesRow(a);
            }
            return null;
        }
        
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }
        
        new public static string TableName
        {
            get
            {
                return "Exer_exercises";
            }
        }
        
        public int ExerciseKey
        {
            get
            {
                // Unboxing field 0 throws InvalidCastException if it holds any type other than
                // int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsExerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetExerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameExerciseKey
        {
            get
            {
                return "ExerciseKey";
            }
        }
        
        public string ExerciseDesc
        {
            get
            {
                // A non-string value in field 1 makes this cast throw InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsExerciseDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetExerciseDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameExerciseDesc
        {
            get
            {
                return "ExerciseDesc";
            }
        }
    }
}
