namespace garrelor.DataObjects
{	
	// CondPlan_PlandayInfoRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_PlandayInfoRow
	{
		/// <summary>
		/// Must be a row of CondPlan_PlandayInfo; every accessor depends on the field order of that
		/// table.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_PlandayInfoRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_PlandayInfoRow object, but returns null if inapropriate
		public static CondPlan_PlandayInfoRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_PlandayInfo") ? new CondPlan_PlandayInfoRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_PlandayInfo"; } }

		// get/set value in respective C1DataField
		public int ConditionPlanDayKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Call this first; the int getter reads through GetFieldValueNotNull.
		/// </summary>
		public bool IsConditionPlanDayKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionPlanDayKey { get { return "ConditionPlanDayKey"; } }

		// get/set value in respective C1DataField
		public string Plan_Day { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		public bool IsPlan_DayNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetPlan_DayNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary>
		/// The stored field name is "Plan Day" with a space, unlike the property name Plan_Day.
		/// </summary>
		public static string FieldNamePlan_Day { get { return "Plan Day"; } }

		/// <summary>
		/// The relation name must match the dataset schema exactly. The result is null when no
		/// parent row exists.
		/// </summary>
		public ConditionPlanDaysRow GetConditionPlanDaysRow()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ConditionPlanDays - CondPlan_PlandayInfo");
			// when we don't have a parent, we return a null Obj, rather than an empty one
			return r == null ? (ConditionPlanDaysRow) null : new ConditionPlanDaysRow(r);
		}
	}
}
