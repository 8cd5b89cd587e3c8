namespace garrelor.DataObjects
{	
	// CondTest_SexesRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_SexesRow
	{
		/// <summary>
		/// Must be a row of CondTest_Sexes; position 0 is the key and position 1 the description.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_SexesRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_SexesRow object, but returns null if inapropriate
		public static CondTest_SexesRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_Sexes") ? new CondTest_SexesRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_Sexes"; } }

		// get/set value in respective C1DataField
		public int Sexkey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// The field name keeps the lower-case k of "Sexkey"; look fields up by this exact
		/// spelling.
		/// </summary>
		public bool IsSexkeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetSexkeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameSexkey { get { return "Sexkey"; } }

		// get/set value in respective C1DataField
		public string SexDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading SexDesc, whose getter casts to string.
		/// </summary>
		public bool IsSexDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetSexDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameSexDesc { get { return "SexDesc"; } }
	}
}
