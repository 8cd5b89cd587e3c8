namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_Plan (C1DataRow), View Used to build Plan Info on Events screen
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_PlanRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Makes no rowset check; Obj makes it.
        /// </summary>
        internal ActivEvent_PlanRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_PlanRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or for a row from another view, so callers must test the
            // result.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_Plan"))) return null;
            else return new ActivEvent_PlanRow(c1DataRow);
        }

        /// <summary>
        /// Underlying C1.Data.C1DataRow object, to use in C1DataSet manipulations
        /// </summary>
        public C1.Data.C1DataRow Row {
            get { return _c1DataRow; }
        }

        /// <summary>
        /// The name of underlying C1DataColumn in C1DataTable (actually, C1ViewManager)
        /// </summary>
        public static string TableViewName {
            get { return "ActivEvent_Plan"; }
        }

        /// <summary>
        /// [ActivityPlanTimingKey] 
        /// </summary>
        public int ActivityPlanTimingKey {
            // Ordinal 0 must unbox as Int32 and stay first in the view.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityPlanTimingKey' is DB-Null
        /// </summary>
        public bool IsActivityPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets 'ActivityPlanTimingKey' to DB-Null
        /// </summary>
        public void SetActivityPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityPlanTimingKey"</value>
        public static string FieldNameActivityPlanTimingKey {
            get { return "ActivityPlanTimingKey"; }
        }
        
        /// <summary>
        /// [TestGroupSubjectKey] 
        /// </summary>
        public int TestGroupSubjectKey {
            // Ordinal 1 must unbox as Int32.
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'TestGroupSubjectKey' is DB-Null
        /// </summary>
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'TestGroupSubjectKey' to DB-Null
        /// </summary>
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"TestGroupSubjectKey"</value>
        public static string FieldNameTestGroupSubjectKey {
            get { return "TestGroupSubjectKey"; }
        }
        
        /// <summary>
        /// [ActivityPlanTitle] 
        /// </summary>
        public string ActivityPlanTitle {
            // "ActivityPlanTitle" and "Plan Title" (ordinal 4) are separate columns; do not merge
            // them.
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityPlanTitle' is DB-Null
        /// </summary>
        public bool IsActivityPlanTitleNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets 'ActivityPlanTitle' to DB-Null
        /// </summary>
        public void SetActivityPlanTitleNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityPlanTitle"</value>
        public static string FieldNameActivityPlanTitle {
            get { return "ActivityPlanTitle"; }
        }
        
        /// <summary>
        /// [DayNbr] 
        /// </summary>
        public int DayNbr {
            // Unboxed as Int32, so the column must hold an int, not a smaller integer type.
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Determines whether 'DayNbr' is DB-Null
        /// </summary>
        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets 'DayNbr' to DB-Null
        /// </summary>
        public void SetDayNbrNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"DayNbr"</value>
        public static string FieldNameDayNbr {
            get { return "DayNbr"; }
        }
        
        /// <summary>
        /// [Plan Title] 
        /// </summary>
        public string Plan_Title {
            // The column name has a space; use FieldNamePlan_Title when looking it up by name.
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Determines whether 'Plan Title' is DB-Null
        /// </summary>
        public bool IsPlan_TitleNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets 'Plan Title' to DB-Null
        /// </summary>
        public void SetPlan_TitleNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Plan Title"</value>
        public static string FieldNamePlan_Title {
            get { return "Plan Title"; }
        }
        
        /// <summary>
        /// [WeekDesc] 
        /// </summary>
        public string WeekDesc {
            // Ordinal 5. Adding a column before it shifts this index and the WeekDayDesc index.
            get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        /// <summary>
        /// Determines whether 'WeekDesc' is DB-Null
        /// </summary>
        public bool IsWeekDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Sets 'WeekDesc' to DB-Null
        /// </summary>
        public void SetWeekDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"WeekDesc"</value>
        public static string FieldNameWeekDesc {
            get { return "WeekDesc"; }
        }
        
        /// <summary>
        /// [WeekDayDesc] 
        /// </summary>
        public string WeekDayDesc {
            // Last column, at ordinal 6.
            get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        /// <summary>
        /// Determines whether 'WeekDayDesc' is DB-Null
        /// </summary>
        public bool IsWeekDayDescNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Sets 'WeekDayDesc' to DB-Null
        /// </summary>
        public void SetWeekDayDescNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"WeekDayDesc"</value>
        public static string FieldNameWeekDayDesc {
            get { return "WeekDayDesc"; }
        }
        
        /// <summary>
        /// Parent row of ActivEvent_Athlete_Info via [ActivEvent_Athlete_Info - ActivEvent_Plan]
        /// </summary>
        public ActivEvent_Athlete_InfoRow GetActivEvent_Athlete_InfoRow() {
            // The parent is ActivEvent_Athlete_Info, not an event table. Returns null if no parent
            // row is found.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivEvent_Athlete_Info - ActivEvent_Plan");
            return (parentRow == null ? null : new ActivEvent_Athlete_InfoRow(parentRow));
        }
        
    }
    #endregion
}
