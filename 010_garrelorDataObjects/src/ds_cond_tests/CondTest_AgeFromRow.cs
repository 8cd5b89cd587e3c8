namespace garrelor.DataObjects.ds_cond_tests
{
	/// <summary>
	/// This is a row in the view "CondTest_AgeFrom"
	/// </summary>
	public class CondTest_AgeFromRow
	{
		/// <summary>
		/// Every accessor below addresses this row by column position, so the ordinals must follow
		/// the column order of the view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal CondTest_AgeFromRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The internal constructor trusts the caller about the rowset. Obj is the checked way
			// to wrap a row.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a CondTest_AgeFromRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_tests.CondTest_AgeFrom"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The CondTest_AgeFromRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_tests.CondTest_AgeFrom"
		/// </returns>
		public static CondTest_AgeFromRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset, so callers must handle a
			// null result.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_AgeFrom"))
				? new CondTest_AgeFromRow(aC1DataRow) : null;
		}
		
		/// <summary>
		/// Returns the C1.Data.C1DataRow that we are wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		
		/// <summary>
		/// The name of the view that we are mapping in the dataset ds_cond_tests
		/// </summary>
		public static string TableViewName
		{
			get {return "CondTest_AgeFrom";}
		}
		
		/// <summary>
		/// Methods and such for handling the column AgeRangeKey
		/// </summary>
		public int AgeRangeKey
		{
			// Check IsAgeRangeKeyNull before reading. The cast only succeeds if the stored value
			// is boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAgeRangeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetAgeRangeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameAgeRangeKey
		{
			get {return "AgeRangeKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column From_Age
		/// </summary>
		public int From_Age
		{
			// Check IsFrom_AgeNull before reading. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsFrom_AgeNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetFrom_AgeNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// The column name has a space ("From Age") and differs from the property name From_Age.
		/// Name-based lookups must use this string.
		/// </summary>
		public static string FieldNameFrom_Age
		{
			get {return "From Age";}
		}
	}
}
