namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class Supl_UOMIngredientRow
	{
		/// <summary>
		/// Holds the wrapped row; accessors address columns by index, 0 for UOMKey and 1 for
		/// UOMDesc.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside code wraps rows only through Obj and its rowset name check.
		/// </summary>
		internal Supl_UOMIngredientRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static Supl_UOMIngredientRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Gives null both for a null row and for a row belonging to a different rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "Supl_UOMIngredient") ? null : new Supl_UOMIngredientRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"Supl_UOMIngredient"; } }

		
		/// <summary>
		/// UOMKey
		/// </summary>
		public int UOMKey
		{
			get
			{
				// The cast to int throws when the column holds a different type, so its type must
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
		/// Must stay equal to the name of column 0 so name and index access refer to one column.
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
		/// Must stay equal to the name of column 1.
		/// </summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; } }
		
	}
}
