namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_Activ_Info (C1DataRow), view row for  Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_Activ_InfoRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal, so only this assembly can wrap a row without the rowset check that Obj makes.
        /// </summary>
        internal ActivEvent_Activ_InfoRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_Activ_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null both for a null row and for a row from any other view, so callers must
            // test the result before use.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_Activ_Info"))) return null;
            else return new ActivEvent_Activ_InfoRow(c1DataRow);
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
            get { return "ActivEvent_Activ_Info"; }
        }

        /// <summary>
        /// [ActivityEventActivityKey] 
        /// </summary>
        public int ActivityEventActivityKey {
            // Column 0 by position, so this ordinal must match the view's column order. Call
            // IsActivityEventActivityKeyNull first to tell a DB-Null apart.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityEventActivityKey' is DB-Null
        /// </summary>
        public bool IsActivityEventActivityKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets 'ActivityEventActivityKey' to DB-Null
        /// </summary>
        public void SetActivityEventActivityKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityEventActivityKey"</value>
        public static string FieldNameActivityEventActivityKey {
            get { return "ActivityEventActivityKey"; }
        }
        
        /// <summary>
        /// [ActivityDesc] 
        /// </summary>
        public string ActivityDesc {
            // Unboxes column 1 straight to string. Use IsActivityDescNull to detect DB-Null
            // instead of relying on this getter.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'ActivityDesc' is DB-Null
        /// </summary>
        public bool IsActivityDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'ActivityDesc' to DB-Null
        /// </summary>
        public void SetActivityDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"ActivityDesc"</value>
        public static string FieldNameActivityDesc {
            get { return "ActivityDesc"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEventActivities via [ActivityEventActivities - ActivEvent_Activ_Info]
        /// </summary>
        public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
            // The relation name must match the data set's relation exactly, spaces and hyphen
            // included. If there is no parent, this returns null rather than throwing.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_Activ_Info");
            return (parentRow == null ? null : new ActivityEventActivitiesRow(parentRow));
        }
        
    }
    #endregion
    
}
