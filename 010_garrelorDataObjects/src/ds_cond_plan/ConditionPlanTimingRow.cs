namespace garrelor.DataObjects.ds_cond_plan
{
	/// <summary>
	/// This is a row in the view "ConditionPlanTiming"
	/// </summary>
	public class ConditionPlanTimingRow
	{
		/// <summary>
		/// Columns are addressed by ordinal 0 to 4 in the order of the ConditionPlanTiming view.
		/// Reordering the view breaks every accessor.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal ConditionPlanTimingRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The rowset is not checked here. Obj performs that check.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a ConditionPlanTimingRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_plan.ConditionPlanTiming"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The ConditionPlanTimingRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_plan.ConditionPlanTiming"
		/// </returns>
		public static ConditionPlanTimingRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_plan", "ConditionPlanTiming"))
				? new ConditionPlanTimingRow(aC1DataRow) : null;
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
			get {return "ConditionPlanTiming";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanTimingKey
		/// </summary>
		public int ConditionPlanTimingKey
		{
			// Check IsConditionPlanTimingKeyNull first. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsConditionPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionPlanTimingKey
		{
			get {return "ConditionPlanTimingKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanDayKey
		/// </summary>
		public int ConditionPlanDayKey
		{
			// This key links the timing to its day row. Check IsConditionPlanDayKeyNull before
			// reading.
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsConditionPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanDayKey
		{
			get {return "ConditionPlanDayKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionTimingKey
		/// </summary>
		public int ConditionTimingKey
		{
			// This key refers to a CondPlan_Timing row by value. No relation accessor is provided
			// for it here.
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsConditionTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetConditionTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameConditionTimingKey
		{
			get {return "ConditionTimingKey";}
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
		/// Returns the child rows of ConditionPlanTestsRow.ConditionPlanTiming - ConditionPlanTests
		/// </summary>
		public ConditionPlanTestsRow[] GetConditionPlanTestsRows()
		{
			// The relation name must match RelationNameConditionPlanTiming___ConditionPlanTests
			// and the dataset schema. With no children, this returns an empty array.
			C1.Data.C1DataRow[] cc1DataRows	= _c1DataRow.GetChildRows("ConditionPlanTiming - ConditionPlanTests");
			int iCount						= cc1DataRows.Length;
			ConditionPlanTestsRow[] ret		= new ConditionPlanTestsRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new ConditionPlanTestsRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlanTiming___ConditionPlanTests
		{
			get {return "ConditionPlanTiming - ConditionPlanTests";}
		}
		
		/// <summary>
		/// Returns the child rows of CondPlan_PlanTiming_InfoRow.ConditionPlanTiming - CondPlan_PlanTiming_Info
		/// </summary>
		public CondPlan_PlanTiming_InfoRow[] GetCondPlan_PlanTiming_InfoRows()
		{
			// The relation name must match
			// RelationNameConditionPlanTiming___CondPlan_PlanTiming_Info character for character.
			C1.Data.C1DataRow[] cc1DataRows = _c1DataRow.GetChildRows("ConditionPlanTiming - CondPlan_PlanTiming_Info");
			int iCount						= cc1DataRows.Length;
			CondPlan_PlanTiming_InfoRow[] ret = new CondPlan_PlanTiming_InfoRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new CondPlan_PlanTiming_InfoRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlanTiming___CondPlan_PlanTiming_Info
		{
			get {return "ConditionPlanTiming - CondPlan_PlanTiming_Info";}
		}
		
		/// <summary>
		/// Returns the parent rows of ConditionPlanDaysRow.ConditionPlanDays - ConditionPlanTiming
		/// </summary>
		public ConditionPlanDaysRow GetConditionPlanDaysRow()
		{
			// This must use the same relation name that
			// ConditionPlanDaysRow.GetConditionPlanTimingRows uses, so that navigation works in
			// both directions.
			C1.Data.C1DataRow c1ParentDataRow = _c1DataRow.GetParentRow("ConditionPlanDays - ConditionPlanTiming");
			// Returns null when no parent day row exists.
			return (c1ParentDataRow == null) ? null : new ConditionPlanDaysRow(c1ParentDataRow);
		}
	}
}
