/*
 * Typed wrappers over C1DataRow objects in the ds_mealplans schema for three table views:
 * MealPlan_DailyCost, AthleteMealPlans and MealPlan_Athletes. Each holds one row, reads and writes
 * columns by fixed ordinal with a cast to the column type, and pairs each column with Is...Null
 * and Set...Null methods plus a FieldName string. Obj checks the rowset name against
 * "ds_mealplans" before wrapping. The parent getters wrap rows reached through named relations, as
 * MealPlanDaysRow and MealPlansRow, and return null when no parent is found.
 */
using System;
using C1.Data;

namespace mirolix.DataObjects.ds_mealplans
{
	/// <summary>
	/// Wraps one MealPlan_DailyCost row with a parent getter to MealPlanDays and no child
	/// relations.
	/// </summary>
	public class MealPlan_DailyCostRow
	{
		/// <summary>
		/// Returns null for a null row or one that fails the check against "ds_mealplans" and
		/// MealPlan_DailyCost.
		/// </summary>
		public static MealPlan_DailyCostRow Obj(C1DataRow r)
		{
			return r != null && r.CheckFullRowsetName(@"ds_mealplans", TableViewName)
				? new MealPlan_DailyCostRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal MealPlan_DailyCostRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "MealPlan_DailyCost"; } }
		
		
		/// <summary>
		/// Ordinals 0 to 3 in this class must follow the MealPlan_DailyCost column order.
		/// </summary>
		public Int32 MealPlanDayKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsMealPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetMealPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanDayKey { get { return "MealPlanDayKey"; } }

		
		/// <summary>
		/// Column 1, a Double; its schema name contains spaces, which FieldNameMeal_Daily_Cost
		/// keeps, so name-based lookups need that string.
		/// </summary>
		public Double Meal_Daily_Cost
		{
			get { return (Double)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsMeal_Daily_CostNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetMeal_Daily_CostNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMeal_Daily_Cost { get { return "Meal Daily Cost"; } }

		
		public Int32 DayNumber
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsDayNumberNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetDayNumberNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameDayNumber { get { return "DayNumber"; } }

		
		public String WeekDayDesc
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsWeekDayDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetWeekDayDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }

		
		/// <summary>
		/// Uses "MealPlanDays - MealPlan_DailyCost" and returns null when the row has no parent.
		/// </summary>
		public MealPlanDaysRow GetMealPlanDaysRow()
		{
			C1DataRow r = _c1DataRow.GetParentRow(@"MealPlanDays - MealPlan_DailyCost");
			return r != null ? new MealPlanDaysRow(r) : null;
		}
		
	}
	
	
	/// <summary>
	/// Wraps one AthleteMealPlans row; its only navigation is up to MealPlans.
	/// </summary>
	public class AthleteMealPlansRow
	{
		public static AthleteMealPlansRow Obj(C1DataRow r)
		{
			// Same gate as the other factories, for the AthleteMealPlans view.
			return r != null && r.CheckFullRowsetName(@"ds_mealplans", TableViewName)
				? new AthleteMealPlansRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal AthleteMealPlansRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "AthleteMealPlans"; } }
		
		
		/// <summary>
		/// Columns are addressed at ordinals 0 to 4 in AthleteMealPlans column order.
		/// </summary>
		public Int32 AthleteMealPlanKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsAthleteMealPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetAthleteMealPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteMealPlanKey { get { return "AthleteMealPlanKey"; } }

		
		public Int32 AthleteKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

		
		public Int32 MealPlanKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsMealPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetMealPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealPlanKey { get { return "MealPlanKey"; } }

		
		/// <summary>
		/// Boolean cannot carry null, so IsActiveFlagNull is the only way to tell a null flag from
		/// false.
		/// </summary>
		public Boolean ActiveFlag
		{
			get { return (Boolean)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

		
		public String Notes
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes { get { return "Notes"; } }

		
		/// <summary>
		/// Walks "MealPlans - AthleteMealPlans" from the child side; returns null when GetParentRow
		/// finds no parent.
		/// </summary>
		public MealPlansRow GetMealPlansRow()
		{
			C1DataRow r = _c1DataRow.GetParentRow(@"MealPlans - AthleteMealPlans");
			return r != null ? new MealPlansRow(r) : null;
		}
		
	}
	
	
	/// <summary>
	/// Wraps one MealPlan_Athletes row: two columns, no relation methods.
	/// </summary>
	public class MealPlan_AthletesRow
	{
		public static MealPlan_AthletesRow Obj(C1DataRow r)
		{
			// Returns null for a null row or one outside the MealPlan_Athletes view.
			return r != null && r.CheckFullRowsetName(@"ds_mealplans", TableViewName)
				? new MealPlan_AthletesRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal MealPlan_AthletesRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "MealPlan_Athletes"; } }
		
		
		/// <summary>
		/// Column 0 here, whereas AthleteMealPlans stores AthleteKey at ordinal 1.
		/// </summary>
		public Int32 AthleteKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

		
		public String AthleteName
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName { get { return "AthleteName"; } }

	}
}
