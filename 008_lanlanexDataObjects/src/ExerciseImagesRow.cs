/*
 * Gives typed access to one C1DataRow of the ExerciseImages table: an int key, an image name, the
 * image bytes, notes and the owning exercise key, at ordinals 0 to 4. Each column has a typed
 * getter and setter, an Is...Null test, a Set...Null method and a static name string.
 * GetExercisesRow climbs the relation named "Exercises - ExerciseImages" to the parent row and
 * wraps it in an ExercisesRow. Obj is the checked way to wrap a row, and every member reads or
 * writes the one wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class ExerciseImagesRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Stores the row without checks; Obj and GetExercisesRow are the paths that guard against
        /// null.
        /// </summary>
        internal ExerciseImagesRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null when the row is null or fails the ExerciseImages rowset check.
        /// </summary>
        public static ExerciseImagesRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "ExerciseImages")))
            {
                return new ExerciseImagesRow(a);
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
                return "ExerciseImages";
            }
        }
        
        public int ExerciseImageKey
        {
            get
            {
                // Unboxes field 0 to int and throws InvalidCastException for any other stored
                // type.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsExerciseImageKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetExerciseImageKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameExerciseImageKey
        {
            get
            {
                return "ExerciseImageKey";
            }
        }
        
        public string ImageName
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsImageNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetImageNameNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameImageName
        {
            get
            {
                return "ImageName";
            }
        }
        
        public byte[] ExerciseImage
        {
            get
            {
                // The stored object is cast to byte[], so a value of any other type throws
                // InvalidCastException.
                return ((byte[])(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                // Any byte array is stored as given; there is no check on its length or content.
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsExerciseImageNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetExerciseImageNull()
        {
            // Use this to clear the image, rather than assigning an empty array, when the field
            // should read as null.
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameExerciseImage
        {
            get
            {
                return "ExerciseImage";
            }
        }
        
        public string Notes
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }
        
        /// <summary>
        /// Holds the exercise key at ordinal 4, while GetExercisesRow reaches the parent through
        /// the named relation rather than by reading this value.
        /// </summary>
        public int ExerciseKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsExerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetExerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameExerciseKey
        {
            get
            {
                return "ExerciseKey";
            }
        }
        
        public ExercisesRow GetExercisesRow()
        {
            // The relation name must match the one defined on the data schema, or no parent is
            // found and the method returns null.
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow(@"Exercises - ExerciseImages");
            if ((row == null))
            {
                // A row with no parent gives null, so callers must test the result.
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
