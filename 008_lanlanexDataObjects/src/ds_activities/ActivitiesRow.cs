namespace lanlanex.DataObjects.ds_activities
{
    
    
    /// <summary>
    ///Activities 테이블에 대한 데이터 행을 나타냅니다.
    ///</summary>
    public class ActivitiesRow
    {
        /// <summary>
        /// Holds the live row by reference; only the ActivityEnergy child relation is mapped.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check; pass only ds_activities.Activities rows.
        /// </summary>
        internal ActivitiesRow(C1.Data.C1DataRow c1DataRow)
        {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Null for a null row or a row from any other data set or table, so callers must test the
        /// result.
        /// </summary>
        public static lanlanex.DataObjects.ds_activities.ActivitiesRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // The data set name ds_activities must match exactly, along with the table name.
            if ((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("ds_activities", "Activities") == false))
            {
                return null;
            }
            return new lanlanex.DataObjects.ds_activities.ActivitiesRow(c1DataRow);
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
                return "Activities";
            }
        }


        /// <summary>
        ///Activities.ActivityKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ActivityKey
        {
            get
            {
                // Ordinal 0 must be ActivityKey; the int cast throws if the stored value is not a
                // boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        ///Activities.ActivityKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsActivityKeyNull()
        {
            // Test before reading ActivityKey when null is possible.
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        ///Activities.ActivityKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetActivityKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameActivityKey
        {
            get
            {
                return "ActivityKey";
            }
        }

        /// <summary>
        ///Activities.ActivityDesc 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public string ActivityDesc
        {
            get
            {
                // Ordinal 1 must be the ActivityDesc column.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        ///Activities.ActivityDesc 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsActivityDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        ///Activities.ActivityDesc 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetActivityDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameActivityDesc
        {
            get
            {
                return "ActivityDesc";
            }
        }

        /// <summary>
        ///Activities.ActiveFlag 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public bool ActiveFlag
        {
            get
            {
                // Ordinal 2. The column is named ActiveFlag here, not ActivityActiveFlag; the bool
                // cast throws on a null or non-bool value, so check IsActiveFlagNull first.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        ///Activities.ActiveFlag 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsActiveFlagNull()
        {
            // The flag has three states in storage (true, false, null), but the property can only
            // show two.
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        ///Activities.ActiveFlag 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        /// <summary>
        ///Activities.ActivityTypeKey 열의 값을 가져오거나 설정하십시오.
        ///</summary>
        public int ActivityTypeKey
        {
            get
            {
                // Ordinal 3 holds an activity type key; no helper here resolves it to a row.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        ///Activities.ActivityTypeKey 열의 NULL 값을 확인합니다.
        ///</summary>
        public bool IsActivityTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        ///Activities.ActivityTypeKey 열의 NULL 값을 설정합니다.
        ///</summary>
        public void SetActivityTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        ///이 행이 속해 있는 테이블의 필드 이름을 나타냅니다.
        ///</summary>
        public static string FieldNameActivityTypeKey
        {
            get
            {
                return "ActivityTypeKey";
            }
        }

        /// <summary>
        ///이 Activities행과 연결된 ActivityEnergy 테이블의 행을 검색합니다.
        ///</summary>
        public lanlanex.DataObjects.ds_activities.ActivityEnergyRow[] GetActivityEnergyRows()
        {
            // The relation name must match the data set's relation and
            // RelationNameActivities___ActivityEnergy, including the spaces around the hyphen.
            C1.Data.C1DataRow[] c1DataRow = this._c1DataRow.GetChildRows("Activities - ActivityEnergy");
            // No energy rows gives an empty array, not null.
            int dataRowCount = c1DataRow.Length;
            lanlanex.DataObjects.ds_activities.ActivityEnergyRow[] rows =
                new lanlanex.DataObjects.ds_activities.ActivityEnergyRow[dataRowCount];
            // Children are wrapped through the ActivityEnergyRow constructor, trusting the
            // relation to yield ActivityEnergy rows; order follows GetChildRows.
            for (int dataRowIndex = 0; (dataRowIndex < dataRowCount); dataRowIndex = (dataRowIndex + 1))
            {
                rows[dataRowIndex] = new lanlanex.DataObjects.ds_activities.ActivityEnergyRow(c1DataRow[dataRowIndex]);
            }
            return rows;
        }

        /// <summary>
        ///이 Activities행과 ActivityEnergy 테이블 간의 관계 이름을 나타냅니다.
        ///</summary>
        public static string RelationNameActivities___ActivityEnergy
        {
            get
            {
                // Must stay identical to the literal in GetActivityEnergyRows.
                return "Activities - ActivityEnergy";
            }
        }
    }
}
