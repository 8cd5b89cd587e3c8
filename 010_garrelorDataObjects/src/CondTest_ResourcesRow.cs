namespace garrelor.DataObjects
{	
	// CondTest_ResourcesRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_ResourcesRow
	{
		/// <summary>
		/// Must be a row of CondTest_Resources; fields are read by position 0 to 2.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_ResourcesRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_ResourcesRow object, but returns null if inapropriate
		public static CondTest_ResourcesRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_Resources") ? new CondTest_ResourcesRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_Resources"; } }

		// get/set value in respective C1DataField
		public int ResourceKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading ResourceKey, since the getter casts to int.
		/// </summary>
		public bool IsResourceKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetResourceKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameResourceKey { get { return "ResourceKey"; } }

		// get/set value in respective C1DataField
		public string ResourceDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		public bool IsResourceDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetResourceDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameResourceDesc { get { return "ResourceDesc"; } }

		// get/set value in respective C1DataField
		public string ResourceTypeDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(2); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>
		/// Test before reading ResourceTypeDesc, whose getter casts to string.
		/// </summary>
		public bool IsResourceTypeDescNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetResourceTypeDescNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameResourceTypeDesc { get { return "ResourceTypeDesc"; } }
	}
}
