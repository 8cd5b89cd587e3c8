namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class SupPlan_PatternRow
	{
		/// <summary>
		/// Holds the wrapped row; this rowset has seven columns addressed by index 0 to 6, so
		/// reordering columns in the schema silently shifts every accessor.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers create wrappers only through Obj.
		/// </summary>
		internal SupPlan_PatternRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static SupPlan_PatternRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null comes back for a null row and for a row from a different rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "SupPlan_Pattern") ? null : new SupPlan_PatternRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"SupPlan_Pattern"; } }

		
		/// <summary>
		/// WeekPatternKey
		/// </summary>
		public int WeekPatternKey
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
		public bool IsWeekPatternKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetWeekPatternKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; } }
		
		

		
		/// <summary>
		/// SupplementPlanKey
		/// </summary>
		public int SupplementPlanKey
		{
			get
			{
				// The plan key at column 1 links this row to its parent plan; it must be an int or
				// the cast throws.
				return (int) _c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		public static string FieldNameSupplementPlanKey { get { return "SupplementPlanKey"; } }
		
		

		
		/// <summary>
		/// WeekFrequencyKey
		/// </summary>
		public int WeekFrequencyKey
		{
			get
			{
				// Frequency key and its description sit at columns 2 and 3; nothing here keeps the
				// description in step with the key.
				return (int) _c1DataRow.GetFieldValueNotNull(2); 
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsWeekFrequencyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2); 
		}
		public void SetWeekFrequencyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2); 
		}
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }
		
		

		
		/// <summary>
		/// WeekFrequencyDesc
		/// </summary>
		public string WeekFrequencyDesc
		{
			get
			{
				// Throws on a null description, so check IsWeekFrequencyDescNull first when the
				// value may be empty.
				return (string)_c1DataRow.GetFieldValueNotNull(3); 
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsWeekFrequencyDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3); 
		}
		public void SetWeekFrequencyDescNull()
		{
			_c1DataRow.SetFieldValueNull(3); 
		}
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }
		
		

		
		/// <summary>
		/// WeekDayDesc
		/// </summary>
		public string WeekDayDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4); 
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsWeekDayDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4); 
		}
		public void SetWeekDayDescNull()
		{
			_c1DataRow.SetFieldValueNull(4); 
		}
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
		
		

		
		/// <summary>
		/// WeekDesc
		/// </summary>
		public string WeekDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(5); 
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsWeekDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5); 
		}
		public void SetWeekDescNull()
		{
			_c1DataRow.SetFieldValueNull(5); 
		}
		public static string FieldNameWeekDesc { get { return "WeekDesc"; } }
		
		

		
		/// <summary>
		/// Pattern Desc
		/// </summary>
		public string Pattern_Desc
		{
			get
			{
				// Column 6 is the last column; a null value here throws, so check
				// IsPattern_DescNull first.
				return (string)_c1DataRow.GetFieldValueNotNull(6); 
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsPattern_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(6); 
		}
		public void SetPattern_DescNull()
		{
			_c1DataRow.SetFieldValueNull(6); 
		}
		/// <summary>
		/// Contains a space, so it differs from the property name; use this string for untyped
		/// access.
		/// </summary>
		public static string FieldNamePattern_Desc { get { return "Pattern Desc"; } }
		

		/// <summary>
		/// Returns null when no parent plan row exists; the relation name must match the schema
		/// exactly.
		/// </summary>
		public seldebex.DataObjects.SupplementPlansRow GetSupplementPlansRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SupplementPlans - SupPlan_Pattern");
			return parentRow == null ? null : new seldebex.DataObjects.SupplementPlansRow(parentRow);
		}
	}
}
