/*
 * Wraps one MealPlan_Timing_Info row, holding a timing key and a description read and written by
 * ordinal 0 and 1. It adds null helpers, static column names and a link to the parent
 * MealPlanTiming row.
 */
namespace mirolix.DataObjects
{
	public class MealPlan_Timing_InfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlan_Timing_InfoRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		public static MealPlan_Timing_InfoRow Obj(C1.Data.C1DataRow dr)
		{
			// Returns null for a null row or for a row from another table.
			if (dr == null || dr.CheckFullRowsetName("", MealPlan_Timing_InfoRow.TableName) == false)
				return null;
			return new MealPlan_Timing_InfoRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlan_Timing_Info"; }
		}
	
		public int MealPlanTimingKey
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
		
		public bool IsMealPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanTimingKey
		{
			get { return "MealPlanTimingKey"; }
		}
	
		public string TimingDesc
		{
			get
			{
				// The description is column 1 and is cast to string; check IsTimingDescNull first
				// when it may be empty.
				return (System.String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameTimingDesc
		{
			get { return "TimingDesc"; }
		}
	
		public MealPlanTimingRow GetMealPlanTimingRow()
		{
			// Returns null when the row has no MealPlanTiming parent. Otherwise it wraps the
			// parent without Obj's table check.
			C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("MealPlanTiming - MealPlan_Timing_Info");
			if (dr == null)
				return null;
			return new MealPlanTimingRow(dr);
		}
	}
}
