namespace garrelor.DataObjects.ds_cond_plan
{
	/// <summary>
	/// This is a row in the view "CondPlan_Timing"
	/// </summary>
	public class CondPlan_TimingRow
	{
		/// <summary>
		/// Columns are addressed by ordinal 0 and 1 in the order of the CondPlan_Timing view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal CondPlan_TimingRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The rowset is not checked here. Use Obj for rows of unknown origin.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a CondPlan_TimingRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_plan.CondPlan_Timing"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The CondPlan_TimingRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_plan.CondPlan_Timing"
		/// </returns>
		public static CondPlan_TimingRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_plan", "CondPlan_Timing"))
				? new CondPlan_TimingRow(aC1DataRow) : null;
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
			get {return "CondPlan_Timing";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionTimingKey
		/// </summary>
		public int ConditionTimingKey
		{
			// Check IsConditionTimingKeyNull first. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsConditionTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionTimingKey
		{
			get {return "ConditionTimingKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionTimingDesc
		/// </summary>
		public string ConditionTimingDesc
		{
			// Check IsConditionTimingDescNull first, because a null description has no string
			// value to cast.
			get {return (string)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsConditionTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionTimingDesc
		{
			get {return "ConditionTimingDesc";}
		}
	}
}
