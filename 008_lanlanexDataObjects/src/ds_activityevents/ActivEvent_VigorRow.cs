namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_Vigor (C1DataRow), view row for Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_VigorRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Makes no rowset check; Obj is the checked entry point.
        /// </summary>
        internal ActivEvent_VigorRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_VigorRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Null for a null row or for a row from another view, so callers must test the result.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_Vigor"))) return null;
            else return new ActivEvent_VigorRow(c1DataRow);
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
            get { return "ActivEvent_Vigor"; }
        }

        /// <summary>
        /// [ActivityPlanEnergyKey] 
        /// </summary>
        public int ActivityPlanEnergyKey {
            // Ordinal 0 holds ActivityPlanEnergyKey; the other keys follow at 1 and 2. Keep this
            // order in step with the view.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityPlanEnergyKey' is DB-Null
        /// </summary>
        public bool IsActivityPlanEnergyKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets 'ActivityPlanEnergyKey' to DB-Null
        /// </summary>
        public void SetActivityPlanEnergyKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityPlanEnergyKey"</value>
        public static string FieldNameActivityPlanEnergyKey {
            get { return "ActivityPlanEnergyKey"; }
        }
        
        /// <summary>
        /// [ActivityEventActivityKey] 
        /// </summary>
        public int ActivityEventActivityKey {
            // Ordinal 1. The parent relation below joins this view to ActivityEventActivities.
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityEventActivityKey' is DB-Null
        /// </summary>
        public bool IsActivityEventActivityKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'ActivityEventActivityKey' to DB-Null
        /// </summary>
        public void SetActivityEventActivityKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityEventActivityKey"</value>
        public static string FieldNameActivityEventActivityKey {
            get { return "ActivityEventActivityKey"; }
        }
        
        /// <summary>
        /// [ActivityPlanActivitykey] 
        /// </summary>
        public int ActivityPlanActivitykey {
            // The lowercase "key" in the column name is part of the name as stored.
            // FieldNameActivityPlanActivitykey must keep it exactly.
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityPlanActivitykey' is DB-Null
        /// </summary>
        public bool IsActivityPlanActivitykeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets 'ActivityPlanActivitykey' to DB-Null
        /// </summary>
        public void SetActivityPlanActivitykeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityPlanActivitykey"</value>
        public static string FieldNameActivityPlanActivitykey {
            get { return "ActivityPlanActivitykey"; }
        }
        
        /// <summary>
        /// [VigorDesc] 
        /// </summary>
        public string VigorDesc {
            // Unboxes column 3 to string. Use IsVigorDescNull to detect DB-Null.
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Determines whether 'VigorDesc' is DB-Null
        /// </summary>
        public bool IsVigorDescNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets 'VigorDesc' to DB-Null
        /// </summary>
        public void SetVigorDescNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"VigorDesc"</value>
        public static string FieldNameVigorDesc {
            get { return "VigorDesc"; }
        }
        
        /// <summary>
        /// [METLevel] 
        /// </summary>
        public float METLevel {
            // Unlike the calorie columns, this one is unboxed to float, so the column must hold
            // System.Single. A boxed Double throws InvalidCastException here, and the setter
            // stores a Single.
            get { return (float)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Determines whether 'METLevel' is DB-Null
        /// </summary>
        public bool IsMETLevelNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets 'METLevel' to DB-Null
        /// </summary>
        public void SetMETLevelNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"METLevel"</value>
        public static string FieldNameMETLevel {
            get { return "METLevel"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEventActivities via [ActivityEventActivities - ActivEvent_Vigor]
        /// </summary>
        public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
            // Returns null when no ActivityEventActivities parent exists.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_Vigor");
            return (parentRow == null ? null : new ActivityEventActivitiesRow(parentRow));
        }
        
    }
    #endregion
    
}
