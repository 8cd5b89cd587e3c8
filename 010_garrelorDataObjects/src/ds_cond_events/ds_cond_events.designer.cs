#pragma warning disable 1591

namespace garrelor.DataObjects.ds_cond_events {
	
	
	/// <summary>
	///Represents a strongly typed row of ConditionEventTiming.
	///</summary>
	public class ConditionEventTimingRow {
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ConditionEventTimingRow(C1.Data.C1DataRow row) { _c1DataRow =  row; }

		/// <summary>
		///Create a strongly typed ConditionEventTimingRow or return null.
		///</summary>				
		public static ConditionEventTimingRow Obj(C1.Data.C1DataRow row) { return (row == null || !row.CheckFullRowsetName("ds_cond_events", "ConditionEventTiming")) ? null : new ConditionEventTimingRow(row); }

		/// <summary>
		/// Obtain the underlying C1DataRow object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return this._c1DataRow; } }
		
		
		/// <summary>
		///Returns table view name of 'ConditionEventTiming'.
		///</summary>
		public static string TableViewName { get { return "ConditionEventTiming"; } }

		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventTimingKey').
		///</summary>		
		public int ConditionEventTimingKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventTimingKey').
		///</summary>		
		public bool IsConditionEventTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventTimingKey')'s value to null.
		///</summary>
		public void SetConditionEventTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		///Represents the column name 'ConditionEventTimingKey'.
		///</summary>
		/// <returns>The column name 'ConditionEventTimingKey'.</returns>
		public static string FieldNameConditionEventTimingKey { get { return "ConditionEventTimingKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventKey').
		///</summary>		
		public int ConditionEventKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventKey').
		///</summary>		
		public bool IsConditionEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'ConditionEventKey')'s value to null.
		///</summary>
		public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		///Represents the column name 'ConditionEventKey'.
		///</summary>
		/// <returns>The column name 'ConditionEventKey'.</returns>
		public static string FieldNameConditionEventKey { get { return "ConditionEventKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionPlanTimingKey').
		///</summary>		
		public int ConditionPlanTimingKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionPlanTimingKey').
		///</summary>		
		public bool IsConditionPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'ConditionPlanTimingKey')'s value to null.
		///</summary>
		public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		///Represents the column name 'ConditionPlanTimingKey'.
		///</summary>
		/// <returns>The column name 'ConditionPlanTimingKey'.</returns>
		public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionTime').
		///</summary>		
		public System.DateTime ConditionTime 
		{ 
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'ConditionTime').
		///</summary>		
		public bool IsConditionTimeNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'ConditionTime')'s value to null.
		///</summary>
		public void SetConditionTimeNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		///Represents the column name 'ConditionTime'.
		///</summary>
		/// <returns>The column name 'ConditionTime'.</returns>
		public static string FieldNameConditionTime { get { return "ConditionTime"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'ActiveFlag').
		///</summary>		
		public bool ActiveFlag 
		{ 
            get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'ActiveFlag').
		///</summary>		
		public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'ActiveFlag')'s value to null.
		///</summary>
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		///Represents the column name 'ActiveFlag'.
		///</summary>
		/// <returns>The column name 'ActiveFlag'.</returns>
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventTiming', 'Notes').
		///</summary>		
		public string Notes 
		{ 
            get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventTiming', 'Notes').
		///</summary>		
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(5); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventTiming', 'Notes')'s value to null.
		///</summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(5); }

		/// <summary>
		///Represents the column name 'Notes'.
		///</summary>
		/// <returns>The column name 'Notes'.</returns>
		public static string FieldNameNotes { get { return "Notes"; } }

        /// <summary>
        ///Gets parent row of the ConditionEvents - ConditionEventTiming relation.
        ///</summary>        
        public ConditionEventsRow GetConditionEventsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ConditionEvents - ConditionEventTiming");   return (row == null) ? null : new ConditionEventsRow(row); }

        /// <summary>
        ///Gets child rows of the ConditionEventTiming - ConditionEventScore relation.
        ///</summary>        
        public ConditionEventScoreRow[] GetConditionEventScoreRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("ConditionEventTiming - ConditionEventScore"); int n = rows.Length; ConditionEventScoreRow[] ret = new ConditionEventScoreRow[n]; for (int i = 0; i < n; i++) {ret[i] = new ConditionEventScoreRow(rows[i]);} return ret; }
        
        /// <summary>
		///Represents the name of relation 'ConditionEventTiming - ConditionEventScore'.
		///</summary>
		/// <returns>The name of relation 'ConditionEventTiming - ConditionEventScore'.</returns>
		public static string RelationNameConditionEventTiming___ConditionEventScore { get { return "ConditionEventTiming - ConditionEventScore"; } }      
        /// <summary>
        ///Gets child rows of the ConditionEventTiming - CondEvent_PlanTests relation.
        ///</summary>        
        public CondEvent_PlanTestsRow[] GetCondEvent_PlanTestsRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("ConditionEventTiming - CondEvent_PlanTests"); int n = rows.Length; CondEvent_PlanTestsRow[] ret = new CondEvent_PlanTestsRow[n]; for (int i = 0; i < n; i++) {ret[i] = new CondEvent_PlanTestsRow(rows[i]);} return ret; }
        
