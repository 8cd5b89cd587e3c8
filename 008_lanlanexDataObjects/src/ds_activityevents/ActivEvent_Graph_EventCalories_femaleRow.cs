namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_Graph_EventCalories_female (C1DataRow), view row for  Activity Events Plotting.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_Graph_EventCalories_femaleRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the rowset check; use Obj to validate unknown rows.
        /// </summary>
        internal ActivEvent_Graph_EventCalories_femaleRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_Graph_EventCalories_femaleRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or for a row from another view.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_Graph_EventCalories_female"))) return null;
            else return new ActivEvent_Graph_EventCalories_femaleRow(c1DataRow);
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
            get { return "ActivEvent_Graph_EventCalories_female"; }
        }

        /// <summary>
        /// [ActivityEventKey] 
        /// </summary>
        public int ActivityEventKey {
            // This graph view has no relation accessor, so ActivityEventKey is the only link back
            // to the event.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityEventKey' is DB-Null
        /// </summary>
        public bool IsActivityEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets 'ActivityEventKey' to DB-Null
        /// </summary>
        public void SetActivityEventKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityEventKey"</value>
        public static string FieldNameActivityEventKey {
            get { return "ActivityEventKey"; }
        }
        
        /// <summary>
        /// [AthleteName] 
        /// </summary>
        public string AthleteName {
            // Unboxes to string. Check IsAthleteNameNull for DB-Null.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'AthleteName' is DB-Null
        /// </summary>
        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'AthleteName' to DB-Null
        /// </summary>
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"AthleteName"</value>
        public static string FieldNameAthleteName {
            get { return "AthleteName"; }
        }
        
        /// <summary>
        /// [EventDate] 
        /// </summary>
        public System.DateTime EventDate {
            // Column 2 must hold a boxed DateTime, or the unbox throws InvalidCastException.
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Determines whether 'EventDate' is DB-Null
        /// </summary>
        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets 'EventDate' to DB-Null
        /// </summary>
        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"EventDate"</value>
        public static string FieldNameEventDate {
            get { return "EventDate"; }
        }
        
        /// <summary>
        /// [ActivityPlanTitle] 
        /// </summary>
        public string ActivityPlanTitle {
            // Plan title sits at ordinal 3, ahead of the calorie value at 4.
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityPlanTitle' is DB-Null
        /// </summary>
        public bool IsActivityPlanTitleNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Sets 'ActivityPlanTitle' to DB-Null
        /// </summary>
        public void SetActivityPlanTitleNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityPlanTitle"</value>
        public static string FieldNameActivityPlanTitle {
            get { return "ActivityPlanTitle"; }
        }
        
        /// <summary>
        /// [Fem Event Calories] 
        /// </summary>
        public double Fem_Event_Calories {
            // The calorie value is at ordinal 4 here, not 1 as in ActivEvent_F_EventCal, so
            // ordinals cannot be shared between the two views.
            get { return (double)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        /// <summary>
        /// Determines whether 'Fem Event Calories' is DB-Null
        /// </summary>
        public bool IsFem_Event_CaloriesNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Sets 'Fem Event Calories' to DB-Null
        /// </summary>
        public void SetFem_Event_CaloriesNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Fem Event Calories"</value>
        public static string FieldNameFem_Event_Calories {
            // The name contains spaces and must match the view column exactly.
            get { return "Fem Event Calories"; }
        }
        
    }
    #endregion
    
}
