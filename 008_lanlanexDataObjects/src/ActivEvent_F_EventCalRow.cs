/*
 * Typed wrapper for a row of the ActivEvent_F_EventCal rowset: an event key at position 0, a
 * double calorie value at position 1, and a lookup of the parent ActivityEvents row through the
 * relation named for those two rowsets.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_F_EventCalRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_F_EventCalRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static ActivEvent_F_EventCalRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_F_EventCal"))
			return null;
		return new ActivEvent_F_EventCalRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_F_EventCal"; } }
//ActivityEventKey - Int32,Int32,!Nullable
	public int ActivityEventKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
//Fem Event Calories - Double,Double,Nullable
	public double Fem_Event_Calories {
		// Column 1 may be null, and unboxing a null object to double throws, so callers check
		// IsFem_Event_CaloriesNull first.
		get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsFem_Event_CaloriesNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetFem_Event_CaloriesNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameFem_Event_Calories { get { return "Fem Event Calories"; } }
	public ActivityEventsRow GetActivityEventsRow() {
		// A missing parent gives null; a parent that is found is wrapped directly, without the
		// check that Obj makes on its own rows.
		C1.Data.C1DataRow c = _c1DataRow.GetParentRow("ActivityEvents - ActivEvent_F_EventCal");
		if (c == null) return null;
		return new ActivityEventsRow(c);
	}
}
}
