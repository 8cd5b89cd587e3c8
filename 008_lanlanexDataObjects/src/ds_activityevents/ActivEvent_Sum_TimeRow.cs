namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_Sum_Time (C1DataRow), view row for  Activity Events page
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_Sum_TimeRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the rowset-name check, so the caller must pass an ActivEvent_Sum_Time row.
        /// </summary>
        internal ActivEvent_Sum_TimeRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_Sum_TimeRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Yields null for a null row or for a row from another view, so check the result
            // before use.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_Sum_Time"))) return null;
            else return new ActivEvent_Sum_TimeRow(c1DataRow);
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
            get { return "ActivEvent_Sum_Time"; }
        }

        /// <summary>
        /// [ActivityEventKey] 
        /// </summary>
        public int ActivityEventKey {
            // Unboxing to int needs the column to hold a boxed Int32; any other numeric type
            // throws InvalidCastException.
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
        /// [Minutes] 
        /// </summary>
        public double Minutes {
            // Column 1 must hold a boxed Double; a Single or Decimal value fails to unbox here.
            get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'Minutes' is DB-Null
        /// </summary>
        public bool IsMinutesNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'Minutes' to DB-Null
        /// </summary>
        public void SetMinutesNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Minutes"</value>
        public static string FieldNameMinutes {
            get { return "Minutes"; }
        }
        
        /// <summary>
        /// [Hours] 
        /// </summary>
        public double Hours {
            // Hours sits at ordinal 2, after Minutes. Reordering the view's columns silently swaps
            // these two values.
            get { return (double)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Determines whether 'Hours' is DB-Null
        /// </summary>
        public bool IsHoursNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets 'Hours' to DB-Null
        /// </summary>
        public void SetHoursNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Hours"</value>
        public static string FieldNameHours {
            get { return "Hours"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEvents via [ActivityEvents - ActivEvent_Sum_Time]
        /// </summary>
        public ActivityEventsRow GetActivityEventsRow() {
            // Returns null when the row has no ActivityEvents parent, so callers must test the
            // result.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Sum_Time");
            return (parentRow == null ? null : new ActivityEventsRow(parentRow));
        }
        
    }
    #endregion
}
