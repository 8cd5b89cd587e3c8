/*
 * Wraps one row of the ActivEvent_Activ_Info rowset in typed accessors. Each property reads or
 * writes a fixed column position of the underlying C1DataRow and casts the value, and paired
 * Is...Null and Set...Null methods test and clear that position. GetActivityEventActivitiesRow
 * follows a named relation up to the parent row.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_Activ_InfoRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_Activ_InfoRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	/// <summary>
	/// Returns null instead of a wrapper for a null row or for a row from any other rowset, so
	/// callers must check the result.
	/// </summary>
	public static ActivEvent_Activ_InfoRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_Activ_Info"))
			return null;
		return new ActivEvent_Activ_InfoRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_Activ_Info"; } }
//ActivityEventActivityKey - Int32,Int32,!Nullable
	public int ActivityEventActivityKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
//ActivityDesc - String,String,Nullable
	public string ActivityDesc {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsActivityDescNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetActivityDescNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameActivityDesc { get { return "ActivityDesc"; } }
	public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
		// Unlike Obj, the parent is wrapped without a rowset name check; null means no parent row
		// is linked through this relation.
		C1.Data.C1DataRow c = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_Activ_Info");
		if (c == null) return null;
		return new ActivityEventActivitiesRow(c);
	}
}
}
