namespace garrelor.DataObjects.ds_cond_tests
{
	/// <summary>
	/// This is a row in the view "CondTest_AgeTo"
	/// </summary>
	public class CondTest_AgeToRow
	{
		/// <summary>
		/// Every accessor below reads and writes this row by column position, so the ordinals must
		/// follow the column order of the view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal CondTest_AgeToRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The internal constructor does not check the rowset name. Use Obj when the source of
			// the row is not known.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a CondTest_AgeToRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_tests.CondTest_AgeTo"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The CondTest_AgeToRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_tests.CondTest_AgeTo"
		/// </returns>
		public static CondTest_AgeToRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null when the row is null or belongs to another rowset, so callers must test
			// the result before using it.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_tests", "CondTest_AgeTo"))
				? new CondTest_AgeToRow(aC1DataRow) : null;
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
			get {return "CondTest_AgeTo";}
		}
		
		/// <summary>
		/// Methods and such for handling the column AgeRangeKey
		/// </summary>
		public int AgeRangeKey
		{
			// Call IsAgeRangeKeyNull first. The cast unboxes the stored value, so it must be boxed
			// as an int.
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
		/// <summary>
		/// This is the column name for lookups by name. It must match the schema exactly.
		/// </summary>
		public static string FieldNameAgeRangeKey
		{
			get {return "AgeRangeKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column To_Age
		/// </summary>
		public int To_Age
		{
			// Call IsTo_AgeNull before reading. The stored value must be boxed as an int for this
			// unboxing cast to succeed.
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsTo_AgeNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTo_AgeNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// The column name has a space ("To Age") and differs from the property name To_Age. Use
		/// this string, not the property name, for lookups by name.
		/// </summary>
		public static string FieldNameTo_Age
		{
			get {return "To Age";}
		}
	}
}