        /// <summary>
		///Represents the name of relation 'ConditionEventTiming - CondEvent_PlanTests'.
		///</summary>
		/// <returns>The name of relation 'ConditionEventTiming - CondEvent_PlanTests'.</returns>
		public static string RelationNameConditionEventTiming___CondEvent_PlanTests { get { return "ConditionEventTiming - CondEvent_PlanTests"; } }      
        /// <summary>
        ///Gets child rows of the ConditionEventTiming - CondEvent_Timing_info relation.
        ///</summary>        
        public CondEvent_Timing_infoRow[] GetCondEvent_Timing_infoRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("ConditionEventTiming - CondEvent_Timing_info"); int n = rows.Length; CondEvent_Timing_infoRow[] ret = new CondEvent_Timing_infoRow[n]; for (int i = 0; i < n; i++) {ret[i] = new CondEvent_Timing_infoRow(rows[i]);} return ret; }
        
        /// <summary>
		///Represents the name of relation 'ConditionEventTiming - CondEvent_Timing_info'.
		///</summary>
		/// <returns>The name of relation 'ConditionEventTiming - CondEvent_Timing_info'.</returns>
		public static string RelationNameConditionEventTiming___CondEvent_Timing_info { get { return "ConditionEventTiming - CondEvent_Timing_info"; } }
	}
	
	/// <summary>
	///Represents a strongly typed row of ConditionEventScore.
	///</summary>
	public class ConditionEventScoreRow {
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ConditionEventScoreRow(C1.Data.C1DataRow row) { _c1DataRow =  row; }

		/// <summary>
		///Create a strongly typed ConditionEventScoreRow or return null.
		///</summary>				
		public static ConditionEventScoreRow Obj(C1.Data.C1DataRow row) { return (row == null || !row.CheckFullRowsetName("ds_cond_events", "ConditionEventScore")) ? null : new ConditionEventScoreRow(row); }

		/// <summary>
		/// Obtain the underlying C1DataRow object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return this._c1DataRow; } }
		
		
		/// <summary>
		///Returns table view name of 'ConditionEventScore'.
		///</summary>
		public static string TableViewName { get { return "ConditionEventScore"; } }

		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventScoreKey').
		///</summary>		
		public int ConditionEventScoreKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventScoreKey').
		///</summary>		
		public bool IsConditionEventScoreKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventScoreKey')'s value to null.
		///</summary>
		public void SetConditionEventScoreKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		///Represents the column name 'ConditionEventScoreKey'.
		///</summary>
		/// <returns>The column name 'ConditionEventScoreKey'.</returns>
		public static string FieldNameConditionEventScoreKey { get { return "ConditionEventScoreKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventTimingKey').
		///</summary>		
		public int ConditionEventTimingKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventTimingKey').
		///</summary>		
		public bool IsConditionEventTimingKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ConditionEventTimingKey')'s value to null.
		///</summary>
		public void SetConditionEventTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		///Represents the column name 'ConditionEventTimingKey'.
		///</summary>
		/// <returns>The column name 'ConditionEventTimingKey'.</returns>
		public static string FieldNameConditionEventTimingKey { get { return "ConditionEventTimingKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'TakenFlag').
		///</summary>		
		public bool TakenFlag 
		{ 
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'TakenFlag').
		///</summary>		
		public bool IsTakenFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'TakenFlag')'s value to null.
		///</summary>
		public void SetTakenFlagNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		///Represents the column name 'TakenFlag'.
		///</summary>
		/// <returns>The column name 'TakenFlag'.</returns>
		public static string FieldNameTakenFlag { get { return "TakenFlag"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionPlanTestKey').
		///</summary>		
		public int ConditionPlanTestKey 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ConditionPlanTestKey').
		///</summary>		
		public bool IsConditionPlanTestKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ConditionPlanTestKey')'s value to null.
		///</summary>
		public void SetConditionPlanTestKeyNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		///Represents the column name 'ConditionPlanTestKey'.
		///</summary>
		/// <returns>The column name 'ConditionPlanTestKey'.</returns>
		public static string FieldNameConditionPlanTestKey { get { return "ConditionPlanTestKey"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ReadingNotes').
		///</summary>		
		public string ReadingNotes 
		{ 
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ReadingNotes').
		///</summary>		
		public bool IsReadingNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ReadingNotes')'s value to null.
		///</summary>
		public void SetReadingNotesNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		///Represents the column name 'ReadingNotes'.
		///</summary>
		/// <returns>The column name 'ReadingNotes'.</returns>
		public static string FieldNameReadingNotes { get { return "ReadingNotes"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ActualTestScore').
		///</summary>		
		public float ActualTestScore 
		{ 
            get { return (float)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ActualTestScore').
		///</summary>		
		public bool IsActualTestScoreNull() { return _c1DataRow.IsFieldValueNull(5); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ActualTestScore')'s value to null.
		///</summary>
		public void SetActualTestScoreNull() { _c1DataRow.SetFieldValueNull(5); }

		/// <summary>
		///Represents the column name 'ActualTestScore'.
		///</summary>
		/// <returns>The column name 'ActualTestScore'.</returns>
		public static string FieldNameActualTestScore { get { return "ActualTestScore"; } }
		/// <summary>
		///Gets or sets value in column ('ds_cond_events', 'ConditionEventScore', 'ActualRest').
		///</summary>		
		public int ActualRest 
		{ 
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

		/// <summary>
		///Determines whether there is a value in column ('ds_cond_events', 'ConditionEventScore', 'ActualRest').
		///</summary>		
		public bool IsActualRestNull() { return _c1DataRow.IsFieldValueNull(6); }
		
		/// <summary>
		///Set column ('ds_cond_events', 'ConditionEventScore', 'ActualRest')'s value to null.
		///</summary>
		public void SetActualRestNull() { _c1DataRow.SetFieldValueNull(6); }

		/// <summary>
		///Represents the column name 'ActualRest'.
		///</summary>
		/// <returns>The column name 'ActualRest'.</returns>
		public static string FieldNameActualRest { get { return "ActualRest"; } }

        /// <summary>
        ///Gets parent row of the ConditionEventTiming - ConditionEventScore relation.
        ///</summary>        
        public ConditionEventTimingRow GetConditionEventTimingRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ConditionEventTiming - ConditionEventScore");   return (row == null) ? null : new ConditionEventTimingRow(row); }
	}
	
    /// <summary>
    /// Represents a strongly typed row of CondEvent_Athlete_Info.
    /// </summary>
    public class CondEvent_Athlete_InfoRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal CondEvent_Athlete_InfoRow(C1.Data.C1DataRow row) { _c1DataRow = row; }

        /// <summary>
        /// Create a strongly typed CondEvent_Athlete_InfoRow or return null.
        /// </summary>                
        public static CondEvent_Athlete_InfoRow Obj(C1.Data.C1DataRow row) { return row == null || !row.CheckFullRowsetName("ds_cond_events", "CondEvent_Athlete_Info") ? null : new CondEvent_Athlete_InfoRow(row); }

        /// <summary>
        /// Obtain the underlying C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row{get { return _c1DataRow; }}
        
        /// <summary>
        /// Returns table view name of 'CondEvent_Athlete_Info'.
        /// </summary>
        public static string TableViewName { get { return "CondEvent_Athlete_Info"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupSubjectKey').
        /// </summary>        
        public int TestGroupSubjectKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(0))); }set { _c1DataRow.SetFieldValue(0, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupSubjectKey').
        /// </summary>        
        public bool IsTestGroupSubjectKeyNull() { return(_c1DataRow.IsFieldValueNull(0)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupSubjectKey') value to null.
        /// </summary>
        public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Represents the column name 'TestGroupSubjectKey'.
        /// </summary>
        /// <returns>The column name 'TestGroupSubjectKey'.</returns>        
        public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteName').
        /// </summary>        
        public string AthleteName { get { return((string)(_c1DataRow.GetFieldValueNotNull(1))); }set { _c1DataRow.SetFieldValue(1, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteName').
        /// </summary>        
        public bool IsAthleteNameNull() { return(_c1DataRow.IsFieldValueNull(1)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteName') value to null.
        /// </summary>
        public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// Represents the column name 'AthleteName'.
        /// </summary>
        /// <returns>The column name 'AthleteName'.</returns>        
        public static string FieldNameAthleteName { get { return "AthleteName"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupName').
        /// </summary>        
        public string TestGroupName { get { return((string)(_c1DataRow.GetFieldValueNotNull(2))); }set { _c1DataRow.SetFieldValue(2, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupName').
        /// </summary>        
        public bool IsTestGroupNameNull() { return(_c1DataRow.IsFieldValueNull(2)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'TestGroupName') value to null.
        /// </summary>
        public void SetTestGroupNameNull() { _c1DataRow.SetFieldValueNull(2); }

        /// <summary>
        /// Represents the column name 'TestGroupName'.
        /// </summary>
        /// <returns>The column name 'TestGroupName'.</returns>        
        public static string FieldNameTestGroupName { get { return "TestGroupName"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'Group_Start_Date').
        /// </summary>        
        public System.DateTime Group_Start_Date { get { return((System.DateTime)(_c1DataRow.GetFieldValueNotNull(3))); }set { _c1DataRow.SetFieldValue(3, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'Group_Start_Date').
        /// </summary>        
        public bool IsGroup_Start_DateNull() { return(_c1DataRow.IsFieldValueNull(3)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'Group_Start_Date') value to null.
        /// </summary>
        public void SetGroup_Start_DateNull() { _c1DataRow.SetFieldValueNull(3); }

        /// <summary>
        /// Represents the column name 'Group Start Date'.
        /// </summary>
        /// <returns>The column name 'Group Start Date'.</returns>        
        public static string FieldNameGroup_Start_Date { get { return "Group Start Date"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'StudyName').
        /// </summary>        
        public string StudyName { get { return((string)(_c1DataRow.GetFieldValueNotNull(4))); }set { _c1DataRow.SetFieldValue(4, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'StudyName').
        /// </summary>        
        public bool IsStudyNameNull() { return(_c1DataRow.IsFieldValueNull(4)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'StudyName') value to null.
        /// </summary>
        public void SetStudyNameNull() { _c1DataRow.SetFieldValueNull(4); }

        /// <summary>
        /// Represents the column name 'StudyName'.
        /// </summary>
        /// <returns>The column name 'StudyName'.</returns>        
        public static string FieldNameStudyName { get { return "StudyName"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteKey').
        /// </summary>        
        public int AthleteKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(5))); }set { _c1DataRow.SetFieldValue(5, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteKey').
        /// </summary>        
        public bool IsAthleteKeyNull() { return(_c1DataRow.IsFieldValueNull(5)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Athlete_Info', 'AthleteKey') value to null.
        /// </summary>
        public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(5); }

        /// <summary>
        /// Represents the column name 'AthleteKey'.
        /// </summary>
        /// <returns>The column name 'AthleteKey'.</returns>        
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        /// <summary>
        /// Gets child rows of the CondEvent_Athlete_Info - ConditionEvents relation.
        /// </summary>        
        public ConditionEventsRow[] GetConditionEventsRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("CondEvent_Athlete_Info - ConditionEvents"); int n = rows.Length; ConditionEventsRow[] objs = new ConditionEventsRow[n]; for (int i = 0; i < n; i++) {objs[i] = new ConditionEventsRow(rows[i]);} return objs; }
        
        /// <summary>
        /// Represents the name of relation 'CondEvent_Athlete_Info - ConditionEvents'.
        /// </summary>
        /// <returns>The name of relation 'CondEvent_Athlete_Info - ConditionEvents'.</returns>        
        public static string RelationNameCondEvent_Athlete_Info___ConditionEvents { get { return "CondEvent_Athlete_Info - ConditionEvents"; } }      
        /// <summary>
        /// Gets child rows of the CondEvent_Athlete_Info - CondEvent_PlanDay relation.
        /// </summary>        
        public CondEvent_PlanDayRow[] GetCondEvent_PlanDayRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("CondEvent_Athlete_Info - CondEvent_PlanDay"); int n = rows.Length; CondEvent_PlanDayRow[] objs = new CondEvent_PlanDayRow[n]; for (int i = 0; i < n; i++) {objs[i] = new CondEvent_PlanDayRow(rows[i]);} return objs; }
        
        /// <summary>
        /// Represents the name of relation 'CondEvent_Athlete_Info - CondEvent_PlanDay'.
        /// </summary>
        /// <returns>The name of relation 'CondEvent_Athlete_Info - CondEvent_PlanDay'.</returns>        
        public static string RelationNameCondEvent_Athlete_Info___CondEvent_PlanDay { get { return "CondEvent_Athlete_Info - CondEvent_PlanDay"; } }    
         
    }

    /// <summary>
    /// Represents a strongly typed row of CondEvent_PlanDay.
    /// </summary>
    public class CondEvent_PlanDayRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal CondEvent_PlanDayRow(C1.Data.C1DataRow row) { _c1DataRow = row; }

        /// <summary>
        /// Create a strongly typed CondEvent_PlanDayRow or return null.
        /// </summary>                
        public static CondEvent_PlanDayRow Obj(C1.Data.C1DataRow row) { return row == null || !row.CheckFullRowsetName("ds_cond_events", "CondEvent_PlanDay") ? null : new CondEvent_PlanDayRow(row); }

        /// <summary>
        /// Obtain the underlying C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row{get { return _c1DataRow; }}
        
        /// <summary>
        /// Returns table view name of 'CondEvent_PlanDay'.
        /// </summary>
        public static string TableViewName { get { return "CondEvent_PlanDay"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanDayKey').
        /// </summary>        
        public int ConditionPlanDayKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(0))); }set { _c1DataRow.SetFieldValue(0, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanDayKey').
        /// </summary>        
        public bool IsConditionPlanDayKeyNull() { return(_c1DataRow.IsFieldValueNull(0)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanDayKey') value to null.
        /// </summary>
        public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Represents the column name 'ConditionPlanDayKey'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanDayKey'.</returns>        
        public static string FieldNameConditionPlanDayKey { get { return "ConditionPlanDayKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanDay', 'AthleteKey').
        /// </summary>        
        public int AthleteKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(1))); }set { _c1DataRow.SetFieldValue(1, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanDay', 'AthleteKey').
        /// </summary>        
        public bool IsAthleteKeyNull() { return(_c1DataRow.IsFieldValueNull(1)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanDay', 'AthleteKey') value to null.
        /// </summary>
        public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// Represents the column name 'AthleteKey'.
        /// </summary>
        /// <returns>The column name 'AthleteKey'.</returns>        
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanDay', 'DayNbr').
        /// </summary>        
        public int DayNbr { get { return((int)(_c1DataRow.GetFieldValueNotNull(2))); }set { _c1DataRow.SetFieldValue(2, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanDay', 'DayNbr').
        /// </summary>        
        public bool IsDayNbrNull() { return(_c1DataRow.IsFieldValueNull(2)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanDay', 'DayNbr') value to null.
        /// </summary>
        public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(2); }

        /// <summary>
        /// Represents the column name 'DayNbr'.
        /// </summary>
        /// <returns>The column name 'DayNbr'.</returns>        
        public static string FieldNameDayNbr { get { return "DayNbr"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanDay', 'Plan_Day').
        /// </summary>        
        public string Plan_Day { get { return((string)(_c1DataRow.GetFieldValueNotNull(3))); }set { _c1DataRow.SetFieldValue(3, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanDay', 'Plan_Day').
        /// </summary>        
        public bool IsPlan_DayNull() { return(_c1DataRow.IsFieldValueNull(3)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanDay', 'Plan_Day') value to null.
        /// </summary>
        public void SetPlan_DayNull() { _c1DataRow.SetFieldValueNull(3); }

        /// <summary>
        /// Represents the column name 'Plan Day'.
        /// </summary>
        /// <returns>The column name 'Plan Day'.</returns>        
        public static string FieldNamePlan_Day { get { return "Plan Day"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanName').
        /// </summary>        
        public string ConditionPlanName { get { return((string)(_c1DataRow.GetFieldValueNotNull(4))); }set { _c1DataRow.SetFieldValue(4, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanName').
        /// </summary>        
        public bool IsConditionPlanNameNull() { return(_c1DataRow.IsFieldValueNull(4)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanDay', 'ConditionPlanName') value to null.
        /// </summary>
        public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(4); }

        /// <summary>
        /// Represents the column name 'ConditionPlanName'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanName'.</returns>        
        public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }
        /// <summary>
        /// Gets parent row of the CondEvent_Athlete_Info - CondEvent_PlanDay relation.
        /// </summary>        
        public CondEvent_Athlete_InfoRow GetCondEvent_Athlete_InfoRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("CondEvent_Athlete_Info - CondEvent_PlanDay");   return (row == null) ? null : new CondEvent_Athlete_InfoRow(row); }
    }
    
    /// <summary>
    /// Represents a strongly typed row of CondEvent_Status.
    /// </summary>
    public class CondEvent_StatusRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal CondEvent_StatusRow(C1.Data.C1DataRow row) { _c1DataRow = row; }

        /// <summary>
        /// Create a strongly typed CondEvent_StatusRow or return null.
        /// </summary>                
        public static CondEvent_StatusRow Obj(C1.Data.C1DataRow row) { return row == null || !row.CheckFullRowsetName("ds_cond_events", "CondEvent_Status") ? null : new CondEvent_StatusRow(row); }

        /// <summary>
        /// Obtain the underlying C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row{get { return _c1DataRow; }}
        
        /// <summary>
        /// Returns table view name of 'CondEvent_Status'.
        /// </summary>
        public static string TableViewName { get { return "CondEvent_Status"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Status', 'EvenStatusKey').
        /// </summary>        
        public int EvenStatusKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(0))); }set { _c1DataRow.SetFieldValue(0, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Status', 'EvenStatusKey').
        /// </summary>        
        public bool IsEvenStatusKeyNull() { return(_c1DataRow.IsFieldValueNull(0)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Status', 'EvenStatusKey') value to null.
        /// </summary>
        public void SetEvenStatusKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Represents the column name 'EvenStatusKey'.
        /// </summary>
        /// <returns>The column name 'EvenStatusKey'.</returns>        
        public static string FieldNameEvenStatusKey { get { return "EvenStatusKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_Status', 'EventStatusDesc').
        /// </summary>        
        public string EventStatusDesc { get { return((string)(_c1DataRow.GetFieldValueNotNull(1))); }set { _c1DataRow.SetFieldValue(1, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_Status', 'EventStatusDesc').
        /// </summary>        
        public bool IsEventStatusDescNull() { return(_c1DataRow.IsFieldValueNull(1)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_Status', 'EventStatusDesc') value to null.
        /// </summary>
        public void SetEventStatusDescNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// Represents the column name 'EventStatusDesc'.
        /// </summary>
        /// <returns>The column name 'EventStatusDesc'.</returns>        
        public static string FieldNameEventStatusDesc { get { return "EventStatusDesc"; } }
    }

    /// <summary>
    /// Represents a strongly typed row of CondEvent_PlanTiming.
    /// </summary>
    public class CondEvent_PlanTimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal CondEvent_PlanTimingRow(C1.Data.C1DataRow row) { _c1DataRow = row; }

        /// <summary>
        /// Create a strongly typed CondEvent_PlanTimingRow or return null.
        /// </summary>                
        public static CondEvent_PlanTimingRow Obj(C1.Data.C1DataRow row) { return row == null || !row.CheckFullRowsetName("ds_cond_events", "CondEvent_PlanTiming") ? null : new CondEvent_PlanTimingRow(row); }

        /// <summary>
        /// Obtain the underlying C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row{get { return _c1DataRow; }}
        
        /// <summary>
        /// Returns table view name of 'CondEvent_PlanTiming'.
        /// </summary>
        public static string TableViewName { get { return "CondEvent_PlanTiming"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanTimingKey').
        /// </summary>        
        public int ConditionPlanTimingKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(0))); }set { _c1DataRow.SetFieldValue(0, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanTimingKey').
        /// </summary>        
        public bool IsConditionPlanTimingKeyNull() { return(_c1DataRow.IsFieldValueNull(0)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanTimingKey') value to null.
        /// </summary>
        public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Represents the column name 'ConditionPlanTimingKey'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanTimingKey'.</returns>        
        public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionEventKey').
        /// </summary>        
        public int ConditionEventKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(1))); }set { _c1DataRow.SetFieldValue(1, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionEventKey').
        /// </summary>        
        public bool IsConditionEventKeyNull() { return(_c1DataRow.IsFieldValueNull(1)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionEventKey') value to null.
        /// </summary>
        public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// Represents the column name 'ConditionEventKey'.
        /// </summary>
        /// <returns>The column name 'ConditionEventKey'.</returns>        
        public static string FieldNameConditionEventKey { get { return "ConditionEventKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanDayKey').
        /// </summary>        
        public int ConditionPlanDayKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(2))); }set { _c1DataRow.SetFieldValue(2, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanDayKey').
        /// </summary>        
        public bool IsConditionPlanDayKeyNull() { return(_c1DataRow.IsFieldValueNull(2)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionPlanDayKey') value to null.
        /// </summary>
        public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        /// <summary>
        /// Represents the column name 'ConditionPlanDayKey'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanDayKey'.</returns>        
        public static string FieldNameConditionPlanDayKey { get { return "ConditionPlanDayKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'DayNbr').
        /// </summary>        
        public int DayNbr { get { return((int)(_c1DataRow.GetFieldValueNotNull(3))); }set { _c1DataRow.SetFieldValue(3, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'DayNbr').
        /// </summary>        
        public bool IsDayNbrNull() { return(_c1DataRow.IsFieldValueNull(3)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'DayNbr') value to null.
        /// </summary>
        public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(3); }

        /// <summary>
        /// Represents the column name 'DayNbr'.
        /// </summary>
        /// <returns>The column name 'DayNbr'.</returns>        
        public static string FieldNameDayNbr { get { return "DayNbr"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'Plan_Timing').
        /// </summary>        
        public string Plan_Timing { get { return((string)(_c1DataRow.GetFieldValueNotNull(4))); }set { _c1DataRow.SetFieldValue(4, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'Plan_Timing').
        /// </summary>        
        public bool IsPlan_TimingNull() { return(_c1DataRow.IsFieldValueNull(4)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'Plan_Timing') value to null.
        /// </summary>
        public void SetPlan_TimingNull() { _c1DataRow.SetFieldValueNull(4); }

        /// <summary>
        /// Represents the column name 'Plan Timing'.
        /// </summary>
        /// <returns>The column name 'Plan Timing'.</returns>        
        public static string FieldNamePlan_Timing { get { return "Plan Timing"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionTimingDesc').
        /// </summary>        
        public string ConditionTimingDesc { get { return((string)(_c1DataRow.GetFieldValueNotNull(5))); }set { _c1DataRow.SetFieldValue(5, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionTimingDesc').
        /// </summary>        
        public bool IsConditionTimingDescNull() { return(_c1DataRow.IsFieldValueNull(5)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTiming', 'ConditionTimingDesc') value to null.
        /// </summary>
        public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(5); }

        /// <summary>
        /// Represents the column name 'ConditionTimingDesc'.
        /// </summary>
        /// <returns>The column name 'ConditionTimingDesc'.</returns>        
        public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }
        /// <summary>
        /// Gets parent row of the ConditionEvents - CondEvent_PlanTiming relation.
        /// </summary>        
        public ConditionEventsRow GetConditionEventsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ConditionEvents - CondEvent_PlanTiming");   return (row == null) ? null : new ConditionEventsRow(row); }
    }

    /// <summary>
    /// Represents a strongly typed row of CondEvent_PlanTests.
    /// </summary>
    public class CondEvent_PlanTestsRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal CondEvent_PlanTestsRow(C1.Data.C1DataRow row) { _c1DataRow = row; }

        /// <summary>
        /// Create a strongly typed CondEvent_PlanTestsRow or return null.
        /// </summary>                
        public static CondEvent_PlanTestsRow Obj(C1.Data.C1DataRow row) { return row == null || !row.CheckFullRowsetName("ds_cond_events", "CondEvent_PlanTests") ? null : new CondEvent_PlanTestsRow(row); }

        /// <summary>
        /// Obtain the underlying C1DataRow object.
        /// </summary>
        public C1.Data.C1DataRow Row{get { return _c1DataRow; }}
        
        /// <summary>
        /// Returns table view name of 'CondEvent_PlanTests'.
        /// </summary>
        public static string TableViewName { get { return "CondEvent_PlanTests"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTestKey').
        /// </summary>        
        public int ConditionPlanTestKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(0))); }set { _c1DataRow.SetFieldValue(0, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTestKey').
        /// </summary>        
        public bool IsConditionPlanTestKeyNull() { return(_c1DataRow.IsFieldValueNull(0)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTestKey') value to null.
        /// </summary>
        public void SetConditionPlanTestKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Represents the column name 'ConditionPlanTestKey'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanTestKey'.</returns>        
        public static string FieldNameConditionPlanTestKey { get { return "ConditionPlanTestKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionEventTimingKey').
        /// </summary>        
        public int ConditionEventTimingKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(1))); }set { _c1DataRow.SetFieldValue(1, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionEventTimingKey').
        /// </summary>        
        public bool IsConditionEventTimingKeyNull() { return(_c1DataRow.IsFieldValueNull(1)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionEventTimingKey') value to null.
        /// </summary>
        public void SetConditionEventTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// Represents the column name 'ConditionEventTimingKey'.
        /// </summary>
        /// <returns>The column name 'ConditionEventTimingKey'.</returns>        
        public static string FieldNameConditionEventTimingKey { get { return "ConditionEventTimingKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTimingKey').
        /// </summary>        
        public int ConditionPlanTimingKey { get { return((int)(_c1DataRow.GetFieldValueNotNull(2))); }set { _c1DataRow.SetFieldValue(2, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTimingKey').
        /// </summary>        
        public bool IsConditionPlanTimingKeyNull() { return(_c1DataRow.IsFieldValueNull(2)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanTimingKey') value to null.
        /// </summary>
        public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        /// <summary>
        /// Represents the column name 'ConditionPlanTimingKey'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanTimingKey'.</returns>        
        public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanName').
        /// </summary>        
        public string ConditionPlanName { get { return((string)(_c1DataRow.GetFieldValueNotNull(3))); }set { _c1DataRow.SetFieldValue(3, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanName').
        /// </summary>        
        public bool IsConditionPlanNameNull() { return(_c1DataRow.IsFieldValueNull(3)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionPlanName') value to null.
        /// </summary>
        public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(3); }

        /// <summary>
        /// Represents the column name 'ConditionPlanName'.
        /// </summary>
        /// <returns>The column name 'ConditionPlanName'.</returns>        
        public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'DayNbr').
        /// </summary>        
        public int DayNbr { get { return((int)(_c1DataRow.GetFieldValueNotNull(4))); }set { _c1DataRow.SetFieldValue(4, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'DayNbr').
        /// </summary>        
        public bool IsDayNbrNull() { return(_c1DataRow.IsFieldValueNull(4)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'DayNbr') value to null.
        /// </summary>
        public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(4); }

        /// <summary>
        /// Represents the column name 'DayNbr'.
        /// </summary>
        /// <returns>The column name 'DayNbr'.</returns>        
        public static string FieldNameDayNbr { get { return "DayNbr"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionTimingDesc').
        /// </summary>        
        public string ConditionTimingDesc { get { return((string)(_c1DataRow.GetFieldValueNotNull(5))); }set { _c1DataRow.SetFieldValue(5, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionTimingDesc').
        /// </summary>        
        public bool IsConditionTimingDescNull() { return(_c1DataRow.IsFieldValueNull(5)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'ConditionTimingDesc') value to null.
        /// </summary>
        public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(5); }

        /// <summary>
        /// Represents the column name 'ConditionTimingDesc'.
        /// </summary>
        /// <returns>The column name 'ConditionTimingDesc'.</returns>        
        public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }

        /// <summary>
        /// Gets or sets value in column ('ds_cond_events', 'CondEvent_PlanTests', 'Fitness_Test').
        /// </summary>        
        public string Fitness_Test { get { return((string)(_c1DataRow.GetFieldValueNotNull(6))); }set { _c1DataRow.SetFieldValue(6, value); }}

        /// <summary>
        /// Determines whether there is a value in column ('ds_cond_events', 'CondEvent_PlanTests', 'Fitness_Test').
        /// </summary>        
        public bool IsFitness_TestNull() { return(_c1DataRow.IsFieldValueNull(6)); }

        /// <summary>
        /// Set column ('ds_cond_events', 'CondEvent_PlanTests', 'Fitness_Test') value to null.
        /// </summary>
        public void SetFitness_TestNull() { _c1DataRow.SetFieldValueNull(6); }

        /// <summary>
        /// Represents the column name 'Fitness Test'.
        /// </summary>
        /// <returns>The column name 'Fitness Test'.</returns>        
        public static string FieldNameFitness_Test { get { return "Fitness Test"; } }
        /// <summary>
        /// Gets parent row of the ConditionEventTiming - CondEvent_PlanTests relation.
        /// </summary>        
        public ConditionEventTimingRow GetConditionEventTimingRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ConditionEventTiming - CondEvent_PlanTests");   return (row == null) ? null : new ConditionEventTimingRow(row); }
    }
	
}
#pragma warning restore 1591
