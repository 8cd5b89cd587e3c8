namespace lanlanex.DataObjects.ds_activityevents
{
	/// <summary>
	/// ActivityEventActivitiesRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivityEventActivitiesRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj or
		/// ActivityEventsRow.GetActivityEventActivitiesRows.
		/// </summary>
		internal ActivityEventActivitiesRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivityEventActivitiesRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivityEventActivities"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivityEventActivities"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventActivityKey field.
		/// </summary>
		public int ActivityEventActivityKey
		{
			// Ordinal 0 is the parent key for duration, info, calorie and vigor child rows.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityEventActivityKey is null.
		/// </summary>
		public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the ActivityEventActivityKey to null.
		/// </summary>
		public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the ActivityEventActivityKey field.
		/// </summary>
		public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventKey field.
		/// </summary>
		public int ActivityEventKey
		{
			// Ordinal 1 links back to the owning ActivityEventsRow.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityEventKey is null.
		/// </summary>
		public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the ActivityEventKey to null.
		/// </summary>
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the ActivityEventKey field.
		/// </summary>
		public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityPlanActivityKey field.
		/// </summary>
		public int ActivityPlanActivityKey
		{
			// Ordinal 2 must match the column order of the ActivityEventActivities view.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityPlanActivityKey is null.
		/// </summary>
		public bool IsActivityPlanActivityKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		/// Sets the ActivityPlanActivityKey to null.
		/// </summary>
		public void SetActivityPlanActivityKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		
		/// <summary>
		/// Gets the name of the ActivityPlanActivityKey field.
		/// </summary>
		public static string FieldNameActivityPlanActivityKey { get { return "ActivityPlanActivityKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the Notes field.
		/// </summary>
		public string Notes
		{
			// Test IsNotesNull first; the getter cannot return null.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value);}
		}
		
		/// <summary>
		/// Returns true if the Notes is null.
		/// </summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		/// Sets the Notes to null.
		/// </summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }
		
		/// <summary>
		/// Gets the name of the Notes field.
		/// </summary>
		public static string FieldNameNotes { get { return "Notes"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the DoneFlag field.
		/// </summary>
		public bool DoneFlag
		{
			// Reading a null DoneFlag through this getter fails on the cast to bool, so a null
			// flag is not read as false; check IsDoneFlagNull first.
			get { return (bool)(_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value);}
		}
		
		/// <summary>
		/// Returns true if the DoneFlag is null.
		/// </summary>
		public bool IsDoneFlagNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		/// Sets the DoneFlag to null.
		/// </summary>
		public void SetDoneFlagNull() { _c1DataRow.SetFieldValueNull(4); }
		
		/// <summary>
		/// Gets the name of the DoneFlag field.
		/// </summary>
		public static string FieldNameDoneFlag { get { return "DoneFlag"; } }
	
		
		/// <summary>
		/// GetActivityEventsRow method returns the parent ActivityEventsRow object.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventsRow GetActivityEventsRow() 
		{
			// Returns null when no parent event row matches ActivityEventKey.
			C1.Data.C1DataRow data = this._c1DataRow.GetParentRow("ActivityEvents - ActivityEventActivities");
			if (data == null) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow(data);
		}
		
		/// <summary>
		/// GetActivityEventDurationRows method returns an array of ActivityEventDurationRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow[] GetActivityEventDurationRows() 
		{
			// Inverse of ActivityEventDurationRow.GetActivityEventActivitiesRow; both use the same
			// relation name string.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEventActivities - ActivityEventDuration");
			int iMax = data.Length;
			// Empty input gives an empty array, never null.
			lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEventActivities - ActivityEventDuration parent-child relation.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivityEventDuration { get { return "ActivityEventActivities - ActivityEventDuration"; } }
	
		
		/// <summary>
		/// GetActivEvent_Activ_InfoRows method returns an array of ActivEvent_Activ_InfoRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_Activ_InfoRow[] GetActivEvent_Activ_InfoRows() 
		{
			// Relation name string must match
			// RelationNameActivityEventActivities___ActivEvent_Activ_Info below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_Activ_Info");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_Activ_InfoRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Activ_InfoRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Activ_InfoRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEventActivities - ActivEvent_Activ_Info parent-child relation.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivEvent_Activ_Info { get { return "ActivityEventActivities - ActivEvent_Activ_Info"; } }
	
		
		/// <summary>
		/// GetActivEvent_M_ActivCalRows method returns an array of ActivEvent_M_ActivCalRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_M_ActivCalRow[] GetActivEvent_M_ActivCalRows() 
		{
			// Relation name string must match
			// RelationNameActivityEventActivities___ActivEvent_M_ActivCal below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_M_ActivCal");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_M_ActivCalRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_M_ActivCalRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_M_ActivCalRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEventActivities - ActivEvent_M_ActivCal parent-child relation.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivEvent_M_ActivCal { get { return "ActivityEventActivities - ActivEvent_M_ActivCal"; } }
	
		
		/// <summary>
		/// GetActivEvent_F_ActivCalRows method returns an array of ActivEvent_F_ActivCalRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_F_ActivCalRow[] GetActivEvent_F_ActivCalRows() 
		{
			// Relation name string must match
			// RelationNameActivityEventActivities___ActivEvent_F_ActivCal below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_F_ActivCal");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_F_ActivCalRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_F_ActivCalRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_F_ActivCalRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEventActivities - ActivEvent_F_ActivCal parent-child relation.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivEvent_F_ActivCal { get { return "ActivityEventActivities - ActivEvent_F_ActivCal"; } }
	
		
		/// <summary>
		/// GetActivEvent_VigorRows method returns an array of ActivEvent_VigorRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_VigorRow[] GetActivEvent_VigorRows() 
		{
			// Relation name string must match
			// RelationNameActivityEventActivities___ActivEvent_Vigor below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_Vigor");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_VigorRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_VigorRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_VigorRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEventActivities - ActivEvent_Vigor parent-child relation.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivEvent_Vigor { get { return "ActivityEventActivities - ActivEvent_Vigor"; } }
	
		
	}
}
