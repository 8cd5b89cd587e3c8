namespace garrelor.DataObjects.ds_cond_plan
{
	/// <summary>
	/// This is a row in the view "ConditionPlanTests"
	/// </summary>
	public class ConditionPlanTestsRow
	{
		/// <summary>
		/// Columns are addressed by ordinal 0 to 6 in the order of the ConditionPlanTests view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal ConditionPlanTestsRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The rowset is not checked here. Obj performs that check.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a ConditionPlanTestsRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_plan.ConditionPlanTests"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The ConditionPlanTestsRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_plan.ConditionPlanTests"
		/// </returns>
		public static ConditionPlanTestsRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_plan", "ConditionPlanTests"))
				? new ConditionPlanTestsRow(aC1DataRow) : null;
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
			get {return "ConditionPlanTests";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanTestKey
		/// </summary>
		public int ConditionPlanTestKey
		{
			// Check IsConditionPlanTestKeyNull first. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsConditionPlanTestKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionPlanTestKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionPlanTestKey
		{
			get {return "ConditionPlanTestKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionPlanTimingKey
		/// </summary>
		public int ConditionPlanTimingKey
		{
			// This is the key of the owning timing row. Check IsConditionPlanTimingKeyNull before
			// reading.
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsConditionPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanTimingKey
		{
			get {return "ConditionPlanTimingKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ActiveFlag
		/// </summary>
		public bool ActiveFlag
		{
			// The stored value must be boxed as a bool. Check IsActiveFlagNull first.
			get {return (bool)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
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
			get {return (string)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameNotes
		{
			get {return "Notes";}
		}
		
		/// <summary>
		/// Methods and such for handling the column SeqNbr
		/// </summary>
		public int SeqNbr
		{
			// The stored value must be boxed as an int. Check IsSeqNbrNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsSeqNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetSeqNbrNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameSeqNbr
		{
			get {return "SeqNbr";}
		}
		
		/// <summary>
		/// Methods and such for handling the column FitTestKey
		/// </summary>
		public int FitTestKey
		{
			// The stored value must be boxed as an int. Check IsFitTestKeyNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsFitTestKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetFitTestKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameFitTestKey
		{
			get {return "FitTestKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column Rest
		/// </summary>
		public int Rest
		{
			// The stored value must be boxed as an int. Check IsRestNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsRestNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetRestNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameRest
		{
			get {return "Rest";}
		}
		
		/// <summary>
		/// Returns the parent rows of ConditionPlanTimingRow.ConditionPlanTiming - ConditionPlanTests
		/// </summary>
		public ConditionPlanTimingRow GetConditionPlanTimingRow()
		{
			// This must use the same relation name as
			// ConditionPlanTimingRow.GetConditionPlanTestsRows.
			C1.Data.C1DataRow c1ParentDataRow = _c1DataRow.GetParentRow("ConditionPlanTiming - ConditionPlanTests");
			// Returns null when no parent timing row exists.
			return (c1ParentDataRow == null) ? null : new ConditionPlanTimingRow(c1ParentDataRow);
		}
	}
}
