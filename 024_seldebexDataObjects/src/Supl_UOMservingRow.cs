namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class Supl_UOMservingRow
	{
		/// <summary>
		/// Holds the wrapped row; accessors rely on column 0 being UOMKey and column 1 UOMDesc.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers must go through Obj and its rowset name check.
		/// </summary>
		internal Supl_UOMservingRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static Supl_UOMservingRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Returns null for a null row and for a row that is not from Supl_UOMserving.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "Supl_UOMserving") ? null : new Supl_UOMservingRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"Supl_UOMserving"; } }

		
		/// <summary>
		/// UOMKey
		/// </summary>
		public int UOMKey
		{
			get
			{
				// The int cast throws if the value is stored as another type, so the column must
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
		/// Must match the name of column 0 so untyped and typed access agree.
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
		/// Must match the name of column 1.
		/// </summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; } }
		
	}
}
