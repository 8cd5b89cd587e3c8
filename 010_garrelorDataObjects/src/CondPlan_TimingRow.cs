namespace garrelor.DataObjects
{	
	// CondPlan_TimingRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_TimingRow
	{
		/// <summary>
		/// Must be a row of CondPlan_Timing; position 0 is the key and position 1 the description.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_TimingRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_TimingRow object, but returns null if inapropriate
		public static CondPlan_TimingRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_Timing") ? new CondPlan_TimingRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_Timing"; } }

		// get/set value in respective C1DataField
		public int ConditionTimingKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading ConditionTimingKey, since the getter casts to int.
		/// </summary>
		public bool IsConditionTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionTimingKey { get { return "ConditionTimingKey"; } }

		// get/set value in respective C1DataField
		public string ConditionTimingDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading the description; the getter casts to string.
		/// </summary>
		public bool IsConditionTimingDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }
	}
}
