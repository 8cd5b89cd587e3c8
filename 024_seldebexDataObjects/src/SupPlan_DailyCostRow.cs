namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class SupPlan_DailyCostRow
	{
		/// <summary>
		/// Holds the wrapped row; accessors use column 0 for the plan day key and column 1 for the
		/// daily cost.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, and also called by code that builds wrappers from parent rows without the Obj
		/// name check.
		/// </summary>
		internal SupPlan_DailyCostRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static SupPlan_DailyCostRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null means either no row was given or the row belongs to another rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "SupPlan_DailyCost") ? null : new SupPlan_DailyCostRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"SupPlan_DailyCost"; } }

		
		/// <summary>
		/// SupplementPlanDayKey
		/// </summary>
		public int SupplementPlanDayKey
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
		public bool IsSupplementPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetSupplementPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameSupplementPlanDayKey { get { return "SupplementPlanDayKey"; } }
		
		

		
		/// <summary>
		/// Daily Cost
		/// </summary>
		public double Daily_Cost
		{
			get
			{
				// Unboxing to double throws if the column stores a different numeric type such as
				// decimal or float, so the column must hold doubles.
				return (double)_c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsDaily_CostNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetDaily_CostNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// The column name contains a space, unlike the property name, so untyped lookups must use
		/// this string rather than the property name.
		/// </summary>
		public static string FieldNameDaily_Cost { get { return "Daily Cost"; } }
		

		/// <summary>
		/// Returns null when this row has no parent in the named relation; the relation name must
		/// match the schema exactly, space and hyphen included.
		/// </summary>
		public seldebex.DataObjects.SupplementPlanDaysRow GetSupplementPlanDaysRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SupplementPlanDays - SupPlan_DailyCost");
			return parentRow == null ? null : new seldebex.DataObjects.SupplementPlanDaysRow(parentRow);
		}
	}
}
