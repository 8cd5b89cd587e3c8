/*
 * Wraps rows of a ComponentOne C1DataRow rowset in typed classes, one per table, so callers read
 * and write columns through named properties instead of positional indexes. Each wrapper keeps a
 * reference to the row it was built from. Every getter, setter and null method reaches that row by
 * a fixed column position, so a change made through one wrapper is seen by any other wrapper or
 * code holding the same row. Obj is the checked way to make a wrapper. The navigation methods
 * follow named relations to parent or child rows and wrap what they find, which links these types
 * into a graph.
 */
using System;
using C1.Data;

namespace lanlanex.DataObjects {
	/// <summary>
	/// Typed view of an ActivEvent_M_EventCal row: an int at column 0 and a double at column 1,
	/// with a link up to its ActivityEvents parent.
	/// </summary>
	public class ActivEvent_M_EventCalRow {
		private C1DataRow _c1DataRow;
		/// <summary>
		/// No table check happens here. Being internal, this constructor lets the navigation
		/// methods in this assembly wrap rows that came from a known relation, while outside code
		/// must go through Obj.
		/// </summary>
		internal ActivEvent_M_EventCalRow(C1DataRow r) { _c1DataRow = r; } 
		/// <summary>
		/// Returns null instead of throwing when the row is null or CheckFullRowsetName rejects it
		/// for an empty first argument and this table's name. Callers must null-test the result;
		/// for example, a row from the Activities table passed here yields null.
		/// </summary>
		public static ActivEvent_M_EventCalRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_M_EventCal")) return null; return new ActivEvent_M_EventCalRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_M_EventCal"; } }
		/// <summary>
		/// The column is addressed by position, so index 0 must stay the key column. The getter
		/// unboxes the stored object straight to int, and in C# that works only if the boxed value
		/// is exactly an int; a boxed long there raises InvalidCastException. Testing for null is
		/// the separate IsActivityEventKeyNull method.
		/// </summary>
		public int ActivityEventKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary>
		/// Null is written through this method because the setter accepts only an int.
		/// </summary>
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		public double Mal_Event_Calories { get { return ((double) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsMal_Event_CaloriesNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetMal_Event_CaloriesNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary>
		/// The column name keeps its spaces while the property uses underscores. Code that looks
		/// the column up by name must use this constant, not the property name.
		/// </summary>
		public static String FieldNameMal_Event_Calories { get { return "Mal Event Calories"; } }
		/// <summary>
		/// Follows the relation by its exact string name, written as parent table, a dash, then
		/// child table. Returns null when there is no parent row. The parent is wrapped through the
		/// internal constructor, so no Obj table check is applied to it.
		/// </summary>
		public ActivityEventsRow GetActivityEventsRow() { var r=_c1DataRow.GetParentRow("ActivityEvents - ActivEvent_M_EventCal"); if (r == null) return null; return new ActivityEventsRow(r); }
	}
	/// <summary>
	/// Typed view of an ActivEvent_Plan row with seven columns: two int keys, a day number and four
	/// strings, with a link up to ActivEvent_Athlete_Info.
	/// </summary>
	public class ActivEvent_PlanRow {
		private C1DataRow _c1DataRow;
		internal ActivEvent_PlanRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivEvent_PlanRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_Plan")) return null; return new ActivEvent_PlanRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_Plan"; } }
		public int ActivityPlanTimingKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }
		public int TestGroupSubjectKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }
		/// <summary>
		/// ActivityPlanTitle at index 2 and Plan_Title at index 4 are separate string columns.
		/// Using the wrong one reads the other column without any error, because both casts
		/// succeed.
		/// </summary>
		public String ActivityPlanTitle { get { return ((String) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsActivityPlanTitleNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityPlanTitleNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameActivityPlanTitle { get { return "ActivityPlanTitle"; } }
		public int DayNbr { get { return ((int) (_c1DataRow.GetFieldValueNotNull(3))); } set { _c1DataRow.SetFieldValue(3, value); } }
		public Boolean IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(3); }
		public static String FieldNameDayNbr { get { return "DayNbr"; } }
		public String Plan_Title { get { return ((String) (_c1DataRow.GetFieldValueNotNull(4))); } set { _c1DataRow.SetFieldValue(4, value); } }
		public Boolean IsPlan_TitleNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetPlan_TitleNull() { _c1DataRow.SetFieldValueNull(4); }
		/// <summary>
		/// Like the other spaced names, this constant differs from the property name Plan_Title.
		/// </summary>
		public static String FieldNamePlan_Title { get { return "Plan Title"; } }
		public String WeekDesc { get { return ((String) (_c1DataRow.GetFieldValueNotNull(5))); } set { _c1DataRow.SetFieldValue(5, value); } }
		public Boolean IsWeekDescNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetWeekDescNull() { _c1DataRow.SetFieldValueNull(5); }
		public static String FieldNameWeekDesc { get { return "WeekDesc"; } }
		public String WeekDayDesc { get { return ((String) (_c1DataRow.GetFieldValueNotNull(6))); } set { _c1DataRow.SetFieldValue(6, value); } }
		public Boolean IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(6); }
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(6); }
		public static String FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
		/// <summary>
		/// The parent here is ActivEvent_Athlete_Info, not ActivityEvents as in the other
		/// ActivEvent tables above.
		/// </summary>
		public ActivEvent_Athlete_InfoRow GetActivEvent_Athlete_InfoRow() { var r=_c1DataRow.GetParentRow("ActivEvent_Athlete_Info - ActivEvent_Plan"); if (r == null) return null; return new ActivEvent_Athlete_InfoRow(r); }
	}
	/// <summary>
	/// Two-column row, an int key and a Plan Title string, linked up to ActivityEvents.
	/// </summary>
	public class ActivEvent_Plan_InfoRow {
		private C1DataRow _c1DataRow;
		internal ActivEvent_Plan_InfoRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivEvent_Plan_InfoRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_Plan_Info")) return null; return new ActivEvent_Plan_InfoRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_Plan_Info"; } }
		public int ActivityEventKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		public String Plan_Title { get { return ((String) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsPlan_TitleNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetPlan_TitleNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNamePlan_Title { get { return "Plan Title"; } }
		/// <summary>
		/// The relation string names this child table. Renaming the table means changing this
		/// literal as well as TableName and the Obj check.
		/// </summary>
		public ActivityEventsRow GetActivityEventsRow() { var r=_c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Plan_Info"); if (r == null) return null; return new ActivityEventsRow(r); }
	}
	/// <summary>
	/// Key and description pair with no relation methods, so none of the navigation methods in
	/// these classes lead to it or away from it.
	/// </summary>
	public class ActivEvent_StatusRow {
		private C1DataRow _c1DataRow;
		internal ActivEvent_StatusRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivEvent_StatusRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_Status")) return null; return new ActivEvent_StatusRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_Status"; } }
		/// <summary>
		/// The property and its column name constant are both spelled EvenStatusKey. The constant
		/// must match the rowset column exactly as written, so any correction must be made to both
		/// together.
		/// </summary>
		public int EvenStatusKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsEvenStatusKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetEvenStatusKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameEvenStatusKey { get { return "EvenStatusKey"; } }
		public String EventStatusDesc { get { return ((String) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsEventStatusDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetEventStatusDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameEventStatusDesc { get { return "EventStatusDesc"; } }
	}
	/// <summary>
	/// An int key and two double columns, Minutes and Hours, linked up to ActivityEvents.
	/// </summary>
	public class ActivEvent_Sum_TimeRow {
		private C1DataRow _c1DataRow;
		internal ActivEvent_Sum_TimeRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivEvent_Sum_TimeRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_Sum_Time")) return null; return new ActivEvent_Sum_TimeRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_Sum_Time"; } }
		public int ActivityEventKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		/// <summary>
		/// Minutes and Hours are independent stored columns, and nothing here derives one from the
		/// other. Setting Minutes to 90 leaves Hours at its old value until Hours is set too.
		/// </summary>
		public double Minutes { get { return ((double) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsMinutesNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetMinutesNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameMinutes { get { return "Minutes"; } }
		public double Hours { get { return ((double) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsHoursNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetHoursNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameHours { get { return "Hours"; } }
		public ActivityEventsRow GetActivityEventsRow() { var r=_c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Sum_Time"); if (r == null) return null; return new ActivityEventsRow(r); }
	}
	/// <summary>
	/// Three int keys, a description and a float column, linked up to ActivityEventActivities.
	/// </summary>
	public class ActivEvent_VigorRow {
		private C1DataRow _c1DataRow;
		internal ActivEvent_VigorRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivEvent_VigorRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivEvent_Vigor")) return null; return new ActivEvent_VigorRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivEvent_Vigor"; } }
		public int ActivityPlanEnergyKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityPlanEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityPlanEnergyKey { get { return "ActivityPlanEnergyKey"; } }
		public int ActivityEventActivityKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
		public int ActivityPlanActivitykey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; } }
		public String VigorDesc { get { return ((String) (_c1DataRow.GetFieldValueNotNull(3))); } set { _c1DataRow.SetFieldValue(3, value); } }
		public Boolean IsVigorDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetVigorDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static String FieldNameVigorDesc { get { return "VigorDesc"; } }
		/// <summary>
		/// The getter unboxes to float, which in C# needs a boxed float exactly. If the column
		/// holds 3.5 boxed as a double, the cast throws InvalidCastException rather than
		/// converting.
		/// </summary>
		public float METLevel { get { return ((float) (_c1DataRow.GetFieldValueNotNull(4))); } set { _c1DataRow.SetFieldValue(4, value); } }
		public Boolean IsMETLevelNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetMETLevelNull() { _c1DataRow.SetFieldValueNull(4); }
		public static String FieldNameMETLevel { get { return "METLevel"; } }
		/// <summary>
		/// Returns null when this row has no parent in the ActivityEventActivities relation.
		/// </summary>
		public ActivityEventActivitiesRow GetActivityEventActivitiesRow() { var r=_c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_Vigor"); if (r == null) return null; return new ActivityEventActivitiesRow(r); }
	}
	/// <summary>
	/// Activities sits between ActivityTypes above it and two child tables below it, ActivityEnergy
	/// and ActivityPlanActivities. It is the one wrapper here that navigates both up and down.
	/// </summary>
	public class ActivitiesRow {
		private C1DataRow _c1DataRow;
		internal ActivitiesRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivitiesRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "Activities")) return null; return new ActivitiesRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "Activities"; } }
		public int ActivityKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityKey { get { return "ActivityKey"; } }
		public String ActivityDesc { get { return ((String) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsActivityDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameActivityDesc { get { return "ActivityDesc"; } }
		/// <summary>
		/// The getter unboxes straight to Boolean, so the column must hold a boxed bool; a stored 0
		/// or 1 integer fails the cast.
		/// </summary>
		public Boolean ActiveFlag { get { return ((Boolean) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameActiveFlag { get { return "ActiveFlag"; } }
		public int ActivityTypeKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(3))); } set { _c1DataRow.SetFieldValue(3, value); } }
		public Boolean IsActivityTypeKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetActivityTypeKeyNull() { _c1DataRow.SetFieldValueNull(3); }
		public static String FieldNameActivityTypeKey { get { return "ActivityTypeKey"; } }
		/// <summary>
		/// Builds a fresh array in the order GetChildRows returns its rows. No children gives a
		/// zero-length array. Each call creates new wrapper objects over the same rows, and the
		/// wrappers keep default reference equality. To test whether two results refer to the same
		/// data, compare their Row values rather than the wrappers.
		/// </summary>
		public ActivityEnergyRow[] GetActivityEnergyRows() { var r=_c1DataRow.GetChildRows("Activities - ActivityEnergy"); int n=r.Length; var a=new ActivityEnergyRow[n]; for (int i=0;i<n;i++) a[i]=new ActivityEnergyRow(r[i]); return a; }
		/// <summary>
		/// Exposes the relation name for callers. The method above repeats the literal rather than
		/// reading this property, so the two strings must be kept identical by hand.
		/// </summary>
		public static String RelationNameActivities___ActivityEnergy { get { return "Activities - ActivityEnergy"; } }
		public ActivityPlanActivitiesRow[] GetActivityPlanActivitiesRows() { var r=_c1DataRow.GetChildRows("Activities - ActivityPlanActivities"); int n=r.Length; var a=new ActivityPlanActivitiesRow[n]; for (int i=0;i<n;i++) a[i]=new ActivityPlanActivitiesRow(r[i]); return a; }
		public static String RelationNameActivities___ActivityPlanActivities { get { return "Activities - ActivityPlanActivities"; } }
		/// <summary>
		/// Returns null when no ActivityTypes parent row exists for this row.
		/// </summary>
		public ActivityTypesRow GetActivityTypesRow() { var r=_c1DataRow.GetParentRow("ActivityTypes - Activities"); if (r == null) return null; return new ActivityTypesRow(r); }
	}
	/// <summary>
	/// Six int columns with no relation methods; a row is reached only by wrapping it through Obj.
	/// </summary>
	public class ActivityDurationRow {
		private C1DataRow _c1DataRow;
		internal ActivityDurationRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivityDurationRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivityDuration")) return null; return new ActivityDurationRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivityDuration"; } }
		public int ActivityDurationKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityDurationKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityDurationKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityDurationKey { get { return "ActivityDurationKey"; } }
		public int ActivityEventKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
		public int AthleteActivityKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsAthleteActivityKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetAthleteActivityKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameAthleteActivityKey { get { return "AthleteActivityKey"; } }
		public int VigorKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(3))); } set { _c1DataRow.SetFieldValue(3, value); } }
		public Boolean IsVigorKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetVigorKeyNull() { _c1DataRow.SetFieldValueNull(3); }
		public static String FieldNameVigorKey { get { return "VigorKey"; } }
		/// <summary>
		/// Duration is stored as a plain int next to DurationUOMkey at index 5. Nothing here
		/// combines the two or converts the duration between units.
		/// </summary>
		public int Duration { get { return ((int) (_c1DataRow.GetFieldValueNotNull(4))); } set { _c1DataRow.SetFieldValue(4, value); } }
		public Boolean IsDurationNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetDurationNull() { _c1DataRow.SetFieldValueNull(4); }
		public static String FieldNameDuration { get { return "Duration"; } }
		public int DurationUOMkey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(5))); } set { _c1DataRow.SetFieldValue(5, value); } }
		public Boolean IsDurationUOMkeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetDurationUOMkeyNull() { _c1DataRow.SetFieldValueNull(5); }
		public static String FieldNameDurationUOMkey { get { return "DurationUOMkey"; } }
	}
	/// <summary>
	/// Middle link between Activities and ActivityPlanEnergy, with navigation to its parent and to
	/// its children.
	/// </summary>
	public class ActivityEnergyRow {
		private C1DataRow _c1DataRow;
		internal ActivityEnergyRow(C1DataRow r) { _c1DataRow = r; } 
		public static ActivityEnergyRow Obj(C1DataRow r) { if (r == null || !r.CheckFullRowsetName("", "ActivityEnergy")) return null; return new ActivityEnergyRow(r); }
		public C1DataRow Row { get { return _c1DataRow; } }
		public static String TableName { get { return "ActivityEnergy"; } }
		public int ActivityEnergyKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(0))); } set { _c1DataRow.SetFieldValue(0, value); } }
		public Boolean IsActivityEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static String FieldNameActivityEnergyKey { get { return "ActivityEnergyKey"; } }
		public Boolean ActiveFlag { get { return ((Boolean) (_c1DataRow.GetFieldValueNotNull(1))); } set { _c1DataRow.SetFieldValue(1, value); } }
		public Boolean IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(1); }
		public static String FieldNameActiveFlag { get { return "ActiveFlag"; } }
		/// <summary>
		/// Both the property and the column name use a lowercase k in Activitykey, unlike
		/// ActivityKey in ActivitiesRow. Lookups by name must use this spelling.
		/// </summary>
		public int Activitykey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(2))); } set { _c1DataRow.SetFieldValue(2, value); } }
		public Boolean IsActivitykeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivitykeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static String FieldNameActivitykey { get { return "Activitykey"; } }
		public int VigorKey { get { return ((int) (_c1DataRow.GetFieldValueNotNull(3))); } set { _c1DataRow.SetFieldValue(3, value); } }
		public Boolean IsVigorKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetVigorKeyNull() { _c1DataRow.SetFieldValueNull(3); }
		public static String FieldNameVigorKey { get { return "VigorKey"; } }
		public String Notes { get { return ((String) (_c1DataRow.GetFieldValueNotNull(4))); } set { _c1DataRow.SetFieldValue(4, value); } }
		public Boolean IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
		public static String FieldNameNotes { get { return "Notes"; } }
		/// <summary>
		/// Uses the same relation string that ActivitiesRow uses for its child rows, so the two
		/// directions stay consistent only while both literals match.
		/// </summary>
		public ActivitiesRow GetActivitiesRow() { var r=_c1DataRow.GetParentRow("Activities - ActivityEnergy"); if (r == null) return null; return new ActivitiesRow(r); }
		/// <summary>
		/// Same wrapping as the child lookup in ActivitiesRow: one new ActivityPlanEnergyRow per
		/// child row, in the returned order, and an empty array when there are none.
		/// </summary>
		public ActivityPlanEnergyRow[] GetActivityPlanEnergyRows() { var r=_c1DataRow.GetChildRows("ActivityEnergy - ActivityPlanEnergy"); int n=r.Length; var a=new ActivityPlanEnergyRow[n]; for (int i=0;i<n;i++) a[i]=new ActivityPlanEnergyRow(r[i]); return a; }
		/// <summary>
		/// The method above uses its own literal rather than this property, so the two must be kept
		/// in step.
		/// </summary>
		public static String RelationNameActivityEnergy___ActivityPlanEnergy { get { return "ActivityEnergy - ActivityPlanEnergy"; } }
	}
}
