namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class supPlan_timingRow
	{
		/// <summary>
		/// Holds the wrapped row; column 0 is the timing key and column 1 the description.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers create wrappers only through Obj.
		/// </summary>
		internal supPlan_timingRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static supPlan_timingRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null comes back for a null row or a row from another rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "supPlan_timing") ? null : new supPlan_timingRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"supPlan_timing"; } }

		
		/// <summary>
		/// TimingKey
		/// </summary>
		public int TimingKey
		{
			get
			{
				// The int cast throws if the key is stored as another type, so the column must
				// stay integer.
				return (int) _c1DataRow.GetFieldValueNotNull(0); 
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameTimingKey { get { return "TimingKey"; } }
		
		

		
		/// <summary>
		/// TimingDesc
		/// </summary>
		public string TimingDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Must match the name of column 1 so name and index access agree.
		/// </summary>
		public static string FieldNameTimingDesc { get { return "TimingDesc"; } }
		
	}
}
