namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_M_ActivCal (C1DataRow), view row for  Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_M_ActivCalRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Bypasses the view-name check that Obj performs.
        /// </summary>
        internal ActivEvent_M_ActivCalRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_M_ActivCalRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or for a row from another rowset, so callers must check.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_M_ActivCal"))) return null;
            else return new ActivEvent_M_ActivCalRow(c1DataRow);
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
            get { return "ActivEvent_M_ActivCal"; }
        }

        /// <summary>
        /// [ActivityEventActivityKey] 
        /// </summary>
        public int ActivityEventActivityKey {
            // The column must unbox as Int32, and ordinal 0 must stay this key.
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
        /// [Mal Activity Calories] 
        /// </summary>
        public double Mal_Activity_Calories {
            // Column 1 must be a boxed Double to unbox. The spaced source name is given by
            // FieldNameMal_Activity_Calories.
            get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'Mal Activity Calories' is DB-Null
        /// </summary>
        public bool IsMal_Activity_CaloriesNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'Mal Activity Calories' to DB-Null
        /// </summary>
        public void SetMal_Activity_CaloriesNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Mal Activity Calories"</value>
        public static string FieldNameMal_Activity_Calories {
            get { return "Mal Activity Calories"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEventActivities via [ActivityEventActivities - ActivEvent_M_ActivCal]
        /// </summary>
        public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
            // Unlike the event-calorie views, this view's parent is ActivityEventActivities, not
            // ActivityEvents. Returns null if there is none.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_M_ActivCal");
            return (parentRow == null ? null : new ActivityEventActivitiesRow(parentRow));
        }
        
    }
    #endregion
}
