/*
 * Wraps one MealPlans row and exposes its five columns by ordinal 0 to 4 as typed properties with
 * null helpers and static column names. Four getters each take a relation name, fetch the child
 * rows and wrap every one in its own row type: athlete plans, patterns, plan costs and plan days.
 * MealPlanDaysRow, MealPlan_PatternRow and MealPlan_PlanCostRow follow the same relations back up
 * to this row through their GetMealPlansRow methods. Obj is the checked entry from a raw row.
 */
namespace mirolix.DataObjects
{
	public class MealPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlansRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlansRow Obj(C1.Data.C1DataRow dr)
		{
			// Returns null instead of wrapping a null row or a row from another table.
			if (dr == null || dr.CheckFullRowsetName("", MealPlansRow.TableName) == false)
				return null;
			return new MealPlansRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlans"; }
		}
	
		public int MealPlanKey
		{
			get
			{
				// The plan key is column 0 and is cast straight to int; check IsMealPlanKeyNull
				// first when it may be empty.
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
	
		public bool MealPlanActiveFlag
		{
			get
			{
				return (System.Boolean)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanActiveFlag
		{
			get { return "MealPlanActiveFlag"; }
		}
	
		public string MealPlanName
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsMealPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetMealPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealPlanName
		{
			get { return "MealPlanName"; }
		}
	
		public string MealPlanDesc
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsMealPlanDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetMealPlanDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealPlanDesc
		{
			get { return "MealPlanDesc"; }
		}
	
		public int WeekFrequencyKey
		{
			get
			{
				// WeekFrequencyKey is column 4 here, column 2 in MealPlan_PatternRow and column 0
				// in MealPlan_WeekFrequencyRow, so ordinals cannot be copied between wrappers.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsWeekFrequencyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetWeekFrequencyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}
	
		public AthleteMealPlansRow[] GetAthleteMealPlansRows()
		{
			// Returns an empty array when the plan has no athlete plans. The literal must match
			// RelationNameMealPlans___AthleteMealPlans.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlans - AthleteMealPlans");
			int c = drs.Length;
			AthleteMealPlansRow[] objs = new AthleteMealPlansRow[c];
			// Each child is wrapped with the internal constructor, so no per-row table check is
			// made, and the order follows GetChildRows.
			for (int i = 0; i < c; i++)
				objs[i] = new AthleteMealPlansRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlans___AthleteMealPlans { get { return "MealPlans - AthleteMealPlans"; } }
	
		public MealPlan_PatternRow[] GetMealPlan_PatternRows()
		{
			// Uses the relation that MealPlan_PatternRow.GetMealPlansRow follows upward.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlans - MealPlan_Pattern");
			int c = drs.Length;
			MealPlan_PatternRow[] objs = new MealPlan_PatternRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlan_PatternRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlans___MealPlan_Pattern { get { return "MealPlans - MealPlan_Pattern"; } }
	
		public MealPlan_PlanCostRow[] GetMealPlan_PlanCostRows()
		{
			// Uses the relation that MealPlan_PlanCostRow.GetMealPlansRow follows upward; a plan
			// with no cost rows gives an empty array.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlans - MealPlan_PlanCost");
			int c = drs.Length;
			MealPlan_PlanCostRow[] objs = new MealPlan_PlanCostRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlan_PlanCostRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlans___MealPlan_PlanCost { get { return "MealPlans - MealPlan_PlanCost"; } }
	
		public MealPlanDaysRow[] GetMealPlanDaysRows()
		{
			// Uses the relation that MealPlanDaysRow.GetMealPlansRow walks upward; a plan with no
			// days gives an empty array, not null.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlans - MealPlanDays");
			int c = drs.Length;
			MealPlanDaysRow[] objs = new MealPlanDaysRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlanDaysRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlans___MealPlanDays { get { return "MealPlans - MealPlanDays"; } }
	}
}
