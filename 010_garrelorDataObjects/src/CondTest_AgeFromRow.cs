namespace garrelor.DataObjects
{	
	// CondTest_AgeFromRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_AgeFromRow
	{
		/// <summary>
		/// Must be a row of CondTest_AgeFrom; the key is at position 0 and the age at position 1.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_AgeFromRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_AgeFromRow object, but returns null if inapropriate
		public static CondTest_AgeFromRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_AgeFrom") ? new CondTest_AgeFromRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_AgeFrom"; } }

		// get/set value in respective C1DataField
		public int AgeRangeKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading AgeRangeKey, since the getter casts to int.
		/// </summary>
		public bool IsAgeRangeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetAgeRangeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameAgeRangeKey { get { return "AgeRangeKey"; } }

		// get/set value in respective C1DataField
		public int From_Age { get { return (int) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading From_Age; the stored field name is "From Age" with a space.
		/// </summary>
		public bool IsFrom_AgeNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetFrom_AgeNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameFrom_Age { get { return "From Age"; } }
	}
}
