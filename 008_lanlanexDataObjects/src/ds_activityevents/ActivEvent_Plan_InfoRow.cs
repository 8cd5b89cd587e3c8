namespace lanlanex.DataObjects.ds_activityevents
{
	/// <summary>
	/// ActivEvent_Plan_InfoRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivEvent_Plan_InfoRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj or
		/// ActivityEventsRow.GetActivEvent_Plan_InfoRows.
		/// </summary>
		internal ActivEvent_Plan_InfoRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivEvent_Plan_InfoRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivEvent_Plan_Info"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivEvent_Plan_Info"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventKey field.
		/// </summary>
		public int ActivityEventKey
		{
			// Ordinal 0 is the key matched to the parent ActivityEventsRow.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityEventKey is null.
		/// </summary>
		public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the ActivityEventKey to null.
		/// </summary>
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the ActivityEventKey field.
		/// </summary>
		public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the Plan_Title field.
		/// </summary>
		public string Plan_Title
		{
			// Ordinal 1; the property uses an underscore while the field name has a space, so
			// name-based lookups must use "Plan Title".
			get { return (string)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the Plan_Title is null.
		/// </summary>
		public bool IsPlan_TitleNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the Plan_Title to null.
		/// </summary>
		public void SetPlan_TitleNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the Plan_Title field.
		/// </summary>
		public static string FieldNamePlan_Title { get { return "Plan Title"; } }
	
		
		/// <summary>
		/// GetActivityEventsRow method returns the parent ActivityEventsRow object.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventsRow GetActivityEventsRow() 
		{
			// Returns null when no parent event row matches ActivityEventKey.
			C1.Data.C1DataRow data = this._c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Plan_Info");
			if (data == null) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow(data);
		}
		
	}
}
