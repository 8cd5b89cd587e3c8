namespace lanlalin.DataObjects
{
	
	public class WOEvent_PlanTimingRow
	{
		
		/// <summary>
		/// Held by reference, so writes through this wrapper land in the row itself.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOEvent_PlanTimingRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Gives null for a null row or for a row whose rowset is not WOEvent_PlanTiming; only
		/// matching rows are wrapped.
		/// </summary>
		public static WOEvent_PlanTimingRow Obj(C1.Data.C1DataRow row)
		{
			if ((row == null) || row.CheckFullRowsetName("", "WOEvent_PlanTiming") == false)
				return null;
			return new WOEvent_PlanTimingRow(row);
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableName
		{
			get
			{
				return "WOEvent_PlanTiming";
			}
		}
		
		// Pattern for the column WOplanTimingKey
		public int WOplanTimingKey
		{
			get
			{
				// Column 0 is unboxed to int; if the key may be null, check IsWOplanTimingKeyNull
				// first.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsWOplanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOplanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameWOplanTimingKey
		{
			get
			{
				return "WOplanTimingKey";
			}
		}
		
		// Pattern for the column TestGroupSubjectKey
		public int TestGroupSubjectKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameTestGroupSubjectKey
		{
			get
			{
				return "TestGroupSubjectKey";
			}
		}
		
		// Pattern for the column WOPlanTitle
		public string WOPlanTitle
		{
			get
			{
				// WOPlanTitle is a string at ordinal 2; like the other getters it casts the stored
				// value without a null test of its own.
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsWOPlanTitleNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetWOPlanTitleNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameWOPlanTitle
		{
			get
			{
				return "WOPlanTitle";
			}
		}
		
		// Pattern for the column DayNbr
		public int DayNbr
		{
			get
			{
				// DayNbr at ordinal 3 is unboxed to int, so the stored object must be an int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameDayNbr
		{
			get
			{
				return "DayNbr";
			}
		}
		
		// Pattern for the column WorkoutTimingDesc
		public string WorkoutTimingDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsWorkoutTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetWorkoutTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameWorkoutTimingDesc
		{
			get
			{
				return "WorkoutTimingDesc";
			}
		}
		
		// Pattern for the column WO Plan
		public string WO_Plan
		{
			get
			{
				// The column name, as FieldNameWO_Plan returns it, is "WO Plan" with a space; the
				// underscore exists only in the C# names.
				return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsWO_PlanNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetWO_PlanNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameWO_Plan
		{
			get
			{
				return "WO Plan";
			}
		}
		
		// Pattern for the column WeekDesc
		public string WeekDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsWeekDescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetWeekDescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameWeekDesc
		{
			get
			{
				return "WeekDesc";
			}
		}
		
		// Pattern for the column WeekDayDesc
		public string WeekDayDesc
		{
			get
			{
				// The last column, ordinal 7; a column inserted earlier in the rowset would shift
				// this index.
				return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		public bool IsWeekDayDescNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		public void SetWeekDayDescNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		public static string FieldNameWeekDayDesc
		{
			get
			{
				return "WeekDayDesc";
			}
		}
		
		/// <summary>
		/// Returns null when no WOEvent_Athlete_Info parent is linked through the named relation;
		/// the parent is wrapped with the constructor, so no rowset name check is done on it.
		/// </summary>
		public WOEvent_Athlete_InfoRow GetWOEvent_Athlete_InfoRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("WOEvent_Athlete_Info - WOEvent_PlanTiming");
			if ((r == null))
				return null;
			return new WOEvent_Athlete_InfoRow(r);
		}
	}
}
