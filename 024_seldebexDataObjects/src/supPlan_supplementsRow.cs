namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class supPlan_supplementsRow
	{
		/// <summary>
		/// Holds the wrapped row; columns 0 to 2 are the key, name and type in that order.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers create wrappers only through Obj.
		/// </summary>
		internal supPlan_supplementsRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static supPlan_supplementsRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null is returned for a null row or for a row not from supPlan_supplements.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "supPlan_supplements") ? null : new supPlan_supplementsRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"supPlan_supplements"; } }

		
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
		/// Supplement Name
		/// </summary>
		public string Supplement_Name
		{
			get
			{
				// A null name throws here; check IsSupplement_NameNull first when the name may be
				// empty.
				return (string)_c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSupplement_NameNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetSupplement_NameNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Contains a space, so it differs from the property name.
		/// </summary>
		public static string FieldNameSupplement_Name { get { return "Supplement Name"; } }
		
		

		
		/// <summary>
		/// Supplement Type
		/// </summary>
		public string Supplement_Type
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(2); 
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsSupplement_TypeNull()
		{
			return _c1DataRow.IsFieldValueNull(2); 
		}
		public void SetSupplement_TypeNull()
		{
			_c1DataRow.SetFieldValueNull(2); 
		}
		/// <summary>
		/// Contains a space, so it differs from the property name.
		/// </summary>
		public static string FieldNameSupplement_Type { get { return "Supplement Type"; } }
		
	}
}
