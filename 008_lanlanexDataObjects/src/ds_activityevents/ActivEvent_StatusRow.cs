namespace lanlanex.DataObjects.ds_activityevents
{
	/// <summary>
	/// ActivEvent_StatusRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivEvent_StatusRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj.
		/// </summary>
		internal ActivEvent_StatusRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivEvent_StatusRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivEvent_StatusRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivEvent_Status"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivEvent_StatusRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivEvent_Status"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the EvenStatusKey field.
		/// </summary>
		public int EvenStatusKey
		{
			// The field is spelled EvenStatusKey here but EventStatusKey on ActivityEventsRow;
			// name-based lookups must use each table's own spelling.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the EvenStatusKey is null.
		/// </summary>
		public bool IsEvenStatusKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the EvenStatusKey to null.
		/// </summary>
		public void SetEvenStatusKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the EvenStatusKey field.
		/// </summary>
		public static string FieldNameEvenStatusKey { get { return "EvenStatusKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the EventStatusDesc field.
		/// </summary>
		public string EventStatusDesc
		{
			// Test IsEventStatusDescNull first; the getter cannot return null.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the EventStatusDesc is null.
		/// </summary>
		public bool IsEventStatusDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the EventStatusDesc to null.
		/// </summary>
		public void SetEventStatusDescNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the EventStatusDesc field.
		/// </summary>
		public static string FieldNameEventStatusDesc { get { return "EventStatusDesc"; } }
	}
}
