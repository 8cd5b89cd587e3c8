namespace lanlanex.DataObjects.ds_activityevents {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of ActivEvent_F_ActivCal (C1DataRow), view row for  Activity Events page.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class ActivEvent_F_ActivCalRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the view-name check that Obj makes.
        /// </summary>
        internal ActivEvent_F_ActivCalRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static ActivEvent_F_ActivCalRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Returns null for a null row or for a row from a different rowset.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_activityevents", "ActivEvent_F_ActivCal"))) return null;
            else return new ActivEvent_F_ActivCalRow(c1DataRow);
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
            get { return "ActivEvent_F_ActivCal"; }
        }

        /// <summary>
        /// [ActivityEventActivityKey] 
        /// </summary>
        public int ActivityEventActivityKey {
            // Column 0 must unbox as Int32.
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
        /// [Fem Activity Calories] 
        /// </summary>
        public double Fem_Activity_Calories {
            // Column 1 must hold a boxed Double. The source name has spaces; use
            // FieldNameFem_Activity_Calories for lookups.
            get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        /// <summary>
        /// Determines whether 'Fem Activity Calories' is DB-Null
        /// </summary>
        public bool IsFem_Activity_CaloriesNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Sets 'Fem Activity Calories' to DB-Null
        /// </summary>
        public void SetFem_Activity_CaloriesNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"Fem Activity Calories"</value>
        public static string FieldNameFem_Activity_Calories {
            get { return "Fem Activity Calories"; }
        }
        
        /// <summary>
        /// Parent row of ActivityEventActivities via [ActivityEventActivities - ActivEvent_F_ActivCal]
        /// </summary>
        public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
            // Links to ActivityEventActivities; returns null if the parent is absent.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_F_ActivCal");
            return (parentRow == null ? null : new ActivityEventActivitiesRow(parentRow));
        }
        
    }
    #endregion
}
