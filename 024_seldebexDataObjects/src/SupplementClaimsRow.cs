namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class SupplementClaimsRow
	{
		/// <summary>
		/// Holds the wrapped row; six columns are addressed by index 0 to 5, so the schema column
		/// order must not change.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, and also used by code that wraps rows without the Obj name check.
		/// </summary>
		internal SupplementClaimsRow(C1.Data.C1DataRow c1Row)
		{
			// The row is stored without a null check, so every accessor fails if it was created
			// from a null row.
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static SupplementClaimsRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Returns null for a null row and for a row whose rowset is not SupplementClaims.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "SupplementClaims") ? null : new SupplementClaimsRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"SupplementClaims"; } }

		
		/// <summary>
		/// SupplementClaimKey
		/// </summary>
		public int SupplementClaimKey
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
		public bool IsSupplementClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetSupplementClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameSupplementClaimKey { get { return "SupplementClaimKey"; } }
		
		

		
		/// <summary>
		/// SupplementClaimDesc
		/// </summary>
		public string SupplementClaimDesc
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
		public bool IsSupplementClaimDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetSupplementClaimDescNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		public static string FieldNameSupplementClaimDesc { get { return "SupplementClaimDesc"; } }
		
		

		
		/// <summary>
		/// Supplementkey
		/// </summary>
		public int Supplementkey
		{
			get
			{
				// Column 2 holds the supplement key used by the parent relation; the property
				// keeps the schema's lowercase spelling.
				return (int) _c1DataRow.GetFieldValueNotNull(2); 
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsSupplementkeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2); 
		}
		public void SetSupplementkeyNull()
		{
			_c1DataRow.SetFieldValueNull(2); 
		}
		/// <summary>
		/// The spelling with a lowercase k must match the column name exactly for name lookups to
		/// find it.
		/// </summary>
		public static string FieldNameSupplementkey { get { return "Supplementkey"; } }
		
		

		
		/// <summary>
		/// ClaimKey
		/// </summary>
		public int ClaimKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(3); 
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3); 
		}
		public void SetClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3); 
		}
		public static string FieldNameClaimKey { get { return "ClaimKey"; } }
		
		

		
		/// <summary>
		/// SupplementClaimActiveFlag
		/// </summary>
		public bool SupplementClaimActiveFlag
		{
			get
			{
				// Unboxing to bool throws on a null flag, so check IsSupplementClaimActiveFlagNull
				// before reading when the flag may be empty.
				return (bool)_c1DataRow.GetFieldValueNotNull(4); 
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsSupplementClaimActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4); 
		}
		public void SetSupplementClaimActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4); 
		}
		public static string FieldNameSupplementClaimActiveFlag { get { return "SupplementClaimActiveFlag"; } }
		
		

		
		/// <summary>
		/// RatingKey
		/// </summary>
		public int RatingKey
		{
			get
			{
				// Column 5 is the last; a null rating throws here, so check IsRatingKeyNull first.
				return (int) _c1DataRow.GetFieldValueNotNull(5); 
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsRatingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5); 
		}
		public void SetRatingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5); 
		}
		public static string FieldNameRatingKey { get { return "RatingKey"; } }
		

		/// <summary>
		/// Returns null when the claim has no parent supplement; the relation name must match the
		/// schema exactly.
		/// </summary>
		public seldebex.DataObjects.SupplementsRow GetSupplementsRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Supplements - SupplementClaims");
			return parentRow == null ? null : new seldebex.DataObjects.SupplementsRow(parentRow);
		}
	}
}
