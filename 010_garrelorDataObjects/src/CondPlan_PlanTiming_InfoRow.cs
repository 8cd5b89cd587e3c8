namespace garrelor.DataObjects
{	
	// CondPlan_PlanTiming_InfoRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_PlanTiming_InfoRow
	{
		/// <summary>
		/// Must be a row of CondPlan_PlanTiming_Info; fields are read by position 0 to 4.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_PlanTiming_InfoRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_PlanTiming_InfoRow object, but returns null if inapropriate
		public static CondPlan_PlanTiming_InfoRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_PlanTiming_Info") ? new CondPlan_PlanTiming_InfoRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_PlanTiming_Info"; } }

		// get/set value in respective C1DataField
		public int ConditionPlanTimingKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Test before reading the key; the getter casts straight to int.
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
		/// DayNbr is read as an int, so check for null first rather than relying on a default.
		/// </summary>
		public bool IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameDayNbr { get { return "DayNbr"; } }

		// get/set value in respective C1DataField
		public string ConditionTimingDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(3); } set { _c1DataRow.SetFieldValue(3, value); } }
		public bool IsConditionTimingDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }

		// get/set value in respective C1DataField
		public string Plan_Timing { get { return (string) _c1DataRow.GetFieldValueNotNull(4); } set { _c1DataRow.SetFieldValue(4, value); } }
		/// <summary>
		/// The field name is "Plan Timing" with a space, while the property uses an underscore.
		/// </summary>
		public bool IsPlan_TimingNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetPlan_TimingNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNamePlan_Timing { get { return "Plan Timing"; } }

		/// <summary>
		/// Goes through the "ConditionPlanTiming - CondPlan_PlanTiming_Info" relation. Gives null
		/// rather than an empty wrapper when no parent exists.
		/// </summary>
		public ConditionPlanTimingRow GetConditionPlanTimingRow()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ConditionPlanTiming - CondPlan_PlanTiming_Info");
			// when we don't have a parent, we return a null Obj, rather than an empty one
			return r == null ? (ConditionPlanTimingRow) null : new ConditionPlanTimingRow(r);
		}
	}
}
