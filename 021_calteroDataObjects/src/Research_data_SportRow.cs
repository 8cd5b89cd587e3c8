/*
 * Wraps one row of the Research_data_Sport rowset and gives each of its thirteen columns a typed
 * property bound to a fixed ordinal: athlete and event keys, names, dates, distance, placement and
 * timing. Callers get instances through Obj, which rejects rows that fail the rowset check, and
 * can reach the underlying row through Row. Every column follows the same pattern of getter,
 * setter, null test, null setter and static column name. GetResearch_Ath_infoRow follows the
 * relation to the athlete parent.
 */
namespace caltero.DataObjects
{
	public class Research_data_SportRow
	{
		/// <summary>
		/// The row is held by reference and not copied, so the wrapper has no data of its own and
		/// reflects the row's current contents on each read.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_SportRow(C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		
		// returns a typed data row
		public static Research_data_SportRow Obj(C1.Data.C1DataRow c1DataRow) 
		{
			// Returns null for a null row or when the rowset check fails, so callers compare the
			// result with null instead of catching exceptions.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_data_Sport"))
				return null;
				
			return new Research_data_SportRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableName
		{
			get { return "Research_data_Sport"; }
		}
		
		public int AthleteKey
		{
			// Ordinals 0 to 12 must match the rowset's column order. If the schema were reordered
			// and the types still lined up, properties would read the wrong column with no error.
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
		
		public int SportEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsSportEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetSportEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameSportEventKey
		{
			get { return "SportEventKey"; }
		}
		
		public int SportEventResultKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsSportEventResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetSportEventResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameSportEventResultKey
		{
			get { return "SportEventResultKey"; }
		}
		
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}
		
		public string SportDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsSportDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetSportDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameSportDesc
		{
			get { return "SportDesc"; }
		}
		
		public System.DateTime Date_From
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameDate_From
		{
			get { return "Date From"; }
		}
		
		public System.DateTime Date_To
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameDate_To
		{
			get { return "Date To"; }
		}
		
		public string TrainingUnitName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsTrainingUnitNameNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetTrainingUnitNameNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameTrainingUnitName
		{
			get { return "TrainingUnitName"; }
		}
		
		public int Distance
		{
			// Distance is an int, so the stored value must be a boxed int; test IsDistanceNull
			// first, because the property cannot return null.
			get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}
		
		public bool IsDistanceNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetDistanceNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameDistance
		{
			get { return "Distance"; }
		}
		
		public string UOMDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}
		
		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameUOMDesc
		{
			get { return "UOMDesc"; }
		}
		
		public int Placement
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}
		
		public bool IsPlacementNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetPlacementNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNamePlacement
		{
			get { return "Placement"; }
		}
		
		public float Speed_per_second
		{
			// Speed and total time are floats, unlike Fitness_Score's double in the fitness
			// wrapper, and the unboxing cast needs a boxed float exactly: a boxed double throws
			// InvalidCastException.
			get { return (float)_c1DataRow.GetFieldValueNotNull(11); }
			set { _c1DataRow.SetFieldValue(11, value); }
		}
		
		public bool IsSpeed_per_secondNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetSpeed_per_secondNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}
		
		public static string FieldNameSpeed_per_second
		{
			// Some column names contain spaces, such as this one and Total Time Sec, and so differ
			// from their property names. Code that builds filters or sort expressions must take
			// the name from these properties.
			get { return "Speed per second"; }
		}
		
		public float Total_Time_Sec
		{
			get { return (float)_c1DataRow.GetFieldValueNotNull(12); }
			set { _c1DataRow.SetFieldValue(12, value); }
		}
		
		public bool IsTotal_Time_SecNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}
		
		public void SetTotal_Time_SecNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}
		
		public static string FieldNameTotal_Time_Sec
		{
			get { return "Total Time Sec"; }
		}
		
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Follows the relation from the athlete rowset to this one and returns the same parent
			// wrapper type as the fitness score rows do; null means the row has no parent.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			return row != null ? new Research_Ath_infoRow(row) : null;
		}
	}
}
