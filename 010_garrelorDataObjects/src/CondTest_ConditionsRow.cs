namespace garrelor.DataObjects
{	
	// CondTest_ConditionsRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_ConditionsRow
	{
		/// <summary>
		/// Must be a row of CondTest_Conditions; position 0 is the key and position 1 the
		/// description.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_ConditionsRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_ConditionsRow object, but returns null if inapropriate
		public static CondTest_ConditionsRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_Conditions") ? new CondTest_ConditionsRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_Conditions"; } }

		// get/set value in respective C1DataField
		public int ConditionKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading ConditionKey, since the getter casts to int.
		/// </summary>
		public bool IsConditionKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionKey { get { return "ConditionKey"; } }

		// get/set value in respective C1DataField
		public string ConditionDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading ConditionDesc, whose getter casts to string.
		/// </summary>
		public bool IsConditionDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionDesc { get { return "ConditionDesc"; } }
	}
}
