namespace garrelor.DataObjects.ds_cond_plan
{
	/// <summary>
	/// This is a row in the view "ConditionPlanDays"
	/// </summary>
	public class ConditionPlanDaysRow
	{
		/// <summary>
		/// Columns are addressed by ordinal 0 to 5 in the order of the ConditionPlanDays view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal ConditionPlanDaysRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The rowset is not checked here. Use Obj for rows of unknown origin.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a ConditionPlanDaysRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_plan.ConditionPlanDays"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The ConditionPlanDaysRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_plan.ConditionPlanDays"
		/// </returns>
		public static ConditionPlanDaysRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_plan", "ConditionPlanDays"))
				? new ConditionPlanDaysRow(aC1DataRow) : null;
		}
		
		/// <summary>
		/// Returns the C1.Data.C1DataRow that we are wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		
		/// <summary>
		/// The name of the view that we are mapping in the dataset ds_cond_plan
		/// </summary>
		public static string TableViewName
		{
			get {return "ConditionPlanDays";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanDayKey
		/// </summary>
		public int ConditionPlanDayKey
		{
			// Check IsConditionPlanDayKeyNull first. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsConditionPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionPlanDayKey
		{
			get {return "ConditionPlanDayKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanKey
		/// </summary>
		public int ConditionPlanKey
		{
			// This is the key of the owning plan. Check IsConditionPlanKeyNull before reading.
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsConditionPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanKey
		{
			get {return "ConditionPlanKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column DayNbr
		/// </summary>
		public int DayNbr
		{
			// The stored value must be boxed as an int. Check IsDayNbrNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameDayNbr
		{
			get {return "DayNbr";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ActiveFlag
		/// </summary>
		public bool ActiveFlag
		{
			// The stored value must be boxed as a bool. Check IsActiveFlagNull first.
			get {return (bool)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameActiveFlag
		{
			get {return "ActiveFlag";}
		}
		
		/// <summary>
		/// Methods and such for handling the column Notes
		/// </summary>
		public string Notes
		{
			// Notes can be null, so test IsNotesNull before reading.
			get {return (string)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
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
			get {return "Notes";}
		}
		
		/// <summary>
		/// Methods and such for handling the column WeekPatternKey
		/// </summary>
		public int WeekPatternKey
		{
			// The stored value must be boxed as an int. Check IsWeekPatternKeyNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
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
			get {return "WeekPatternKey";}
		}
		
		/// <summary>
		/// Returns the parent rows of ConditionPlansRow.ConditionPlans - ConditionPlanDays
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow()
		{
			// This must use the same relation name as ConditionPlansRow.GetConditionPlanDaysRows,
			// so parent and child navigation agree.
			C1.Data.C1DataRow c1ParentDataRow = _c1DataRow.GetParentRow("ConditionPlans - ConditionPlanDays");
			// Returns null when the day has no parent plan.
			return (c1ParentDataRow == null) ? null : new ConditionPlansRow(c1ParentDataRow);
		}
		
		/// <summary>
		/// Returns the child rows of ConditionPlanTimingRow.ConditionPlanDays - ConditionPlanTiming
		/// </summary>
		public ConditionPlanTimingRow[] GetConditionPlanTimingRows()
		{
			// The relation name must match RelationNameConditionPlanDays___ConditionPlanTiming.
			// With no children, this returns an empty array.
			C1.Data.C1DataRow[] cc1DataRows	= _c1DataRow.GetChildRows("ConditionPlanDays - ConditionPlanTiming");
			int iCount						= cc1DataRows.Length;
			ConditionPlanTimingRow[] ret	= new ConditionPlanTimingRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new ConditionPlanTimingRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlanDays___ConditionPlanTiming
		{
			get {return "ConditionPlanDays - ConditionPlanTiming";}
		}
		
		/// <summary>
		/// Returns the child rows of CondPlan_PlandayInfoRow.ConditionPlanDays - CondPlan_PlandayInfo
		/// </summary>
		public CondPlan_PlandayInfoRow[] GetCondPlan_PlandayInfoRows()
		{
			// The relation name must match RelationNameConditionPlanDays___CondPlan_PlandayInfo
			// character for character.
			C1.Data.C1DataRow[] cc1DataRows	= _c1DataRow.GetChildRows("ConditionPlanDays - CondPlan_PlandayInfo");
			int iCount						= cc1DataRows.Length;
			CondPlan_PlandayInfoRow[] ret	= new CondPlan_PlandayInfoRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new CondPlan_PlandayInfoRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlanDays___CondPlan_PlandayInfo
		{
			get {return "ConditionPlanDays - CondPlan_PlandayInfo";}
		}
	}
}
