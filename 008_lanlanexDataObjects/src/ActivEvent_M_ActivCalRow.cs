/*
 * Maps a row of the ActivEvent_M_ActivCal rowset to an integer activity key at position 0 and a
 * double calorie value at position 1, with a null test and a clear method for each column. It
 * climbs the ActivityEventActivities relation to the parent activity row.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class ActivEvent_M_ActivCalRow {
	private C1DataRow _c1DataRow;
	internal ActivEvent_M_ActivCalRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static ActivEvent_M_ActivCalRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","ActivEvent_M_ActivCal"))
			return null;
		return new ActivEvent_M_ActivCalRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "ActivEvent_M_ActivCal"; } }
//ActivityEventActivityKey - Int32,Int32,!Nullable
	public int ActivityEventActivityKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }
//Mal Activity Calories - Double,Double,Nullable
	public double Mal_Activity_Calories {
		// Reading a null column would leave a null object for the double unboxing to throw on;
		// IsMal_Activity_CaloriesNull tells the two cases apart.
		get { return (double)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsMal_Activity_CaloriesNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetMal_Activity_CaloriesNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameMal_Activity_Calories { get { return "Mal Activity Calories"; } }
	public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
		// Null when no parent row is linked through this relation name.
		C1.Data.C1DataRow c = _c1DataRow.GetParentRow("ActivityEventActivities - ActivEvent_M_ActivCal");
		if (c == null) return null;
		return new ActivityEventActivitiesRow(c);
	}
}
}
