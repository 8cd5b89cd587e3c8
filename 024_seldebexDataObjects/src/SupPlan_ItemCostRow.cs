namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class SupPlan_ItemCostRow
	{
		/// <summary>
		/// Holds the wrapped row; column 0 is the supplement key and column 1 the supplement cost.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers go through Obj and its rowset name check.
		/// </summary>
		internal SupPlan_ItemCostRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static SupPlan_ItemCostRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null is returned for a null row and for a row from any other rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "SupPlan_ItemCost") ? null : new SupPlan_ItemCostRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"SupPlan_ItemCost"; } }

		
		/// <summary>
		/// SupplementKey
		/// </summary>
		public int SupplementKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(0); 
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameSupplementKey { get { return "SupplementKey"; } }
		
		

		
		/// <summary>
		/// Supplement Cost
		/// </summary>
		public float Supplement_Cost
		{
			get
			{
				// Unboxing to float requires the stored value to be a float exactly; a double in
				// this column would throw here.
				return (float)_c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSupplement_CostNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetSupplement_CostNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Contains a space, so it differs from the property name; use this string for untyped
		/// access.
		/// </summary>
		public static string FieldNameSupplement_Cost { get { return "Supplement Cost"; } }
		
	}
}
