/*
 * Gives typed access to a row of the ActivEvent_Activity rowset, which holds three integer keys
 * and a description. Each property maps to a column by position, 0 to 3, so the properties must
 * match the rowset's column order; the FieldName... strings give the matching column names.
 * GetActivityEventsRow uses the relation that has ActivityEvents as parent and this rowset as
 * child to reach the owning event row.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_ActivityRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_ActivityRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static ActivEvent_ActivityRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_Activity"))
			return null;
		return new ActivEvent_ActivityRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_Activity"; } }
//ActivityPlanActivitykey - Int32,Int32,!Nullable
	public int ActivityPlanActivitykey {
		// Unboxing with (int) needs the row to hold a boxed Int32 at position 0. A null object
		// would make the cast throw, so test IsActivityPlanActivitykeyNull when the value may be
		// absent.
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; } }
//ActivityEventKey - Int32,Int32,!Nullable
	public int ActivityEventKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }
//ActivityPlanTimingKey - Int32,Int32,!Nullable
	public int ActivityPlanTimingKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}
	public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
	public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }
	public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }
//ActivityDesc - String,String,Nullable
	public string ActivityDesc {
		// If the row returns a null object, this cast passes it on as null instead of throwing as
		// the int casts would.
		get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}
	public bool IsActivityDescNull() { return _c1DataRow.IsFieldValueNull(3); }
	public void SetActivityDescNull() { _c1DataRow.SetFieldValueNull(3); }
	public static string FieldNameActivityDesc { get { return "ActivityDesc"; } }
	public ActivityEventsRow GetActivityEventsRow() {
		C1.Data.C1DataRow c = _c1DataRow.GetParentRow("ActivityEvents - ActivEvent_Activity");
		if (c == null) return null;
		return new ActivityEventsRow(c);
	}
}
}
