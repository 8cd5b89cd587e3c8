namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper around a Row. 
	/// MUST BE NAMED THE SAME AS THE ROWSET.
	/// MUST CREATE UNIQUE FIELDS AS CONST!!! So that if the field changes below the change is automatically picked up.
	/// Use the Row property to access the underlying Row. Derive from this class and include other functions if desired.
	/// </summary>
	public class SupPlan_PlanCostRow
	{
		/// <summary>
		/// Holds the wrapped row; column 0 is the plan key and column 1 the plan cost.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, and also used by code that wraps parent rows without the Obj name check.
		/// </summary>
		internal SupPlan_PlanCostRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Converts a generic Row to a typed wrapper. Returns null if the Row is null.
		/// Use this function to perform casting to prevent accidentally wrapping the wrong Row.
		/// </summary>
		public static SupPlan_PlanCostRow Obj(C1.Data.C1DataRow c1Row)
		{
			// Null means no row was given or the row belongs to another rowset.
			return c1Row == null || !c1Row.CheckFullRowsetName("", "SupPlan_PlanCost") ? null : new SupPlan_PlanCostRow(c1Row);
		}

		/// <summary>
		/// Provides access to the underlying row. Use this to access the untyped version of a function.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }		

		public static string TableName { get { return"SupPlan_PlanCost"; } }

		
		/// <summary>
		/// SupplementPlanKey
		/// </summary>
		public int SupplementPlanKey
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
		public bool IsSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0); 
		}
		public void SetSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0); 
		}
		public static string FieldNameSupplementPlanKey { get { return "SupplementPlanKey"; } }
		
		

		
		/// <summary>
		/// Plan Cost
		/// </summary>
		public double Plan_Cost
		{
			get
			{
				// Unboxing to double throws if the column holds another numeric type, so the
				// column must hold doubles.
				return (double)_c1DataRow.GetFieldValueNotNull(1); 
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsPlan_CostNull()
		{
			return _c1DataRow.IsFieldValueNull(1); 
		}
		public void SetPlan_CostNull()
		{
			_c1DataRow.SetFieldValueNull(1); 
		}
		/// <summary>
		/// Contains a space, so it differs from the property name; use this string for untyped
		/// access.
		/// </summary>
		public static string FieldNamePlan_Cost { get { return "Plan Cost"; } }
		

		/// <summary>
		/// Returns null when this cost row has no parent plan; the relation name must match
		/// exactly.
		/// </summary>
		public seldebex.DataObjects.SupplementPlansRow GetSupplementPlansRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SupplementPlans - SupPlan_PlanCost");
			return parentRow == null ? null : new seldebex.DataObjects.SupplementPlansRow(parentRow);
		}
	}
}
