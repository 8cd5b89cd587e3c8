/*
 * Wraps one MealPlan_WeekDays row and exposes a weekday key and a description by ordinal 0 and 1,
 * with null helpers and static column names. Unlike most wrappers here, it has no relation
 * navigation.
 */
namespace mirolix.DataObjects
{
	public class MealPlan_WeekDaysRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlan_WeekDaysRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlan_WeekDaysRow Obj(C1.Data.C1DataRow dr)
		{
			// Returns null when dr is null or the row belongs to another table.
			if (dr == null || dr.CheckFullRowsetName("", MealPlan_WeekDaysRow.TableName) == false)
				return null;
			return new MealPlan_WeekDaysRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlan_WeekDays"; }
		}
	
		public int WeekDayKey
		{
			get
			{
				// Cast straight to int; check IsWeekDayKeyNull first if the key may be empty.
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsWeekDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetWeekDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameWeekDayKey
		{
			get { return "WeekDayKey"; }
		}
	
		public string WeekDayDesc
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
		
		public bool IsWeekDayDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetWeekDayDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameWeekDayDesc
		{
			get { return "WeekDayDesc"; }
		}
	}
}
