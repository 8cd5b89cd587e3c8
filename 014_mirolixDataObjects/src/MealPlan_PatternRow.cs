/*
 * Wraps one MealPlan_Pattern row in a C1DataRow and exposes its seven columns by ordinal 0 through
 * 6 as typed properties, each with an IsXNull/SetXNull pair and a static column name. Besides two
 * keys and the frequency key, the row carries frequency, weekday, week and pattern description
 * strings. GetMealPlansRow reaches the owning plan through the relation that
 * MealPlansRow.GetMealPlan_PatternRows follows in the other direction.
 */
namespace mirolix.DataObjects
{
	public class MealPlan_PatternRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlan_PatternRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlan_PatternRow Obj(C1.Data.C1DataRow dr)
		{
			// Returns null for a null row or for one whose rowset name is not MealPlan_Pattern.
			if (dr == null || dr.CheckFullRowsetName("", MealPlan_PatternRow.TableName) == false)
				return null;
			return new MealPlan_PatternRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlan_Pattern"; }
		}
	
		public int WeekPatternKey
		{
			get
			{
				// WeekPatternKey is column 0 and is cast straight to int, so check
				// IsWeekPatternKeyNull first when the key may be empty.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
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
		
		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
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
	
		public int WeekFrequencyKey
		{
			get
			{
				// WeekFrequencyKey is column 2 in this table, not column 0 as in
				// MealPlan_WeekFrequencyRow.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);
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
		
		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}
	
		public string WeekFrequencyDesc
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
		
		public bool IsWeekFrequencyDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetWeekFrequencyDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameWeekFrequencyDesc
		{
			get { return "WeekFrequencyDesc"; }
		}
	
		public string WeekDayDesc
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(4);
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
		
		public static string FieldNameWeekDayDesc
		{
			get { return "WeekDayDesc"; }
		}
	
		public string WeekDesc
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(5);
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
		
		public static string FieldNameWeekDesc
		{
			get { return "WeekDesc"; }
		}
	
		/// <summary>
		/// The property name uses an underscore, but the column name returned by
		/// FieldNamePattern_Desc contains a space. Look the column up by that string, not by this
		/// property's name.
		/// </summary>
		public string Pattern_Desc
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(6);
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
		
		public static string FieldNamePattern_Desc
		{
			get { return "Pattern Desc"; }
		}
	
		public MealPlansRow GetMealPlansRow()
		{
			// Returns null when the pattern has no parent plan row.
			C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("MealPlans - MealPlan_Pattern");
			if (dr == null)
				return null;
			return new MealPlansRow(dr);
		}
	}
}
