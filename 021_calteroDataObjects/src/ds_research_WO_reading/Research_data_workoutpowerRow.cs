/*
 * Wraps one workout power row of the ds_research_WO_reading rowset and exposes thirteen columns as
 * typed properties: workout keys, summed and averaged load figures, a factor, the plan title and
 * the workout date range. Each property reads or writes a fixed ordinal of the wrapped row and has
 * matching null test, null setter and column-name members. Obj checks the rowset before wrapping.
 * GetResearch_Ath_infoRow returns the parent athlete row, the reverse of
 * Research_Ath_infoRow.GetResearch_data_workoutpowerRows.
 */
namespace caltero.DataObjects.ds_research_WO_reading
{
	public class Research_data_workoutpowerRow
	{
		/// <summary>
		/// The class adds no caching, so each value comes from this row at the time it is read.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_workoutpowerRow(C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		
		// returns a typed data row
		public static Research_data_workoutpowerRow Obj(C1.Data.C1DataRow c1DataRow) 
		{
			// A null row or a row that fails the check gives null, so Obj can be applied to any
			// row and its result tested.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_WO_reading", "Research_data_workoutpower"))
				return null;
				
			return new Research_data_workoutpowerRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName
		{
			get { return "Research_data_workoutpower"; }
		}
		
		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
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
		
		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}
		
		public int WOEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsWOEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetWOEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameWOEventKey
		{
			get { return "WOEventKey"; }
		}
		
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}
		
		public int Sum_Load
		{
			// Test IsSum_LoadNull before reading, because an int property has no null and the
			// getter cannot represent an empty column.
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsSum_LoadNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetSum_LoadNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameSum_Load
		{
			get { return "Sum_Load"; }
		}
		
		public int Sum_Reps
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsSum_RepsNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetSum_RepsNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameSum_Reps
		{
			get { return "Sum_Reps"; }
		}
		
		public int Sum_WorkVolume
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsSum_WorkVolumeNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetSum_WorkVolumeNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameSum_WorkVolume
		{
			get { return "Sum_WorkVolume"; }
		}
		
		public int Avg_Rest
		{
			// Avg_Rest and Avg_BPMdif are averages but are read as int like the sums; a value
			// boxed as double or decimal would not unbox, and the read throws
			// InvalidCastException.
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsAvg_RestNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetAvg_RestNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameAvg_Rest
		{
			get { return "Avg_Rest"; }
		}
		
		public int Avg_BPMdif
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsAvg_BPMdifNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetAvg_BPMdifNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameAvg_BPMdif
		{
			get { return "Avg_BPMdif"; }
		}
		
		public double Sum_Power
		{
			// Sum_Power is a double while Factor at ordinal 9 is a float, and each cast must match
			// its column's boxed type exactly; for example, a float stored at ordinal 8 would fail
			// to unbox as double.
			get { return (double)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}
		
		public bool IsSum_PowerNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetSum_PowerNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameSum_Power
		{
			get { return "Sum_Power"; }
		}
		
		public float Factor
		{
			get { return (float)_c1DataRow.GetFieldValueNotNull(9); }
			// The setter boxes a float, so values written through this wrapper match what the
			// getter unboxes; values put in by other code must use the same type.
			set { _c1DataRow.SetFieldValue(9, value); }
		}
		
		public bool IsFactorNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetFactorNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameFactor
		{
			get { return "Factor"; }
		}
		
		public string WOPlanTitle
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}
		
		public bool IsWOPlanTitleNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetWOPlanTitleNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNameWOPlanTitle
		{
			get { return "WOPlanTitle"; }
		}
		
		public System.DateTime Workout_Date_From
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(11); }
			set { _c1DataRow.SetFieldValue(11, value); }
		}
		
		public bool IsWorkout_Date_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetWorkout_Date_FromNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}
		
		public static string FieldNameWorkout_Date_From
		{
			// The column name contains spaces; use this value, not the property name
			// Workout_Date_From, when addressing the column by name.
			get { return "Workout Date From"; }
		}
		
		public System.DateTime Workout_Date_To
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(12); }
			set { _c1DataRow.SetFieldValue(12, value); }
		}
		
		public bool IsWorkout_Date_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}
		
		public void SetWorkout_Date_ToNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}
		
		public static string FieldNameWorkout_Date_To
		{
			get { return "Workout Date To"; }
		}
		
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Uses the same relation literal as
			// RelationNameResearch_Ath_info___Research_data_workoutpower and returns null when the
			// row has no parent.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
			return row != null ? new Research_Ath_infoRow(row) : null;
		}
	}
}
