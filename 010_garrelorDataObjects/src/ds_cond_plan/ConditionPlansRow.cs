namespace garrelor.DataObjects.ds_cond_plan
{
	/// <summary>
	/// This is a row in the view "ConditionPlans"
	/// </summary>
	public class ConditionPlansRow
	{
		/// <summary>
		/// The accessors address columns by ordinal 0 to 5, so these must stay in step with the
		/// column order of the ConditionPlans view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal ConditionPlansRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The row is not checked against the rowset here. Use Obj for rows of unknown origin.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a ConditionPlansRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_plan.ConditionPlans"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The ConditionPlansRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_plan.ConditionPlans"
		/// </returns>
		public static ConditionPlansRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_plan", "ConditionPlans"))
				? new ConditionPlansRow(aC1DataRow) : null;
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
			get {return "ConditionPlans";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanKey
		/// </summary>
		public int ConditionPlanKey
		{
			// Read IsConditionPlanKeyNull first. The unboxing cast requires an int value.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsConditionPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionPlanKey
		{
			get {return "ConditionPlanKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanName
		/// </summary>
		public string ConditionPlanName
		{
			// For a null column, check IsConditionPlanNameNull rather than relying on this cast.
			get {return (string)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsConditionPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanName
		{
			get {return "ConditionPlanName";}
		}
		
		/// <summary>
		/// Methods and such for handling the column Notes
		/// </summary>
		public string Notes
		{
			// Notes may be null in the data, so test IsNotesNull before reading.
			get {return (string)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameNotes
		{
			get {return "Notes";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ActiveFlag
		/// </summary>
		public bool ActiveFlag
		{
			// The unboxing cast requires the stored value to be a bool. Check IsActiveFlagNull
			// first.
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
		/// Methods and such for handling the column UOMClassKey
		/// </summary>
		public int UOMClassKey
		{
			// The stored value must be boxed as an int. Check IsUOMClassKeyNull before reading.
			get {return (int)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameUOMClassKey
		{
			get {return "UOMClassKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column WeekFrequencyKey
		/// </summary>
		public int WeekFrequencyKey
		{
			// The stored value must be boxed as an int. Check IsWeekFrequencyKeyNull before
			// reading.
			get {return (int)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsWeekFrequencyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetWeekFrequencyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameWeekFrequencyKey
		{
			get {return "WeekFrequencyKey";}
		}
		
		/// <summary>
		/// Returns the child rows of ConditionPlanDaysRow.ConditionPlans - ConditionPlanDays
		/// </summary>
		public ConditionPlanDaysRow[] GetConditionPlanDaysRows()
		{
			// The relation name must match the dataset schema exactly, including the spaces around
			// the dash. It must also match RelationNameConditionPlans___ConditionPlanDays.
			C1.Data.C1DataRow[] cc1DataRows		= _c1DataRow.GetChildRows("ConditionPlans - ConditionPlanDays");
			int iCount							= cc1DataRows.Length;
			// Length is never negative, so the uint cast keeps the size unchanged. When there are
			// no children, the result is an empty array, not null.
			ConditionPlanDaysRow[] ret			= new ConditionPlanDaysRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new ConditionPlanDaysRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlans___ConditionPlanDays
		{
			get {return "ConditionPlans - ConditionPlanDays";}
		}
		
		/// <summary>
		/// Returns the child rows of CondPlan_FitTestsRow.ConditionPlans - CondPlan_FitTests
		/// </summary>
		public CondPlan_FitTestsRow[] GetCondPlan_FitTestsRows()
		{
			// The relation name literal must stay identical to
			// RelationNameConditionPlans___CondPlan_FitTests.
			C1.Data.C1DataRow[] cc1DataRows		= _c1DataRow.GetChildRows("ConditionPlans - CondPlan_FitTests");
			int iCount							= cc1DataRows.Length;
			CondPlan_FitTestsRow[] ret			= new CondPlan_FitTestsRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new CondPlan_FitTestsRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlans___CondPlan_FitTests
		{
			get {return "ConditionPlans - CondPlan_FitTests";}
		}
		
		/// <summary>
		/// Returns the child rows of CondPlan_PatternRow.ConditionPlans - CondPlan_Pattern
		/// </summary>
		public CondPlan_PatternRow[] GetCondPlan_PatternRows()
		{
			// The relation name literal must stay identical to
			// RelationNameConditionPlans___CondPlan_Pattern. With no children, this returns an
			// empty array.
			C1.Data.C1DataRow[] cc1DataRows		= _c1DataRow.GetChildRows("ConditionPlans - CondPlan_Pattern");
			int iCount							= cc1DataRows.Length;
			CondPlan_PatternRow[] ret			= new CondPlan_PatternRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new CondPlan_PatternRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlans___CondPlan_Pattern
		{
			get {return "ConditionPlans - CondPlan_Pattern";}
		}
		
		/// <summary>
		/// Returns the child rows of AthleteConditionPlansRow.ConditionPlans - AthleteConditionPlans
		/// </summary>
		public AthleteConditionPlansRow[] GetAthleteConditionPlansRows()
		{
			// The relation name literal must stay identical to
			// RelationNameConditionPlans___AthleteConditionPlans.
			C1.Data.C1DataRow[] cc1DataRows		= _c1DataRow.GetChildRows("ConditionPlans - AthleteConditionPlans");
			int iCount							= cc1DataRows.Length;
			AthleteConditionPlansRow[] ret		= new AthleteConditionPlansRow[(uint)iCount];
			for(int i = 0; i < iCount; ++i)
				ret[i] = new AthleteConditionPlansRow(cc1DataRows[i]);
			return ret;
		}
		
		public static string RelationNameConditionPlans___AthleteConditionPlans
		{
			get {return "ConditionPlans - AthleteConditionPlans";}
		}
		
		/// <summary>
		/// Returns the parent rows of CondPlan_UOMclassRow.CondPlan_UOMclass - ConditionPlans
		/// </summary>
		public CondPlan_UOMclassRow GetCondPlan_UOMclassRow()
		{
			// Here the plan is the child side of the relation, so the parent name comes first in
			// the relation string.
			C1.Data.C1DataRow c1ParentDataRow = _c1DataRow.GetParentRow("CondPlan_UOMclass - ConditionPlans");
			// Returns null when the plan has no parent row through this relation.
			return (c1ParentDataRow == null) ? null : new CondPlan_UOMclassRow(c1ParentDataRow);
		}
	}
}
