namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_F_EventCal (C1DataRow), view row for  Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_F_EventCalRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check is made; prefer Obj for rows of unknown origin.
        /// </summary>
        internal ActivEvent_F_EventCalRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_F_EventCalRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Null for a null row or for a row from another view, so check the result.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_F_EventCal"))) return null;
            else return new ActivEvent_F_EventCalRow(c1DataRow);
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
            get { return "ActivEvent_F_EventCal"; }
        }

        /// <summary>
        /// [ActivityEventKey] 
        /// </summary>
        public int ActivityEventKey {
            // The key at ordinal 0 must unbox as Int32.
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
        /// [Fem Event Calories] 
        /// </summary>
        public double Fem_Event_Calories {
            // Column 1 must hold a boxed Double. Its name contains spaces; see
            // FieldNameFem_Event_Calories.
            get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'Fem Event Calories' is DB-Null
        /// </summary>
        public bool IsFem_Event_CaloriesNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'Fem Event Calories' to DB-Null
        /// </summary>
        public void SetFem_Event_CaloriesNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Fem Event Calories"</value>
        public static string FieldNameFem_Event_Calories {
            get { return "Fem Event Calories"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEvents via [ActivityEvents - ActivEvent_F_EventCal]
        /// </summary>
        public ActivityEventsRow GetActivityEventsRow() {
            // Returns null when there is no ActivityEvents parent.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEvents - ActivEvent_F_EventCal");
            return (parentRow == null ? null : new ActivityEventsRow(parentRow));
        }
        
    }
    #endregion
    
}
