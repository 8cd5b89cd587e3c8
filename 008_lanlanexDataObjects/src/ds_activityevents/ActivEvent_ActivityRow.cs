namespace lanlanex.DataObjects.ds_activityevents
{
	/// <summary>
	/// ActivEvent_ActivityRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivEvent_ActivityRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj or
		/// ActivityEventsRow.GetActivEvent_ActivityRows.
		/// </summary>
		internal ActivEvent_ActivityRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivEvent_ActivityRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivEvent_Activity"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivEvent_Activity"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityPlanActivitykey field.
		/// </summary>
		public int ActivityPlanActivitykey
		{
			// The property and field name end in a lowercase "key", unlike ActivityPlanActivityKey
			// elsewhere; field-name lookups must use this exact spelling.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityPlanActivitykey is null.
		/// </summary>
		public bool IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the ActivityPlanActivitykey to null.
		/// </summary>
		public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the ActivityPlanActivitykey field.
		/// </summary>
		public static string FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventKey field.
		/// </summary>
		public int ActivityEventKey
		{
			// Ordinal 1 is the key matched to the parent ActivityEventsRow.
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
		/// Typed 'get' and 'set' accesser methods for the ActivityPlanTimingKey field.
		/// </summary>
		public int ActivityPlanTimingKey
		{
			// Ordinal 2 must match the column order of the ActivEvent_Activity view.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityPlanTimingKey is null.
		/// </summary>
		public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		/// Sets the ActivityPlanTimingKey to null.
		/// </summary>
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		
		/// <summary>
		/// Gets the name of the ActivityPlanTimingKey field.
		/// </summary>
		public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityDesc field.
		/// </summary>
		public string ActivityDesc
		{
			// Test IsActivityDescNull first; the getter cannot return a null description.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityDesc is null.
		/// </summary>
		public bool IsActivityDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		/// Sets the ActivityDesc to null.
		/// </summary>
		public void SetActivityDescNull() { _c1DataRow.SetFieldValueNull(3); }
		
		/// <summary>
		/// Gets the name of the ActivityDesc field.
		/// </summary>
		public static string FieldNameActivityDesc { get { return "ActivityDesc"; } }
	
		
		/// <summary>
		/// GetActivityEventsRow method returns the parent ActivityEventsRow object.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventsRow GetActivityEventsRow() 
		{
			// Returns null when no parent event row matches ActivityEventKey.
			C1.Data.C1DataRow data = this._c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Activity");
			if (data == null) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow(data);
		}
		
	}
}
