namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class supPlan_methodsRow
	{
		/// <summary>
		/// Holds the wrapped row; column 0 is the method key and column 1 the method description.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers create wrappers only through Obj.
		/// </summary>
		internal supPlan_methodsRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static supPlan_methodsRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null is returned for a null row or for a row not from supPlan_methods.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "supPlan_methods") ? null : new supPlan_methodsRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"supPlan_methods"; } }

		
		/// <summary>
		/// SupplementMethodKey
		/// </summary>
		public int SupplementMethodKey
		{
			get
			{
				// The int cast throws if the column type changes, so the key column must stay
				// integer.
				return (int) _c1DataRow.GetFieldValueNotNull(0); 
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSupplementMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetSupplementMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameSupplementMethodKey { get { return "SupplementMethodKey"; } }
		
		

		
		/// <summary>
		/// SupplementMethodDesc
		/// </summary>
		public string SupplementMethodDesc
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
		public bool IsSupplementMethodDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetSupplementMethodDescNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Must match the name of column 1 so lookups by name and by index agree.
		/// </summary>
		public static string FieldNameSupplementMethodDesc { get { return "SupplementMethodDesc"; } }
		
	}
}
