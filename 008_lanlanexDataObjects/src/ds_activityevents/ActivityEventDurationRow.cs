using System;

namespace lanlanex.DataObjects.ds_activityevents
{

	/// <summary>
	/// ActivityEventDurationRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivityEventDurationRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj or a parent's
		/// GetActivityEventDurationRows.
		/// </summary>
		internal ActivityEventDurationRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivityEventDurationRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivityEventDuration"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventDurationRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivityEventDuration"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventDurationKey field.
		/// </summary>
		public int ActivityEventDurationKey
		{
			// Ordinal 0 must match the column order of the ActivityEventDuration table view.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityEventDurationKey is null.
		/// </summary>
		public bool IsActivityEventDurationKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the ActivityEventDurationKey to null.
		/// </summary>
		public void SetActivityEventDurationKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the ActivityEventDurationKey field.
		/// </summary>
		public static string FieldNameActivityEventDurationKey { get { return "ActivityEventDurationKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the Duration field.
		/// </summary>
		public float Duration
		{
			// Stored as float; the cast fails if the column holds another numeric type such as
			// double or decimal, so the column type must stay single precision.
			get { return (float)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the Duration is null.
		/// </summary>
		public bool IsDurationNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the Duration to null.
		/// </summary>
		public void SetDurationNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the Duration field.
		/// </summary>
		public static string FieldNameDuration { get { return "Duration"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityTime field.
		/// </summary>
		public System.DateTime ActivityTime
		{
			// Ordinal 2; check IsActivityTimeNull before reading, as the getter cannot return
			// null.
			get { return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityTime is null.
		/// </summary>
		public bool IsActivityTimeNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		/// Sets the ActivityTime to null.
		/// </summary>
		public void SetActivityTimeNull() { _c1DataRow.SetFieldValueNull(2); }
		
		/// <summary>
		/// Gets the name of the ActivityTime field.
		/// </summary>
		public static string FieldNameActivityTime { get { return "ActivityTime"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the Notes field.
		/// </summary>
		public string Notes
		{
			// Reading a null Notes value through this getter does not yield null; test IsNotesNull
			// first.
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
		/// Typed 'get' and 'set' accesser methods for the ActivityEventActivityKey field.
		/// </summary>
		public int ActivityEventActivityKey
		{
			// Ordinal 4 is the key that links this row to its ActivityEventActivities parent.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityEventActivityKey is null.
		/// </summary>
		public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		/// Sets the ActivityEventActivityKey to null.
		/// </summary>
		public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(4); }
		
		/// <summary>
		/// Gets the name of the ActivityEventActivityKey field.
		/// </summary>
		public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityPlanEnergyKey field.
		/// </summary>
		public int ActivityPlanEnergyKey
		{
			// Ordinal 5; no parent relation for this key is exposed in this class.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(5)); }
			set { _c1DataRow.SetFieldValue(5, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityPlanEnergyKey is null.
		/// </summary>
		public bool IsActivityPlanEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		
		/// <summary>
		/// Sets the ActivityPlanEnergyKey to null.
		/// </summary>
		public void SetActivityPlanEnergyKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		
		/// <summary>
		/// Gets the name of the ActivityPlanEnergyKey field.
		/// </summary>
		public static string FieldNameActivityPlanEnergyKey { get { return "ActivityPlanEnergyKey"; } }
	
		
		/// <summary>
		/// GetActivityEventActivitiesRow method returns the parent ActivityEventActivitiesRow object.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow GetActivityEventActivitiesRow() 
		{
			// Returns null when no parent activity row matches ActivityEventActivityKey.
			C1.Data.C1DataRow data = this._c1DataRow.GetParentRow("ActivityEventActivities - ActivityEventDuration");
			if (data == null) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow(data);
		}
		
	}
}
