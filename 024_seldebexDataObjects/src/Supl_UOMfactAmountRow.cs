namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class Supl_UOMfactAmountRow
	{
		/// <summary>
		/// Holds the wrapped row; accessors use fixed positions, column 0 for UOMKey and column 1
		/// for UOMDesc.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers use Obj, which verifies the rowset name before wrapping.
		/// </summary>
		internal Supl_UOMfactAmountRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static Supl_UOMfactAmountRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null comes back for a null row and also for a row whose rowset name is not
			// Supl_UOMfactAmount.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "Supl_UOMfactAmount") ? null : new Supl_UOMfactAmountRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"Supl_UOMfactAmount"; } }

		
		/// <summary>
		/// UOMKey
		/// </summary>
		public int UOMKey
		{
			get
			{
				// The int cast fails if the column holds another type, so the schema type must
				// stay integer.
				return (int) _c1DataRow.GetFieldValueNotNull(0); 
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsUOMKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetUOMKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		/// <summary>
		/// Must match the name of column 0, or untyped lookups by name and typed lookups by index
		/// diverge.
		/// </summary>
		public static string FieldNameUOMKey { get { return "UOMKey"; } }
		
		

		
		/// <summary>
		/// UOMDesc
		/// </summary>
		public string UOMDesc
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
		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Must match the name of column 1 for the same reason.
		/// </summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; } }
		
	}
}
