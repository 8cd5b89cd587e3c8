namespace lanlanex.DataObjects.ds_workdistance {
    
    
    #region Fields, Relations 
    /// <summary>
    /// Represents Row of Exer_Athlete_Info (C1DataRow), view row for Athlete Work screen.
    /// Maintains strongly typed Fields and Relations properties.
    /// </summary>
    public class Exer_Athlete_InfoRow {
        
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the ds_workdistance rowset check that Obj performs.
        /// </summary>
        internal Exer_Athlete_InfoRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Get object form C1.Data.C1DataRow
        /// </summary>
        public static Exer_Athlete_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
            // This view belongs to ds_workdistance, not ds_activityevents. Returns null for a null
            // row or for a mismatch.
            if ((c1DataRow == null) || (!c1DataRow.CheckFullRowsetName("ds_workdistance", "Exer_Athlete_Info"))) return null;
            else return new Exer_Athlete_InfoRow(c1DataRow);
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
            get { return "Exer_Athlete_Info"; }
        }

        /// <summary>
        /// [AthleteKey] 
        /// </summary>
        public int AthleteKey {
            // Column 0 must unbox as Int32.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Determines whether 'AthleteKey' is DB-Null
        /// </summary>
        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets 'AthleteKey' to DB-Null
        /// </summary>
        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"AthleteKey"</value>
        public static string FieldNameAthleteKey {
            get { return "AthleteKey"; }
        }
        
        /// <summary>
        /// [AthleteName] 
        /// </summary>
        public string AthleteName {
            // Unboxes to string. Check IsAthleteNameNull first.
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
        /// [UOMClassKey] 
        /// </summary>
        public int UOMClassKey {
            // Column 2 must unbox as Int32. It is the key the Exer_UOMclass relation follows.
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        /// <summary>
        /// Determines whether 'UOMClassKey' is DB-Null
        /// </summary>
        public bool IsUOMClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Sets 'UOMClassKey' to DB-Null
        /// </summary>
        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Name of underlying IC1DataColumn in C1DataTable (C1ViewAdapter)
        /// </summary>
        /// <value>"UOMClassKey"</value>
        public static string FieldNameUOMClassKey {
            get { return "UOMClassKey"; }
        }
        
        /// <summary>
        /// Child rows of ExerciseWorkDistance via [Exer_Athlete_Info - ExerciseWorkDistance]
        /// </summary>
        public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows() {
            // Each child row is wrapped in turn, so the result holds one ExerciseWorkDistanceRow
            // per child, in the order GetChildRows gives them.
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Exer_Athlete_Info - ExerciseWorkDistance");
            int _len = childRows.Length;
            ExerciseWorkDistanceRow[] rows = new ExerciseWorkDistanceRow[_len];
            for (int i=0; i<_len; i++) {
                rows[i] = new ExerciseWorkDistanceRow(childRows[i]);
            }
            return rows;
        }

        /// <summary>
        /// Exposes the relation name so callers avoid repeating the literal. It must match the
        /// string used in GetExerciseWorkDistanceRows.
        /// </summary>
        public static string RelationNameExer_Athlete_Info___ExerciseWorkDistance {
            get { return "Exer_Athlete_Info - ExerciseWorkDistance"; }
        }
        
        /// <summary>
        /// Parent row of Exer_UOMclass via [Exer_UOMclass - Exer_Athlete_Info]
        /// </summary>
        public Exer_UOMclassRow GetExer_UOMclassRow() {
            // Returns null when no Exer_UOMclass parent matches.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Exer_UOMclass - Exer_Athlete_Info");
            return (parentRow == null ? null : new Exer_UOMclassRow(parentRow));
        }
        
    }
    #endregion
}
