namespace lanlanex.DataObjects.ds_exercises
{
    
    
    /// <summary>
    ///Exer_Muscles 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class Exer_MusclesRow
    {
        /// <summary>
        /// The wrapped C1DataRow is held by reference and never copied, so every getter and setter
        /// reads or writes that live row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal so code outside the assembly goes through Obj, which checks the rowset name;
        /// callers inside the assembly must pass a row from the ds_exercises Exer_Muscles rowset
        /// themselves, because this constructor checks nothing.
        /// </summary>
        internal Exer_MusclesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns null instead of throwing when the row is null or belongs to any rowset other
        /// than ds_exercises.Exer_Muscles, so callers must test the result before using it.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.Exer_MusclesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Both the data set name and the table name must match; a row from a same-named table
            // in another data set is rejected.
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "Exer_Muscles") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.Exer_MusclesRow(c1DataRow);
        }

        /// <summary>
        /// Exposes the underlying row for operations this wrapper does not cover; changes made
        /// through it show up in this wrapper's properties.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must match the table name passed to CheckFullRowsetName in Obj, or code that
                // looks up the table by this name will find a different rowset from the one Obj
                // accepts.
                return "Exer_Muscles";
            }
        }


        /// <summary>
        ///Exer_Muscles.MuscleKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MuscleKey
        {
            get
            {
                // Reads by ordinal 0, so this relies on MuscleKey being the first column of the
                // rowset; reordering the columns silently maps the property to another field. The
                // int cast throws InvalidCastException if the stored value is not a boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                // Writes by the same ordinal the getter reads; the two must stay in step.
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exer_Muscles.MuscleKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleKeyNull()
        {
            // Call this before reading MuscleKey when the column may hold null, because the getter
            // casts the stored value straight to int.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exer_Muscles.MuscleKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleKeyNull()
        {
            // Stores null in the column; MuscleKey cannot express this, since an int cannot hold
            // null.
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleKey
        {
            get
            {
                // Must equal the column name at ordinal 0; the property reads and writes by
                // position, not by this name.
                return "MuscleKey";
            }
        }

        /// <summary>
        ///Exer_Muscles.MuscleDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string MuscleDesc
        {
            get
            {
                // Ordinal 1. A string cast passes null through, but a non-string value throws
                // InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                // A null assigned here is passed to SetFieldValue as is; SetMuscleDescNull is the
                // explicit way to clear the column.
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exer_Muscles.MuscleDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleDescNull()
        {
            // Same ordinal as the MuscleDesc getter and setter.
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exer_Muscles.MuscleDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleDesc
        {
            get
            {
                return "MuscleDesc";
            }
        }

        /// <summary>
        ///Exer_Muscles.LatinDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string LatinDesc
        {
            get
            {
                // Ordinal 2 must stay the LatinDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///Exer_Muscles.LatinDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsLatinDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///Exer_Muscles.LatinDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetLatinDescNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameLatinDesc
        {
            get
            {
                return "LatinDesc";
            }
        }

        /// <summary>
        ///Exer_Muscles.MuscleGroupKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MuscleGroupKey
        {
            get
            {
                // Ordinal 3. The value links this muscle to a muscle group by key; no relation
                // helper exists on this class to fetch that group.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        ///Exer_Muscles.MuscleGroupKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleGroupKeyNull()
        {
            // Check this before reading MuscleGroupKey, since an int cannot represent a missing
            // group.
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        ///Exer_Muscles.MuscleGroupKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleGroupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleGroupKey
        {
            get
            {
                return "MuscleGroupKey";
            }
        }

        /// <summary>
        ///Exer_Muscles.Muscle 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string Muscle
        {
            get
            {
                // Ordinal 4 is the last column this wrapper maps; more columns in the rowset have
                // no typed accessor here.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>
        ///Exer_Muscles.Muscle 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        ///Exer_Muscles.Muscle 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscle
        {
            get
            {
                return "Muscle";
            }
        }
    }

    /// <summary>
    ///Exer_MovementType 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class Exer_MovementTypeRow
    {
        /// <summary>
        /// Holds the live row by reference, as in the other row wrappers.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the rowset check; only pass rows from ds_exercises.Exer_MovementType.
        /// </summary>
        internal Exer_MovementTypeRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns null for a null row or a row from any other rowset, so the result must be
        /// null-checked.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.Exer_MovementTypeRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "Exer_MovementType") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.Exer_MovementTypeRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must stay equal to the table name checked in Obj.
                return "Exer_MovementType";
            }
        }


        /// <summary>
        ///Exer_MovementType.MovementTypeKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MovementTypeKey
        {
            get
            {
                // Ordinal 0 must be the MovementTypeKey column; the int cast throws if the value
                // is not a boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exer_MovementType.MovementTypeKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMovementTypeKeyNull()
        {
            // Test before reading MovementTypeKey when the column may be null.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exer_MovementType.MovementTypeKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMovementTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMovementTypeKey
        {
            get
            {
                return "MovementTypeKey";
            }
        }

        /// <summary>
        ///Exer_MovementType.MovementTypeDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string MovementTypeDesc
        {
            get
            {
                // Ordinal 1 must be the MovementTypeDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exer_MovementType.MovementTypeDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMovementTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exer_MovementType.MovementTypeDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMovementTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMovementTypeDesc
        {
            get
            {
                return "MovementTypeDesc";
            }
        }
    }

    /// <summary>
    ///Exer_MuscleGroup 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class Exer_MuscleGroupRow
    {
        /// <summary>
        /// Holds the live row by reference; writes go straight into it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check here; callers inside the assembly must pass a
        /// ds_exercises.Exer_MuscleGroup row.
        /// </summary>
        internal Exer_MuscleGroupRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Null in, or a row of another rowset, gives null out.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.Exer_MuscleGroupRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "Exer_MuscleGroup") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.Exer_MuscleGroupRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must stay equal to the table name checked in Obj.
                return "Exer_MuscleGroup";
            }
        }


        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MuscleGroupKey
        {
            get
            {
                // Ordinal 0 must be MuscleGroupKey; the same key value appears in Exer_Muscles and
                // Exercises rows under the MuscleGroupKey name.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleGroupKeyNull()
        {
            // Check before reading the key, since an int cannot hold null.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleGroupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleGroupKey
        {
            get
            {
                return "MuscleGroupKey";
            }
        }

        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupName 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string MuscleGroupName
        {
            get
            {
                // Ordinal 1 must be the MuscleGroupName column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupName 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleGroupNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exer_MuscleGroup.MuscleGroupName 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleGroupNameNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleGroupName
        {
            get
            {
                return "MuscleGroupName";
            }
        }
    }

    /// <summary>
    ///Exer_UOMType 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class Exer_UOMTypeRow
    {
        /// <summary>
        /// Holds the live row by reference.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; pass only ds_exercises.Exer_UOMType rows.
        /// </summary>
        internal Exer_UOMTypeRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Gives null for a null row or a foreign rowset rather than throwing.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.Exer_UOMTypeRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "Exer_UOMType") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.Exer_UOMTypeRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must stay equal to the table name checked in Obj.
                return "Exer_UOMType";
            }
        }


        /// <summary>
        ///Exer_UOMType.UOMTypeKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int UOMTypeKey
        {
            get
            {
                // Ordinal 0 must be UOMTypeKey; Exercises refers to it through its UOMtypeKey
                // column, whose casing differs and must be kept as written there.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exer_UOMType.UOMTypeKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsUOMTypeKeyNull()
        {
            // Test before reading UOMTypeKey when null is possible.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exer_UOMType.UOMTypeKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetUOMTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameUOMTypeKey
        {
            get
            {
                return "UOMTypeKey";
            }
        }

        /// <summary>
        ///Exer_UOMType.UOMTypeDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string UOMTypeDesc
        {
            get
            {
                // Ordinal 1 must be the UOMTypeDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exer_UOMType.UOMTypeDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsUOMTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exer_UOMType.UOMTypeDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetUOMTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameUOMTypeDesc
        {
            get
            {
                return "UOMTypeDesc";
            }
        }
    }

    /// <summary>
    ///Exercises 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class ExercisesRow
    {
        /// <summary>
        /// Holds the live row by reference; the child-row getters below also start from this row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Also used by the parent-row getters of EquipmentExcercisesRow and ExerciseImagesRow,
        /// which wrap whatever GetParentRow returns without the Obj check.
        /// </summary>
        internal ExercisesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Null is returned for a null row or one outside ds_exercises.Exercises, so callers must
        /// test the result.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.ExercisesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "Exercises") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.ExercisesRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must stay equal to the table name checked in Obj.
                return "Exercises";
            }
        }


        /// <summary>
        ///Exercises.ExerciseKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ExerciseKey
        {
            get
            {
                // Ordinal 0 must be ExerciseKey. Child rows link back to it: ExerciseImages
                // through ExerciseKey, EquipmentExcercises through a column spelled ExcerciseKey.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exercises.ExerciseKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseKeyNull()
        {
            // Test before reading ExerciseKey when it may be null.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exercises.ExerciseKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseKey
        {
            get
            {
                return "ExerciseKey";
            }
        }

        /// <summary>
        ///Exercises.ExerciseDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string ExerciseDesc
        {
            get
            {
                // Ordinal 1 must be the ExerciseDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exercises.ExerciseDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exercises.ExerciseDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseDesc
        {
            get
            {
                return "ExerciseDesc";
            }
        }

        /// <summary>
        ///Exercises.ExerciseActiveFlag 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public bool ExerciseActiveFlag
        {
            get
            {
                // Ordinal 2. The bool cast throws if the stored value is not a boxed bool, so
                // check IsExerciseActiveFlagNull first when the column may be null.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///Exercises.ExerciseActiveFlag 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseActiveFlagNull()
        {
            // The flag has three states in storage (true, false, null), but the property can only
            // show two.
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///Exercises.ExerciseActiveFlag 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseActiveFlag
        {
            get
            {
                return "ExerciseActiveFlag";
            }
        }

        /// <summary>
        ///Exercises.MaxReadingFlag 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public bool MaxReadingFlag
        {
            get
            {
                // Ordinal 3 must be MaxReadingFlag; the same bool cast rule applies.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        ///Exercises.MaxReadingFlag 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMaxReadingFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        ///Exercises.MaxReadingFlag 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMaxReadingFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMaxReadingFlag
        {
            get
            {
                return "MaxReadingFlag";
            }
        }

        /// <summary>
        ///Exercises.MuscleGroupKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MuscleGroupKey
        {
            get
            {
                // Ordinal 4. This key is separate from the muscle group keys on the exercise's
                // ExerciseMuscles children, and nothing here keeps the two in step.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>
        ///Exercises.MuscleGroupKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMuscleGroupKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        ///Exercises.MuscleGroupKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMuscleGroupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMuscleGroupKey
        {
            get
            {
                return "MuscleGroupKey";
            }
        }

        /// <summary>
        ///Exercises.UOMtypeKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int UOMtypeKey
        {
            get
            {
                // Ordinal 5. The column name UOMtypeKey uses a lower-case t; FieldNameUOMtypeKey
                // must keep that spelling to match the schema.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        /// <summary>
        ///Exercises.UOMtypeKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsUOMtypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        ///Exercises.UOMtypeKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetUOMtypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameUOMtypeKey
        {
            get
            {
                return "UOMtypeKey";
            }
        }

        /// <summary>
        ///Exercises.UnilateralFlag 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public bool UnilateralFlag
        {
            get
            {
                // Ordinal 6 must be UnilateralFlag; a bool cast, so check for null first.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        /// <summary>
        ///Exercises.UnilateralFlag 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsUnilateralFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        ///Exercises.UnilateralFlag 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetUnilateralFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameUnilateralFlag
        {
            get
            {
                return "UnilateralFlag";
            }
        }

        /// <summary>
        ///Exercises.MovementTypeKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int MovementTypeKey
        {
            get
            {
                // Ordinal 7 links to Exer_MovementType by key; no helper here fetches that row.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        /// <summary>
        ///Exercises.MovementTypeKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsMovementTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>
        ///Exercises.MovementTypeKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetMovementTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameMovementTypeKey
        {
            get
            {
                return "MovementTypeKey";
            }
        }

        /// <summary>
        ///Exercises.ExerciseHowTo 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string ExerciseHowTo
        {
            get
            {
                // Ordinal 8 is the last mapped column; ordinals 0 to 8 must match the rowset's
                // column order exactly.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        /// <summary>
        ///Exercises.ExerciseHowTo 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseHowToNull()
        {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        /// <summary>
        ///Exercises.ExerciseHowTo 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseHowToNull()
        {
            this._c1DataRow.SetFieldValueNull(8);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseHowTo
        {
            get
            {
                return "ExerciseHowTo";
            }
        }

        /// <summary>
        ///이 Exercises행과 연결된 ExerciseMuscles 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_exercises.ExerciseMusclesRow[] GetExerciseMusclesRows()
        {
            // The relation name must match the relation defined in the data set character for
            // character, including the spaces around the hyphen; it is repeated in
            // RelationNameExercises___ExerciseMuscles, and the two must change together.
            C1.Data.C1DataRow[] c1DataRow = this._c1DataRow.GetChildRows("Exercises - ExerciseMuscles");
            // With no children the count is 0 and an empty array is returned, never null.
            int dataRowCount = c1DataRow.Length;
            lanlanex.DataObjects.ds_exercises.ExerciseMusclesRow[] rows =
                new lanlanex.DataObjects.ds_exercises.ExerciseMusclesRow[dataRowCount];
            // Wraps each child through the internal constructor without a rowset check, trusting
            // the relation to yield ExerciseMuscles rows; the array keeps the order GetChildRows
            // returns.
            for (int dataRowIndex = 0; (dataRowIndex < dataRowCount); dataRowIndex = (dataRowIndex + 1))
            {
                // Each call builds new wrapper objects, but they share the underlying rows, so
                // edits through one wrapper show in the others.
                rows[dataRowIndex] = new lanlanex.DataObjects.ds_exercises.ExerciseMusclesRow(c1DataRow[dataRowIndex]);
            }
            return rows;
        }

        /// <summary>
        ///이 Exercises행과 ExerciseMuscles 테이블 간의 관계 이름을 나타냅니다.
        ///</summary>
        public static string RelationNameExercises___ExerciseMuscles
        {
            get
            {
                // Must stay identical to the literal in GetExerciseMusclesRows.
                return "Exercises - ExerciseMuscles";
            }
        }

        /// <summary>
        ///이 Exercises행과 연결된 EquipmentExcercises 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow[] GetEquipmentExcercisesRows()
        {
            // The relation name keeps the EquipmentExcercises spelling of the table; it must match
            // the data set's relation and RelationNameExercises___EquipmentExcercises.
            C1.Data.C1DataRow[] c1DataRow = this._c1DataRow.GetChildRows("Exercises - EquipmentExcercises");
            // An exercise with no equipment links yields an empty array, not null.
            int dataRowCount = c1DataRow.Length;
            lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow[] rows =
                new lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow[dataRowCount];
            // Children are wrapped as ds_exercises.EquipmentExcercisesRow, not as the ds_equipment
            // class of the same name; the two are separate types and are not interchangeable.
            for (int dataRowIndex = 0; (dataRowIndex < dataRowCount); dataRowIndex = (dataRowIndex + 1))
            {
                rows[dataRowIndex] = new lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow(c1DataRow[dataRowIndex]);
            }
            return rows;
        }

        /// <summary>
        ///이 Exercises행과 EquipmentExcercises 테이블 간의 관계 이름을 나타냅니다.
        ///</summary>
        public static string RelationNameExercises___EquipmentExcercises
        {
            get
            {
                // Also used by EquipmentExcercisesRow.GetExercisesRow as the parent relation; all
                // three literals must agree.
                return "Exercises - EquipmentExcercises";
            }
        }

        /// <summary>
        ///이 Exercises행과 연결된 ExerciseImages 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_exercises.ExerciseImagesRow[] GetExerciseImagesRows()
        {
            // Must match RelationNameExercises___ExerciseImages and the literal in
            // ExerciseImagesRow.GetExercisesRow.
            C1.Data.C1DataRow[] c1DataRow = this._c1DataRow.GetChildRows("Exercises - ExerciseImages");
            // No images gives an empty array.
            int dataRowCount = c1DataRow.Length;
            lanlanex.DataObjects.ds_exercises.ExerciseImagesRow[] rows =
                new lanlanex.DataObjects.ds_exercises.ExerciseImagesRow[dataRowCount];
            // Each image wrapper exposes ExerciseImage as a byte array; wrapping the rows here
            // does not copy that data.
            for (int dataRowIndex = 0; (dataRowIndex < dataRowCount); dataRowIndex = (dataRowIndex + 1))
            {
                rows[dataRowIndex] = new lanlanex.DataObjects.ds_exercises.ExerciseImagesRow(c1DataRow[dataRowIndex]);
            }
            return rows;
        }

        /// <summary>
        ///이 Exercises행과 ExerciseImages 테이블 간의 관계 이름을 나타냅니다.
        ///</summary>
        public static string RelationNameExercises___ExerciseImages
        {
            get
            {
                // Shared by the child lookup above and the parent lookup in ExerciseImagesRow.
                return "Exercises - ExerciseImages";
            }
        }
    }

    /// <summary>
    ///EquipmentExcercises 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class EquipmentExcercisesRow
    {
        /// <summary>
        /// Link row between exercises and equipment as seen from the ds_exercises data set.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; ExercisesRow.GetEquipmentExcercisesRows relies on this to wrap child
        /// rows directly.
        /// </summary>
        internal EquipmentExcercisesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Accepts only rows from ds_exercises.EquipmentExcercises; a row from the ds_equipment
        /// table of the same name gives null, because the data set name differs.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "EquipmentExcercises") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.EquipmentExcercisesRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // The table name is spelled EquipmentExcercises and must stay so to match the
                // rowset name.
                return "EquipmentExcercises";
            }
        }


        /// <summary>
        ///EquipmentExcercises.EquipmentExcerciseKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int EquipmentExcerciseKey
        {
            get
            {
                // Ordinal 0 must be EquipmentExcerciseKey.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///EquipmentExcercises.EquipmentExcerciseKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsEquipmentExcerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///EquipmentExcercises.EquipmentExcerciseKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetEquipmentExcerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameEquipmentExcerciseKey
        {
            get
            {
                return "EquipmentExcerciseKey";
            }
        }

        /// <summary>
        ///EquipmentExcercises.EquipmenKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int EquipmenKey
        {
            get
            {
                // Ordinal 1; the column is named EquipmenKey, and FieldNameEquipmenKey must keep
                // that spelling.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///EquipmentExcercises.EquipmenKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsEquipmenKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///EquipmentExcercises.EquipmenKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetEquipmenKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameEquipmenKey
        {
            get
            {
                return "EquipmenKey";
            }
        }

        /// <summary>
        ///EquipmentExcercises.ExcerciseKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ExcerciseKey
        {
            get
            {
                // Ordinal 2 holds the exercise key under the column name ExcerciseKey; it
                // corresponds to Exercises.ExerciseKey despite the different spelling.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///EquipmentExcercises.ExcerciseKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExcerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///EquipmentExcercises.ExcerciseKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExcerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExcerciseKey
        {
            get
            {
                return "ExcerciseKey";
            }
        }

        /// <summary>
        ///이 EquipmentExcercises행과 연결된 Exercises 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_exercises.ExercisesRow GetExercisesRow()
        {
            // Same relation name as ExercisesRow uses for the child lookup; a mismatch would break
            // one direction but not the other.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("Exercises - EquipmentExcercises");
            // Null when the link row has no parent in the loaded data, for instance when its
            // exercise key matches no Exercises row.
            if ((c1DataRow == null))
            {
                return null;
            }
            // Wrapped without the Obj rowset check, trusting the relation to return an Exercises
            // row.
            return new lanlanex.DataObjects.ds_exercises.ExercisesRow(c1DataRow);
        }
    }

    /// <summary>
    ///ExerciseImages 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class ExerciseImagesRow
    {
        /// <summary>
        /// Holds the live row by reference.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; ExercisesRow.GetExerciseImagesRows uses it to wrap children directly.
        /// </summary>
        internal ExerciseImagesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Null for a null row or a row of any rowset other than ds_exercises.ExerciseImages.
        /// </summary>
        public static lanlanex.DataObjects.ds_exercises.ExerciseImagesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_exercises", "ExerciseImages") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.ExerciseImagesRow(c1DataRow);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        ///이 행이 속해 있는 테이블을 나타냅니다.
        ///</summary>
        public static string TableViewName
        {
            get
            {
                // Must stay equal to the table name checked in Obj.
                return "ExerciseImages";
            }
        }


        /// <summary>
        ///ExerciseImages.ExerciseImageKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ExerciseImageKey
        {
            get
            {
                // Ordinal 0 must be ExerciseImageKey.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///ExerciseImages.ExerciseImageKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseImageKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///ExerciseImages.ExerciseImageKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseImageKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseImageKey
        {
            get
            {
                return "ExerciseImageKey";
            }
        }

        /// <summary>
        ///ExerciseImages.ImageName 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string ImageName
        {
            get
            {
                // Ordinal 1 must be the ImageName column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///ExerciseImages.ImageName 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsImageNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///ExerciseImages.ImageName 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetImageNameNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameImageName
        {
            get
            {
                return "ImageName";
            }
        }

        /// <summary>
        ///ExerciseImages.ExerciseImage 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public byte[] ExerciseImage
        {
            get
            {
                // Ordinal 2. The array is returned as the row holds it, so changing its bytes
                // changes the row's value without going through SetFieldValue.
                return ((byte[])(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                // Stores the caller's array; later changes the caller makes to that array may
                // reach the row.
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///ExerciseImages.ExerciseImage 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseImageNull()
        {
            // Check before using ExerciseImage when an image may be absent.
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///ExerciseImages.ExerciseImage 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseImageNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseImage
        {
            get
            {
                return "ExerciseImage";
            }
        }

        /// <summary>
        ///ExerciseImages.Notes 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string Notes
        {
            get
            {
                // Ordinal 3 must be the Notes column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        ///ExerciseImages.Notes 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        ///ExerciseImages.Notes 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        ///ExerciseImages.ExerciseKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ExerciseKey
        {
            get
            {
                // Ordinal 4 is the parent exercise key used by the Exercises - ExerciseImages
                // relation.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>
        ///ExerciseImages.ExerciseKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        ///ExerciseImages.ExerciseKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetExerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameExerciseKey
        {
            get
            {
                return "ExerciseKey";
            }
        }

        /// <summary>
        ///이 ExerciseImages행과 연결된 Exercises 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_exercises.ExercisesRow GetExercisesRow()
        {
            // Must match the relation literal in ExercisesRow.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("Exercises - ExerciseImages");
            // Null when the image's exercise key has no matching Exercises row loaded.
            if ((c1DataRow == null))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_exercises.ExercisesRow(c1DataRow);
        }
    }
}
