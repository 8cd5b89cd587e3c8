namespace garrelor.DataObjects
{	
	// CondTest_FitnessType_InfoRow wraps a C1DataRow and provides easy data access to its field values
	public class CondTest_FitnessType_InfoRow
	{
		/// <summary>
		/// Must be a row of CondTest_FitnessType_Info; fields are read by position 0 to 2.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondTest_FitnessType_InfoRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondTest_FitnessType_InfoRow object, but returns null if inapropriate
		public static CondTest_FitnessType_InfoRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondTest_FitnessType_Info") ? new CondTest_FitnessType_InfoRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondTest_FitnessType_Info"; } }

		// get/set value in respective C1DataField
		public int FitnessTypeKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check before reading FitnessTypeKey, since the getter casts to int.
		/// </summary>
		public bool IsFitnessTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetFitnessTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameFitnessTypeKey { get { return "FitnessTypeKey"; } }

		// get/set value in respective C1DataField
		public string FitnessTypeDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		public bool IsFitnessTypeDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetFitnessTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameFitnessTypeDesc { get { return "FitnessTypeDesc"; } }

		// get/set value in respective C1DataField
		public string Notes { get { return (string) _c1DataRow.GetFieldValueNotNull(2); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>
		/// Test before reading Notes; the getter casts to string.
		/// </summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameNotes { get { return "Notes"; } }

		/// <summary>
		/// Follows "CondTest_FitnessType_Info - FitTests"; with no children it returns an empty
		/// array, not null.
		/// </summary>
		public FitTestsRow[] GetFitTestsRows()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow[] ar = _c1DataRow.GetChildRows("CondTest_FitnessType_Info - FitTests");
			int nrChildren = ar.Length;
			// The result has the same length and order as the raw child rows.
			FitTestsRow[] typedRows = new FitTestsRow[(uint) nrChildren];
			for (int childI=0; childI<nrChildren; ++childI)
				typedRows[childI] = new FitTestsRow(ar[childI]);
			return typedRows;
		}
		public static string RelationNameCondTest_FitnessType_Info___FitTests { get { return "CondTest_FitnessType_Info - FitTests"; } }
	}
}
