using System;

namespace lanlanex.DataObjects.ds_activityevents
{

	/// <summary>
	/// ActivEvent_Athlete_InfoRow wraps a C1.Data.C1DataRow that represents data from the ds_activityevents typed dataset.
	/// </summary>
	public class ActivEvent_Athlete_InfoRow
	{
		/// <summary>
		/// Holds the wrapped row; all field access goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal; outside code obtains wrappers through Obj or GetActivEvent_Athlete_InfoRow on
		/// an event.
		/// </summary>
		internal ActivEvent_Athlete_InfoRow(C1.Data.C1DataRow  c1dr) { _c1DataRow = c1dr; }
		
		/// <summary>
		/// Obj method gets a ActivEvent_Athlete_InfoRow object from a C1DataRow. If the supplied C1DataRow is null, it returns null.
		/// </summary>
		public static lanlanex.DataObjects.ds_activityevents.ActivEvent_Athlete_InfoRow Obj(C1.Data.C1DataRow c1dr)
		{
			// Null is returned both for a null row and for a row from a different rowset.
			if ((c1dr == null || !c1dr.CheckFullRowsetName("ds_activityevents", "ActivEvent_Athlete_Info"))) return null;
			return new lanlanex.DataObjects.ds_activityevents.ActivEvent_Athlete_InfoRow(c1dr);
		}
		
		/// <summary>
		/// Gets the <see cref="C1.Data.C1DataRow"/> this Row is wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Gets the TableView name of this Row.
		/// </summary>
		public static string TableViewName { get { return "ActivEvent_Athlete_Info"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the TestGroupSubjectKey field.
		/// </summary>
		public int TestGroupSubjectKey
		{
			// Ordinal 0 is the parent key matched by ActivityEventsRow.TestGroupSubjectKey.
			get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value);}
		}
		
		/// <summary>
		/// Returns true if the TestGroupSubjectKey is null.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		
		/// <summary>
		/// Sets the TestGroupSubjectKey to null.
		/// </summary>
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		
		/// <summary>
		/// Gets the name of the TestGroupSubjectKey field.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the AthleteName field.
		/// </summary>
		public string AthleteName
		{
			// String getter; test IsAthleteNameNull before reading when the value may be absent.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value);}
		}
		
		/// <summary>
		/// Returns true if the AthleteName is null.
		/// </summary>
		public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		
		/// <summary>
		/// Sets the AthleteName to null.
		/// </summary>
		public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }
		
		/// <summary>
		/// Gets the name of the AthleteName field.
		/// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the TestGroupName field.
		/// </summary>
		public string TestGroupName
		{
			// Ordinal 2 must match the column order of the ActivEvent_Athlete_Info view.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value);}
		}
		
		/// <summary>
		/// Returns true if the TestGroupName is null.
		/// </summary>
		public bool IsTestGroupNameNull() { return _c1DataRow.IsFieldValueNull(2); }
		
		/// <summary>
		/// Sets the TestGroupName to null.
		/// </summary>
		public void SetTestGroupNameNull() { _c1DataRow.SetFieldValueNull(2); }
		
		/// <summary>
		/// Gets the name of the TestGroupName field.
		/// </summary>
		public static string FieldNameTestGroupName { get { return "TestGroupName"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the Group_Start_Date field.
		/// </summary>
		public System.DateTime Group_Start_Date
		{
			// Ordinal 3; the property name uses underscores while the field name below uses
			// spaces.
			get { return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value);}
		}
		
		/// <summary>
		/// Returns true if the Group_Start_Date is null.
		/// </summary>
		public bool IsGroup_Start_DateNull() { return _c1DataRow.IsFieldValueNull(3); }
		
		/// <summary>
		/// Sets the Group_Start_Date to null.
		/// </summary>
		public void SetGroup_Start_DateNull() { _c1DataRow.SetFieldValueNull(3); }
		
		/// <summary>
		/// Gets the name of the Group_Start_Date field.
		/// </summary>
		public static string FieldNameGroup_Start_Date { get { return "Group Start Date"; } }
		
		/// <summary>
		/// Typed 'get' and 'set' accesser methods for the StudyName field.
		/// </summary>
		public string StudyName
		{
			// Ordinal 4; test IsStudyNameNull first when the study may be unset.
			get { return (string)(_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value);}
		}
		
		/// <summary>
		/// Returns true if the StudyName is null.
		/// </summary>
		public bool IsStudyNameNull() { return _c1DataRow.IsFieldValueNull(4); }
		
		/// <summary>
		/// Sets the StudyName to null.
		/// </summary>
		public void SetStudyNameNull() { _c1DataRow.SetFieldValueNull(4); }
		
		/// <summary>
		/// Gets the name of the StudyName field.
		/// </summary>
		public static string FieldNameStudyName { get { return "StudyName"; } }
	
		
		/// <summary>
		/// GetActivityEventsRows method returns an array of ActivityEventsRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivityEventsRow[] GetActivityEventsRows() 
		{
			// Inverse of ActivityEventsRow.GetActivEvent_Athlete_InfoRow; both use the same
			// relation name string.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivEvent_Athlete_Info - ActivityEvents");
			int iMax = data.Length;
			// Empty input gives an empty array, never null.
			lanlanex.DataObjects.ds_activityevents.ActivityEventsRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivityEventsRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivEvent_Athlete_Info - ActivityEvents parent-child relation.
		/// </summary>
		public static string RelationNameActivEvent_Athlete_Info___ActivityEvents { get { return "ActivEvent_Athlete_Info - ActivityEvents"; } }
	
		
		/// <summary>
		/// GetActivEvent_PlanRows method returns an array of ActivEvent_PlanRow objects that are child rows of this row in its parent C1.Data.C1DataView.
		/// </summary>
		public lanlanex.DataObjects.ds_activityevents.ActivEvent_PlanRow[] GetActivEvent_PlanRows() 
		{
			// Relation name string must match
			// RelationNameActivEvent_Athlete_Info___ActivEvent_Plan below.
			C1.Data.C1DataRow[] data = this._c1DataRow.GetChildRows("ActivEvent_Athlete_Info - ActivEvent_Plan");
			int iMax = data.Length;
			lanlanex.DataObjects.ds_activityevents.ActivEvent_PlanRow[] dataWrappers = new lanlanex.DataObjects.ds_activityevents.ActivEvent_PlanRow[data.Length];
			for (int i=0; i<iMax; i++)
				dataWrappers[i] = new lanlanex.DataObjects.ds_activityevents.ActivEvent_PlanRow(data[i]);
			return dataWrappers;
		}
		
		/// <summary>
		/// Gets the name of the ActivEvent_Athlete_Info - ActivEvent_Plan parent-child relation.
		/// </summary>
		public static string RelationNameActivEvent_Athlete_Info___ActivEvent_Plan { get { return "ActivEvent_Athlete_Info - ActivEvent_Plan"; } }
	
		
	}
}
