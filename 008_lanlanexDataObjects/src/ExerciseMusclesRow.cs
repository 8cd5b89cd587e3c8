/*
 * Wraps one C1DataRow of the ExerciseMuscles table, a link row holding its own key, an exercise
 * key, a muscle key, an active flag and notes at ordinals 0 to 4. Each column has a typed getter
 * and setter, an Is...Null test, a Set...Null method and a static name string. GetExercisesRow
 * climbs the relation named "Exercises - ExerciseMuscles" to the parent exercise row, while the
 * muscle key is exposed only as an int with no matching lookup here. Obj is the checked way in,
 * and every member acts on the one wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class ExerciseMusclesRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps without checks; Obj adds the null and table tests.
        /// </summary>
        internal ExerciseMusclesRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null when the row is null or belongs to another rowset.
        /// </summary>
        public static ExerciseMusclesRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "ExerciseMuscles")))
            {
                return new ExerciseMusclesRow(a);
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
        
        public new static string TableName
        {
            get
            {
                return "ExerciseMuscles";
            }
        }
        
        public int ExerciseMuscleKey
        {
            get
            {
                // Unboxes field 0; a stored value other than a boxed int throws
                // InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsExerciseMuscleKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetExerciseMuscleKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameExerciseMuscleKey
        {
            get
            {
                return "ExerciseMuscleKey";
            }
        }
        
        public int ExerciseKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsExerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetExerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameExerciseKey
        {
            get
            {
                return "ExerciseKey";
            }
        }
        
        /// <summary>
        /// Shares its column name with the key of Exer_Muscles, but this class offers no method
        /// that fetches that row.
        /// </summary>
        public int MuscleKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsMuscleKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetMuscleKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameMuscleKey
        {
            get
            {
                return "MuscleKey";
            }
        }
        
        public bool ExerciseMuscleActiveFlag
        {
            get
            {
                // Unboxes field 3 to bool, which throws InvalidCastException if the field holds
                // any other type; call IsExerciseMuscleActiveFlagNull first to find out whether it
                // is null.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                // Stores the boxed bool in field 3.
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsExerciseMuscleActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetExerciseMuscleActiveFlagNull()
        {
            // Clearing the flag sets it to null, which IsExerciseMuscleActiveFlagNull then reports
            // as true; this is a different state from false.
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameExerciseMuscleActiveFlag
        {
            get
            {
                return "ExerciseMuscleActiveFlag";
            }
        }
        
        public string Notes
        {
            get
            {
                // A reference cast; a value that is not a string throws InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }
        
        public ExercisesRow GetExercisesRow()
        {
            // Uses the relation name that ties this row to its exercise; if the name does not
            // match, no parent is found and null is returned.
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow(@"Exercises - ExerciseMuscles");
            if ((row == null))
            {
                // Returns null when the link row has no parent exercise.
                return null;
            }
            else
            {
                // The parent is wrapped directly, without the table check that Obj makes.
                return new ExercisesRow(row);
            }
        }
    }
}
