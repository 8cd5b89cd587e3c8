namespace garrelor.DataObjects.ds_cond_tests
{
	/// <summary>
	/// This is a row in the view "FitTestCondition"
	/// </summary>
	public class FitTestConditionRow
	{
		/// <summary>
		/// Columns are addressed by ordinal 0 to 6 in the order of the FitTestCondition view.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Constructor that takes a C1.Data.C1DataRow
		/// </summary>
		/// <param name="aC1DataRow">The C1.Data.C1DataRow to wrap</param>

		internal FitTestConditionRow (C1.Data.C1DataRow aC1DataRow)
		{
			// The rowset is not checked here. Obj performs that check.
			_c1DataRow = aC1DataRow;
		}
		
		/// <summary>
		/// Casts a  C1.Data.C1DataRow to a FitTestConditionRow or returns null if
		/// aC1DataRow.RowsetName != "ds_cond_tests.FitTestCondition"
		/// </summary>
		/// <param name="aC1DataRow">C1DataRow to wrap</param>
		/// <returns>
		/// The FitTestConditionRow for aC1DataRow or null if aC1DataRow.RowsetName !=
		/// "ds_cond_tests.FitTestCondition"
		/// </returns>
		public static FitTestConditionRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			// Returns null for a null row or a row from another rowset.
			return (aC1DataRow != null && aC1DataRow.CheckFullRowsetName("ds_cond_tests", "FitTestCondition"))
				? new FitTestConditionRow(aC1DataRow) : null;
		}
		
		/// <summary>
		/// Returns the C1.Data.C1DataRow that we are wrapping.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		
		/// <summary>
		/// The name of the view that we are mapping in the dataset ds_cond_tests
		/// </summary>
		public static string TableViewName
		{
			get {return "FitTestCondition";}
		}
		
		/// <summary>
		/// Methods and such for handling the column FitTestConditionKey
		/// </summary>
		public int FitTestConditionKey
		{
			// Check IsFitTestConditionKeyNull first. The stored value must be boxed as an int.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsFitTestConditionKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetFitTestConditionKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameFitTestConditionKey
		{
			get {return "FitTestConditionKey";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ActiveFlag
		/// </summary>
		public bool ActiveFlag
		{
			// The stored value must be boxed as a bool. Check IsActiveFlagNull first.
			get {return (bool)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameActiveFlag
		{
			get {return "ActiveFlag";}
		}
		
		/// <summary>
		/// Methods and such for handling the column ConditionKey
		/// </summary>
		public int ConditionKey
		{
			// The stored value must be boxed as an int. Check IsConditionKeyNull first.
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsConditionKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetConditionKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameConditionKey
		{
			get {return "ConditionKey";}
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
		/// Methods and such for handling the column MinRangeValue
		/// </summary>
		public float MinRangeValue
		{
			// Unboxing requires the stored value to be exactly a float. A value boxed as a double
			// or a decimal throws InvalidCastException.
			get {return (float)_c1DataRow.GetFieldValueNotNull(4);}
			// Assigning a float boxes it as a float, which keeps the getter's cast valid.
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsMinRangeValueNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetMinRangeValueNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameMinRangeValue
		{
			get {return "MinRangeValue";}
		}
		
		/// <summary>
		/// Methods and such for handling the column MaxRangeValue
		/// </summary>
		public float MaxRangeValue
		{
			// Like MinRangeValue, the stored value must be boxed as a float. This wrapper does not
			// check that it is at least MinRangeValue.
			get {return (float)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsMaxRangeValueNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetMaxRangeValueNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameMaxRangeValue
		{
			get {return "MaxRangeValue";}
		}
		
		/// <summary>
		/// Methods and such for handling the column FitTestAgeKey
		/// </summary>
		public int FitTestAgeKey
		{
			// This key refers to the parent age row through the relation used by GetFitTestAgeRow.
			get {return (int)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsFitTestAgeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetFitTestAgeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameFitTestAgeKey
		{
			get {return "FitTestAgeKey";}
		}
		
		/// <summary>
		/// Returns the parent rows of FitTestAgeRow.FitTestAge - FitTestCondition
		/// </summary>
		public FitTestAgeRow GetFitTestAgeRow()
		{
			// The relation name must match the dataset schema exactly, including the spaces around
			// the dash.
			C1.Data.C1DataRow c1ParentDataRow = _c1DataRow.GetParentRow("FitTestAge - FitTestCondition");
			// Returns null when the condition has no parent age row.
			return (c1ParentDataRow == null) ? null : new FitTestAgeRow(c1ParentDataRow);
		}
	}
}
