namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_M_EventCal (C1DataRow), view row for  Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_M_EventCalRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check is made here; Obj is the checked way to wrap a row.
        /// </summary>
        internal ActivEvent_M_EventCalRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_M_EventCalRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Null comes back for a null row or for a row not in
            // ds_activityevents/ActivEvent_M_EventCal.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_M_EventCal"))) return null;
            else return new ActivEvent_M_EventCalRow(c1DataRow);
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
            get { return "ActivEvent_M_EventCal"; }
        }

        /// <summary>
        /// [ActivityEventKey] 
        /// </summary>
        public int ActivityEventKey {
            // Key at ordinal 0 must stay first in the view for this index to hold.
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
        /// [Mal Event Calories] 
        /// </summary>
        public double Mal_Event_Calories {
            // The column name contains spaces ("Mal Event Calories"), hence the underscores in the
            // property name. Code that looks columns up by name must use
            // FieldNameMal_Event_Calories.
            get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'Mal Event Calories' is DB-Null
        /// </summary>
        public bool IsMal_Event_CaloriesNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'Mal Event Calories' to DB-Null
        /// </summary>
        public void SetMal_Event_CaloriesNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Mal Event Calories"</value>
        public static string FieldNameMal_Event_Calories {
            get { return "Mal Event Calories"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEvents via [ActivityEvents - ActivEvent_M_EventCal]
        /// </summary>
        public ActivityEventsRow GetActivityEventsRow() {
            // Null when no parent event matches, so test before dereferencing.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEvents - ActivEvent_M_EventCal");
            return (parentRow == null ? null : new ActivityEventsRow(parentRow));
        }
        
    }
    #endregion
    
}
