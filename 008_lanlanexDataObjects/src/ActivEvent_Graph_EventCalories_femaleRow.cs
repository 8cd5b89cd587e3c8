/*
 * Wraps a row of the ActivEvent_Graph_EventCalories_female rowset, which joins an event key with
 * an athlete name, an event date, a plan title and a calorie figure in five positional columns. It
 * defines no relation methods, so it offers only column reads, writes and null handling, and
 * related rows have to be reached through Row. The static TableName and FieldName... strings carry
 * the names needed to address the rowset and its columns as text.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_Graph_EventCalories_femaleRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_Graph_EventCalories_femaleRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	/// <summary>
	/// A wrapper is created only for a non-null row whose rowset name matches
	/// "ActivEvent_Graph_EventCalories_female"; any other row yields null.
	/// </summary>
	public static ActivEvent_Graph_EventCalories_femaleRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_Graph_EventCalories_female"))
			return null;
		return new ActivEvent_Graph_EventCalories_femaleRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_Graph_EventCalories_female"; } }
//ActivityEventKey - Int32,Int32,!Nullable
	public int ActivityEventKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
//AthleteName - String,String,Nullable
	public string AthleteName {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameAthleteName { get { return "AthleteName"; } }
//EventDate - DateTime,DateTime,Nullable
	public System.DateTime EventDate {
		// Unboxing to System.DateTime throws on a null object, so a missing EventDate must be
		// detected with IsEventDateNull.
		get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}
	public bool IsEventDateNull() { return _c1DataRow.IsFieldValueNull(2); }
	public void SetEventDateNull() { _c1DataRow.SetFieldValueNull(2); }
	public static string FieldNameEventDate { get { return "EventDate"; } }
//ActivityPlanTitle - String,String,Nullable
	public string ActivityPlanTitle {
		get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}
	public bool IsActivityPlanTitleNull() { return _c1DataRow.IsFieldValueNull(3); }
	public void SetActivityPlanTitleNull() { _c1DataRow.SetFieldValueNull(3); }
	public static string FieldNameActivityPlanTitle { get { return "ActivityPlanTitle"; } }
//Fem Event Calories - Double,Double,Nullable
	public double Fem_Event_Calories {
		// The calorie value sits at position 4, after the three descriptive columns; moving
		// columns in the rowset would shift this index.
		get { return (double)_c1DataRow.GetFieldValueNotNull(4); }
		set { _c1DataRow.SetFieldValue(4, value); }
	}
	public bool IsFem_Event_CaloriesNull() { return _c1DataRow.IsFieldValueNull(4); }
	public void SetFem_Event_CaloriesNull() { _c1DataRow.SetFieldValueNull(4); }
	public static string FieldNameFem_Event_Calories { get { return "Fem Event Calories"; } }
}
}
