/*
 * Wraps one MealPlan_PlanCost row and exposes a plan key, a plan name and a cost by ordinal 0 to
 * 2, with null helpers and static column names. GetMealPlansRow links back to the owning MealPlans
 * row through a named relation.
 */
namespace mirolix.DataObjects
{
	public class MealPlan_PlanCostRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlan_PlanCostRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlan_PlanCostRow Obj(C1.Data.C1DataRow dr)
		{
			if (dr == null || dr.CheckFullRowsetName("", MealPlan_PlanCostRow.TableName) == false)
				return null;
			return new MealPlan_PlanCostRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlan_PlanCost"; }
		}
	
		public int MealPlanKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanKey
		{
			get { return "MealPlanKey"; }
		}
	
		public string MealPlanName
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanName
		{
			get { return "MealPlanName"; }
		}
	
		public double Meal_Plan_Cost
		{
			get
			{
				// The cost is unboxed as a double, so the column must hold a double. Test
				// IsMeal_Plan_CostNull before reading when the cost may be empty.
				return (System.Double)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsMeal_Plan_CostNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetMeal_Plan_CostNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMeal_Plan_Cost
		{
			// The column name contains spaces and differs from the property name Meal_Plan_Cost.
			get { return "Meal Plan Cost"; }
		}
	
		public MealPlansRow GetMealPlansRow()
		{
			// Uses the same relation as MealPlansRow.GetMealPlan_PlanCostRows, and returns null
			// when no parent plan exists.
			C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("MealPlans - MealPlan_PlanCost");
			if (dr == null)
				return null;
			return new MealPlansRow(dr);
		}
	}
}
