namespace garrelor.DataObjects
{	
	// CondPlan_WeekFrequencyRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_WeekFrequencyRow
	{
		/// <summary>
		/// Must be a row of CondPlan_WeekFrequency; field positions 0 and 1 are fixed.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_WeekFrequencyRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_WeekFrequencyRow object, but returns null if inapropriate
		public static CondPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_WeekFrequency") ? new CondPlan_WeekFrequencyRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_WeekFrequency"; } }

		// get/set value in respective C1DataField
		public int WeekFrequencyKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading the key; the int cast needs a value.
		/// </summary>
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }

		// get/set value in respective C1DataField
		public string WeekFrequencyDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading WeekFrequencyDesc, whose getter casts to string.
		/// </summary>
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }
	}
}
