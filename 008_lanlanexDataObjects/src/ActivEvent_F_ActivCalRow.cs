/*
 * Maps a row of the ActivEvent_F_ActivCal rowset to a typed activity key at position 0 and a
 * double calorie value at position 1, with a null test and a clear method for each column. It
 * follows the ActivityEventActivities relation to the parent activity row.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_F_ActivCalRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_F_ActivCalRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static ActivEvent_F_ActivCalRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_F_ActivCal"))
			return null;
		return new ActivEvent_F_ActivCalRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_F_ActivCal"; } }
//ActivityEventActivityKey - Int32,Int32,!Nullable
	public int ActivityEventActivityKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
//Fem Activity Calories - Double,Double,Nullable
	public double Fem_Activity_Calories {
		// The cast unboxes a Double exactly, so a value stored as another numeric type, or a null
		// object, makes it throw. Test IsFem_Activity_CaloriesNull before reading.
		get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsFem_Activity_CaloriesNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetFem_Activity_CaloriesNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameFem_Activity_Calories { get { return "Fem Activity Calories"; } }
	public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
		// Returns null when the row has no parent through this relation.
		C1.Data.C1DataRow c = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_F_ActivCal");
		if (c == null) return null;
		return new ActivityEventActivitiesRow(c);
	}
}
}
