using System;

namespace lanlanex.DataObjects.ds_activityevents
{

	/// <summary>
	/// ActivityEventsRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivityEventsRow
	{
		/// <summary>
		/// Holds the wrapped row; every accessor reads and writes through it, so the wrapper keeps
		/// no copy of field values.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so that outside callers go through Obj, which checks the rowset name; relation
		/// navigators here build wrappers directly from rows the relation already guarantees.
		/// </summary>
		internal ActivityEventsRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivityEventsRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivityEventsRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Returns null rather than throwing when the row belongs to another rowset, so callers
			// must null-check the result.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivityEvents"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivityEvents"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityEventKey field.
		/// </summary>
		public int ActivityEventKey
		{
			// GetFieldValueNotNull is used for every typed getter; call IsActivityEventKeyNull
			// first when the field may be null, since the cast to int cannot hold a null value.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			// Field ordinal 0 must match the column order of the ActivityEvents table view;
			// reordering columns without updating these indexes reads the wrong field.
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
		/// Typed 'get' and 'set' accesser methods for the EventDate field.
		/// </summary>
		public System.DateTime EventDate
		{
			// Ordinal 1; the cast to DateTime only succeeds if the underlying column holds a
			// DateTime value.
			get { return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the EventDate is null.
		/// </summary>
		public bool IsEventDateNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the EventDate to null.
		/// </summary>
		public void SetEventDateNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the EventDate field.
		/// </summary>
		public static string FieldNameEventDate { get { return "EventDate"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the TestGroupSubjectKey field.
		/// </summary>
		public int TestGroupSubjectKey
		{
			// Ordinal 2 holds the key that links this event to its ActivEvent_Athlete_Info parent
			// row.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value);}
		}
		
		/// <summary>
		/// Returns true if the TestGroupSubjectKey is null.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		/// Sets the TestGroupSubjectKey to null.
		/// </summary>
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		
		/// <summary>
		/// Gets the name of the TestGroupSubjectKey field.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the EventTime field.
		/// </summary>
		public System.DateTime EventTime
		{
			// Ordinal 3; EventTime is a separate column from EventDate, so both must be set to
			// describe a full timestamp.
			get { return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value);}
		}
		
		/// <summary>
		/// Returns true if the EventTime is null.
		/// </summary>
		public bool IsEventTimeNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		/// Sets the EventTime to null.
		/// </summary>
		public void SetEventTimeNull() { _c1DataRow.SetFieldValueNull(3); }
		
		/// <summary>
		/// Gets the name of the EventTime field.
		/// </summary>
		public static string FieldNameEventTime { get { return "EventTime"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the ActivityPlanTimingKey field.
		/// </summary>
		public int ActivityPlanTimingKey
		{
			// Ordinal 4; same key name also appears in ActivEvent_Activity rows.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value);}
		}
		
		/// <summary>
		/// Returns true if the ActivityPlanTimingKey is null.
		/// </summary>
		public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		/// Sets the ActivityPlanTimingKey to null.
		/// </summary>
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(4); }
		
		/// <summary>
		/// Gets the name of the ActivityPlanTimingKey field.
		/// </summary>
		public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the EventStatusKey field.
		/// </summary>
		public int EventStatusKey
		{
			// Ordinal 5; the matching status table names its key EvenStatusKey, so match by value,
			// not by field name.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(5)); }
			set { _c1DataRow.SetFieldValue(5, value);}
		}
		
		/// <summary>
		/// Returns true if the EventStatusKey is null.
		/// </summary>
		public bool IsEventStatusKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		
		/// <summary>
		/// Sets the EventStatusKey to null.
		/// </summary>
		public void SetEventStatusKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		
		/// <summary>
		/// Gets the name of the EventStatusKey field.
		/// </summary>
		public static string FieldNameEventStatusKey { get { return "EventStatusKey"; } }
	
		
		/// <summary>
		/// GetActivEvent_ActivityRows method returns an array of ActivEvent_ActivityRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow[] GetActivEvent_ActivityRows() 
		{
			// The relation name must match the dataset's relation exactly, including spaces around
			// the dash; a mismatch fails at run time, not compile time.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Activity");
			int iMax = data.Length;
			// When there are no child rows the result is an empty array, never null.
			lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_ActivityRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivEvent_Activity parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivEvent_Activity { get { return "ActivityEvents - ActivEvent_Activity"; } }
	
		
		/// <summary>
		/// GetActivityEventActivitiesRows method returns an array of ActivityEventActivitiesRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow[] GetActivityEventActivitiesRows() 
		{
			// Children here are the per-activity rows that in turn own duration and calorie rows.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivityEventActivities");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivityEventActivitiesRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivityEventActivities parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivityEventActivities { get { return "ActivityEvents - ActivityEventActivities"; } }
	
		
		/// <summary>
		/// GetActivEvent_Plan_InfoRows method returns an array of ActivEvent_Plan_InfoRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow[] GetActivEvent_Plan_InfoRows() 
		{
			// Child rows of the plan-info view keyed by ActivityEventKey.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Plan_Info");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Plan_InfoRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivEvent_Plan_Info parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivEvent_Plan_Info { get { return "ActivityEvents - ActivEvent_Plan_Info"; } }
	
		
		/// <summary>
		/// GetActivEvent_Sum_TimeRows method returns an array of ActivEvent_Sum_TimeRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_Sum_TimeRow[] GetActivEvent_Sum_TimeRows() 
		{
			// Same wrapping pattern; an event with no rows in this view yields an empty array.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Sum_Time");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_Sum_TimeRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Sum_TimeRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_Sum_TimeRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivEvent_Sum_Time parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivEvent_Sum_Time { get { return "ActivityEvents - ActivEvent_Sum_Time"; } }
	
		
		/// <summary>
		/// GetActivEvent_M_EventCalRows method returns an array of ActivEvent_M_EventCalRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_M_EventCalRow[] GetActivEvent_M_EventCalRows() 
		{
			// Relation name string must stay in step with
			// RelationNameActivityEvents___ActivEvent_M_EventCal below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivEvent_M_EventCal");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_M_EventCalRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_M_EventCalRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_M_EventCalRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivEvent_M_EventCal parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivEvent_M_EventCal { get { return "ActivityEvents - ActivEvent_M_EventCal"; } }
	
		
		/// <summary>
		/// GetActivEvent_F_EventCalRows method returns an array of ActivEvent_F_EventCalRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_F_EventCalRow[] GetActivEvent_F_EventCalRows() 
		{
			// Relation name string must stay in step with
			// RelationNameActivityEvents___ActivEvent_F_EventCal below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivityEvents - ActivEvent_F_EventCal");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_F_EventCalRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_F_EventCalRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_F_EventCalRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivityEvents - ActivEvent_F_EventCal parent-child relation.
		/// </summary>
		public static string RelationNameActivityEvents___ActivEvent_F_EventCal { get { return "ActivityEvents - ActivEvent_F_EventCal"; } }
	
		
		/// <summary>
		/// GetActivEvent_Athlete_InfoRow method returns the parent ActivEvent_Athlete_InfoRow object.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_Athlete_InfoRow GetActivEvent_Athlete_InfoRow() 
		{
			// Returns null when the event has no athlete row, for example when TestGroupSubjectKey
			// is null or unmatched.
			C1.Data.C1DataRow data = this._c1DataRow.GetParentRow("ActivEvent_Athlete_Info - ActivityEvents");
			if (data == null) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivEvent_Athlete_InfoRow(data);
		}
		
	}
}
