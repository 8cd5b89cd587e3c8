namespace garrelor.DataObjects
{	
	// CondTest_Plan_InfoRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_Plan_InfoRow
	{
		/// <summary>
		/// Must be a row of CondTest_Plan_Info; it has the same first four fields, in the same
		/// order, as CondPlan_PlanTiming_Info, but no parent link.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_Plan_InfoRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_Plan_InfoRow object, but returns null if inapropriate
		public static CondTest_Plan_InfoRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_Plan_Info") ? new CondTest_Plan_InfoRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_Plan_Info"; } }

		// get/set value in respective C1DataField
		public int ConditionPlanTimingKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading the key, since the getter casts to int.
		/// </summary>
		public bool IsConditionPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }

		// get/set value in respective C1DataField
		public string ConditionPlanName { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		public bool IsConditionPlanNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }

		// get/set value in respective C1DataField
		public int DayNbr { get { return (int) _c1DataRow.GetFieldValueNotNull(2); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>
		/// Test before reading DayNbr, since the getter casts to int.
		/// </summary>
		public bool IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameDayNbr { get { return "DayNbr"; } }

		// get/set value in respective C1DataField
		public string ConditionTimingDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(3); } set { _c1DataRow.SetFieldValue(3, value); } }
		public bool IsConditionTimingDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }
	}
}
