namespace lanlanex.DataObjects.ds_equipment
{
    
    
    /// <summary>
    ///Exer_exercises 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class Exer_exercisesRow
    {
        /// <summary>
        /// Holds the live row by reference; this type belongs to the ds_equipment data set and is
        /// separate from ds_exercises.ExercisesRow.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; pass only ds_equipment.Exer_exercises rows.
        /// </summary>
        internal Exer_exercisesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// The data set name here is ds_equipment; rows from ds_exercises are rejected even for
        /// similarly named tables, and null is returned.
        /// </summary>
        public static lanlanex.DataObjects.ds_equipment.Exer_exercisesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_equipment", "Exer_exercises") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_equipment.Exer_exercisesRow(c1DataRow);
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
                return "Exer_exercises";
            }
        }


        /// <summary>
        ///Exer_exercises.ExerciseKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ExerciseKey
        {
            get
            {
                // Ordinal 0 must be ExerciseKey; the int cast throws if the value is not a boxed
                // int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Exer_exercises.ExerciseKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseKeyNull()
        {
            // Test before reading ExerciseKey when it may be null.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Exer_exercises.ExerciseKey 열의 NULL 값을 설정합니다.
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
        ///Exer_exercises.ExerciseDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string ExerciseDesc
        {
            get
            {
                // Ordinal 1 must be ExerciseDesc; only these two columns are mapped for this
                // table.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Exer_exercises.ExerciseDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsExerciseDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Exer_exercises.ExerciseDesc 열의 NULL 값을 설정합니다.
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
    }

    /// <summary>
    ///Equipment 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class EquipmentRow
    {
        /// <summary>
        /// Holds the live row by reference; the child lookup below starts from it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Also used by EquipmentExcercisesRow.GetEquipmentRow, which skips the Obj check.
        /// </summary>
        internal EquipmentRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Null for a null row or a row from any rowset other than ds_equipment.Equipment.
        /// </summary>
        public static lanlanex.DataObjects.ds_equipment.EquipmentRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_equipment", "Equipment") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_equipment.EquipmentRow(c1DataRow);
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
                return "Equipment";
            }
        }


        /// <summary>
        ///Equipment.EquipmentKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int EquipmentKey
        {
            get
            {
                // Ordinal 0 must be EquipmentKey. Link rows refer to it through a column spelled
                // EquipmenKey.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Equipment.EquipmentKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsEquipmentKeyNull()
        {
            // Test before reading EquipmentKey when null is possible.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Equipment.EquipmentKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetEquipmentKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameEquipmentKey
        {
            get
            {
                return "EquipmentKey";
            }
        }

        /// <summary>
        ///Equipment.EquipmentDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string EquipmentDesc
        {
            get
            {
                // Ordinal 1 must be the EquipmentDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Equipment.EquipmentDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsEquipmentDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Equipment.EquipmentDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetEquipmentDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameEquipmentDesc
        {
            get
            {
                return "EquipmentDesc";
            }
        }

        /// <summary>
        ///Equipment.EquipmentActiveFlag 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public bool EquipmentActiveFlag
        {
            get
            {
                // Ordinal 2; the bool cast throws on a value that is not a boxed bool, so check
                // IsEquipmentActiveFlagNull first.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///Equipment.EquipmentActiveFlag 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsEquipmentActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///Equipment.EquipmentActiveFlag 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetEquipmentActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameEquipmentActiveFlag
        {
            get
            {
                return "EquipmentActiveFlag";
            }
        }

        /// <summary>
        ///Equipment.WorkFactor 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public float WorkFactor
        {
            get
            {
                // Ordinal 3. Unboxing to float throws InvalidCastException if the row holds
                // another numeric type such as double or decimal, so the column's stored type must
                // be single-precision.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                // The value is stored boxed as a float; reading it back through this property
                // relies on that type.
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        ///Equipment.WorkFactor 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsWorkFactorNull()
        {
            // Check before reading WorkFactor when the column may be null.
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        ///Equipment.WorkFactor 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetWorkFactorNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameWorkFactor
        {
            get
            {
                return "WorkFactor";
            }
        }

        /// <summary>
        ///이 Equipment행과 연결된 EquipmentExcercises 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow[] GetEquipmentExcercisesRows()
        {
            // The relation name must match the data set's relation and
            // RelationNameEquipment___EquipmentExcercises, including the spacing around the
            // hyphen.
            C1.Data.C1DataRow[] c1DataRow = this._c1DataRow.GetChildRows("Equipment - EquipmentExcercises");
            // Equipment with no linked exercises gives an empty array, never null.
            int dataRowCount = c1DataRow.Length;
            lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow[] rows =
                new lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow[dataRowCount];
            // Wraps children as ds_equipment.EquipmentExcercisesRow without a rowset check; order
            // follows GetChildRows.
            for (int dataRowIndex = 0; (dataRowIndex < dataRowCount); dataRowIndex = (dataRowIndex + 1))
            {
                rows[dataRowIndex] = new lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow(c1DataRow[dataRowIndex]);
            }
            return rows;
        }

        /// <summary>
        ///이 Equipment행과 EquipmentExcercises 테이블 간의 관계 이름을 나타냅니다.
        ///</summary>
        public static string RelationNameEquipment___EquipmentExcercises
        {
            get
            {
                // Also the parent relation used by EquipmentExcercisesRow.GetEquipmentRow; keep
                // all three literals equal.
                return "Equipment - EquipmentExcercises";
            }
        }
    }

    /// <summary>
    ///EquipmentExcercises 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class EquipmentExcercisesRow
    {
        /// <summary>
        /// Link row in the ds_equipment data set; a separate type from the ds_exercises class of
        /// the same name, with the same column layout.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; Equipment.GetEquipmentExcercisesRows relies on this.
        /// </summary>
        internal EquipmentExcercisesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Rows from ds_exercises.EquipmentExcercises are rejected here, because the data set name
        /// must be ds_equipment.
        /// </summary>
        public static lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_equipment", "EquipmentExcercises") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_equipment.EquipmentExcercisesRow(c1DataRow);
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
                // Ordinal 1; the parent Equipment key under the column name EquipmenKey, which
                // must keep this spelling.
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
                // Ordinal 2; the exercise key under the column name ExcerciseKey.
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
        ///이 EquipmentExcercises행과 연결된 Equipment 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_equipment.EquipmentRow GetEquipmentRow()
        {
            // Same relation literal as the child lookup in EquipmentRow; the two directions break
            // separately if only one is changed.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("Equipment - EquipmentExcercises");
            // Null when no Equipment row in the loaded data matches this link's equipment key.
            if ((c1DataRow == null))
            {
                return null;
            }
            // Wrapped without the Obj rowset check, trusting the relation to return an Equipment
            // row.
            return new lanlanex.DataObjects.ds_equipment.EquipmentRow(c1DataRow);
        }
    }
}
