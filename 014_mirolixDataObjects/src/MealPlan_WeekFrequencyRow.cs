/*
 * Wraps one MealPlan_WeekFrequency row and exposes a frequency key and a description by ordinal 0
 * and 1, with null helpers and static column names. It offers no relation navigation.
 */
namespace mirolix.DataObjects
{
	public class MealPlan_WeekFrequencyRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlan_WeekFrequencyRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow dr)
		{
			// Returns null when dr is null or is not a MealPlan_WeekFrequency row.
			if (dr == null || dr.CheckFullRowsetName("", MealPlan_WeekFrequencyRow.TableName) == false)
				return null;
			return new MealPlan_WeekFrequencyRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlan_WeekFrequency"; }
		}
	
		public int WeekFrequencyKey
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
		
		public bool IsWeekFrequencyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetWeekFrequencyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}
	
		public string WeekFrequencyDesc
		{
			get
			{
				// Read from column 1 and cast straight to string; check IsWeekFrequencyDescNull
				// first if the description may be empty.
				return (System.String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsWeekFrequencyDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetWeekFrequencyDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameWeekFrequencyDesc
		{
			get { return "WeekFrequencyDesc"; }
		}
	}
}
