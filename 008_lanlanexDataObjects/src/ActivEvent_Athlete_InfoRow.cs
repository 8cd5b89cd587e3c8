/*
 * Wraps a row of the ActivEvent_Athlete_Info rowset with typed, position-indexed accessors for a
 * subject key, three names and a group start date. It also navigates downward: two methods fetch
 * this row's child rows through named relations and wrap each one as ActivEvent_PlanRow or
 * ActivityEventsRow. Static RelationName... properties expose those same relation names to
 * callers. Obj is the checked way in, while the child wrappers are built without the rowset check
 * that Obj applies.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_Athlete_InfoRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_Athlete_InfoRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static ActivEvent_Athlete_InfoRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_Athlete_Info"))
			return null;
		return new ActivEvent_Athlete_InfoRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_Athlete_Info"; } }
//TestGroupSubjectKey - Int32,Int32,!Nullable
	public int TestGroupSubjectKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }
//AthleteName - String,String,Nullable
	public string AthleteName {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameAthleteName { get { return "AthleteName"; } }
//TestGroupName - String,String,Nullable
	public string TestGroupName {
		get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}
	public bool IsTestGroupNameNull() { return _c1DataRow.IsFieldValueNull(2); }
	public void SetTestGroupNameNull() { _c1DataRow.SetFieldValueNull(2); }
	public static string FieldNameTestGroupName { get { return "TestGroupName"; } }
//Group Start Date - DateTime,DateTime,Nullable
	public System.DateTime Group_Start_Date {
		// DateTime is a value type, so the unboxing cast fails if position 3 holds no boxed
		// DateTime. Check IsGroup_Start_DateNull first when the date may be missing.
		get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}
	public bool IsGroup_Start_DateNull() { return _c1DataRow.IsFieldValueNull(3); }
	public void SetGroup_Start_DateNull() { _c1DataRow.SetFieldValueNull(3); }
	/// <summary>
	/// The column name keeps its spaces, "Group Start Date", while the property replaces them with
	/// underscores; use this string, not the property name, to address the column.
	/// </summary>
	public static string FieldNameGroup_Start_Date { get { return "Group Start Date"; } }
//StudyName - String,String,Nullable
	public string StudyName {
		get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
		set { _c1DataRow.SetFieldValue(4, value); }
	}
	public bool IsStudyNameNull() { return _c1DataRow.IsFieldValueNull(4); }
	public void SetStudyNameNull() { _c1DataRow.SetFieldValueNull(4); }
	public static string FieldNameStudyName { get { return "StudyName"; } }
	public ActivEvent_PlanRow[] GetActivEvent_PlanRows() {
		// The relation name here is the same text that
		// RelationNameActivEvent_Athlete_Info___ActivEvent_Plan returns, so a rename has to change
		// both.
		C1.Data.C1DataRow[] rs = _c1DataRow.GetChildRows("ActivEvent_Athlete_Info - ActivEvent_Plan");
		int cnt = rs.Length;
		// The result holds one wrapper per child row, in the order GetChildRows returns them. With
		// no children, cnt is 0 and an empty array comes back, not null.
		ActivEvent_PlanRow[] result = new ActivEvent_PlanRow[cnt];
		for (int i = 0; i < cnt; i++)
			result[i] = new ActivEvent_PlanRow(rs[i]);
		return result;
	}
	public static string RelationNameActivEvent_Athlete_Info___ActivEvent_Plan { get { return "ActivEvent_Athlete_Info - ActivEvent_Plan"; } }
	public ActivityEventsRow[] GetActivityEventsRows() {
		C1.Data.C1DataRow[] rs = _c1DataRow.GetChildRows("ActivEvent_Athlete_Info - ActivityEvents");
		int cnt = rs.Length;
		ActivityEventsRow[] result = new ActivityEventsRow[cnt];
		for (int i = 0; i < cnt; i++)
			result[i] = new ActivityEventsRow(rs[i]);
		return result;
	}
	public static string RelationNameActivEvent_Athlete_Info___ActivityEvents { get { return "ActivEvent_Athlete_Info - ActivityEvents"; } }
}
}
