/*
 * Wraps one MealPlanDays row held in a C1DataRow and exposes its six columns as typed properties,
 * read and written by column ordinal 0 through 5. Each column also has an IsXNull/SetXNull pair
 * and a static FieldNameX that returns its column name. Related rows are reached through named
 * relations: five child collections are each wrapped in their own row type, and GetMealPlansRow
 * climbs to the parent plan. Obj is the checked way in from a raw row, while other wrappers call
 * the internal constructor on rows they got from a relation.
 */
namespace mirolix.DataObjects
{
	public class MealPlanDaysRow
	{
		/// <summary>
		/// The wrapped row. Every property reads and writes through it, so a change lands in the
		/// underlying data row rather than in this object.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlanDaysRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		/// <summary>
		/// Returns null rather than throwing when dr is null or when CheckFullRowsetName reports
		/// that the row is not from MealPlanDays, so callers must test the result.
		/// </summary>
		public static MealPlanDaysRow Obj(C1.Data.C1DataRow dr)
		{
			if (dr == null || dr.CheckFullRowsetName("", MealPlanDaysRow.TableName) == false)
				return null;
			return new MealPlanDaysRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlanDays"; }
		}
	
		public int MealPlanDayKey
		{
			get
			{
				// Columns are addressed by position, so this property depends on MealPlanDayKey
				// being column 0. The value is cast straight to int, so call IsMealPlanDayKeyNull
				// first when the column may be empty.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanDayKey
		{
			get { return "MealPlanDayKey"; }
		}
	
		public int MealPlanKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanKey
		{
			get { return "MealPlanKey"; }
		}
	
		public bool ActiveFlag
		{
			get
			{
				return (System.Boolean)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}
	
		public int DayNumber
		{
			get
			{
				// DayNumber is column 3, and it is cast straight to int like the keys.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsDayNumberNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDayNumberNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameDayNumber
		{
			get { return "DayNumber"; }
		}
	
		public string Notes
		{
			get
			{
				// Notes is read from column 4 and cast to string; test IsNotesNull first when the
				// notes may be empty.
				return (System.String)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}
	
		public int WeekPatternKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsWeekPatternKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetWeekPatternKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
		}
	
		public MealEventsRow[] GetMealEventsRows()
		{
			// The relation name must match a relation defined on the data set.
			// RelationNameMealPlanDays___MealEvents returns the same literal, so renaming one
			// means renaming both.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanDays - MealEvents");
			int c = drs.Length;
			MealEventsRow[] objs = new MealEventsRow[c];
			// Builds one wrapper per child row, in the order GetChildRows returned them. With no
			// children the loop does not run and the method returns an empty array, not null.
			for (int i = 0; i < c; i++)
				objs[i] = new MealEventsRow(drs[i]);
			return objs;
		}
		
		/// <summary>
		/// Lets callers name this relation without retyping the literal; it must stay equal to the
		/// string passed in GetMealEventsRows.
		/// </summary>
		public static string RelationNameMealPlanDays___MealEvents { get { return "MealPlanDays - MealEvents"; } }
	
		public MealPlan_Blood_020_ComplyDescRow[] GetMealPlan_Blood_020_ComplyDescRows()
		{
			// Works the same way as GetMealEventsRows: one wrapper per child row, and an empty
			// array when there are none.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanDays - MealPlan_Blood_020_ComplyDesc");
			int c = drs.Length;
			MealPlan_Blood_020_ComplyDescRow[] objs = new MealPlan_Blood_020_ComplyDescRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlan_Blood_020_ComplyDescRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlanDays___MealPlan_Blood_020_ComplyDesc { get { return "MealPlanDays - MealPlan_Blood_020_ComplyDesc"; } }
	
		public MealPlan_DailyCostRow[] GetMealPlan_DailyCostRows()
		{
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanDays - MealPlan_DailyCost");
			int c = drs.Length;
			MealPlan_DailyCostRow[] objs = new MealPlan_DailyCostRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlan_DailyCostRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlanDays___MealPlan_DailyCost { get { return "MealPlanDays - MealPlan_DailyCost"; } }
	
		public Mealplan_day_factvaluesRow[] GetMealplan_day_factvaluesRows()
		{
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanDays - Mealplan_day_factvalues");
			int c = drs.Length;
			Mealplan_day_factvaluesRow[] objs = new Mealplan_day_factvaluesRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new Mealplan_day_factvaluesRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlanDays___Mealplan_day_factvalues { get { return "MealPlanDays - Mealplan_day_factvalues"; } }
	
		public MealPlanTimingRow[] GetMealPlanTimingRows()
		{
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanDays - MealPlanTiming");
			int c = drs.Length;
			MealPlanTimingRow[] objs = new MealPlanTimingRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealPlanTimingRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlanDays___MealPlanTiming { get { return "MealPlanDays - MealPlanTiming"; } }
	
		public MealPlansRow GetMealPlansRow()
		{
			// Follows the same relation that MealPlansRow.GetMealPlanDaysRows walks downward, so
			// the two methods are the two ends of one parent-child link.
			C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("MealPlans - MealPlanDays");
			// A day with no matching plan row yields null rather than a wrapper around nothing.
			if (dr == null)
				return null;
			return new MealPlansRow(dr);
		}
	}
}
