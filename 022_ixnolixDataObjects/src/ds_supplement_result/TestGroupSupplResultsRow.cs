/*
 * Typed wrapper for one TestGroupSupplResults row in ds_supplement_result: its key, notes, a yes
 * flag, three other Int32 keys and a float correlation factor in columns 0 to 6. Navigation runs
 * up to the owning StudResult_testgroupInfo row and down to two child sets, image rows and
 * StudResult_SupplResultInfo rows; each set is built as new wrappers from a relation-named lookup.
 * The class holds only the row reference, and Obj is the checked way in.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class TestGroupSupplResultsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal TestGroupSupplResultsRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static TestGroupSupplResultsRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "TestGroupSupplResults"))
			{
				return null;
			}
			return new TestGroupSupplResultsRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "TestGroupSupplResults";  }
		}
		public int TestGroupSupplResultKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsTestGroupSupplResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetTestGroupSupplResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameTestGroupSupplResultKey { get { return "TestGroupSupplResultKey"; } }

		public string AnswerNotes
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsAnswerNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetAnswerNotesNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameAnswerNotes { get { return "AnswerNotes"; } }

		public bool YesFlag
		{
			// Unboxes to bool, so the property cannot express an empty column; IsYesFlagNull
			// tracks that third state apart from true and false.
			get { 			return (System.Boolean)_c1DataRow.GetFieldValueNotNull(2);		}
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsYesFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetYesFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameYesFlag { get { return "YesFlag"; } }

		public int SupplementClaimKey
		{
			// Columns 3, 4 and 5 are plain Int32 values; the relation lookups below do not read
			// them, so changing them does not change what those lookups return.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(3);		}
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsSupplementClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetSupplementClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameSupplementClaimKey { get { return "SupplementClaimKey"; } }

		public int StudyTestGroupKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(4);		}
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; } }

		public int ResultKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(5);		}
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		public bool IsResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameResultKey { get { return "ResultKey"; } }

		public float CorrelationFactor
		{
			// Unboxing to Single needs a boxed float exactly; a boxed double throws
			// InvalidCastException even when its value would fit, for example 0.5 stored as a
			// double.
			get { 			return (System.Single)_c1DataRow.GetFieldValueNotNull(6);		}
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		public bool IsCorrelationFactorNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetCorrelationFactorNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameCorrelationFactor { get { return "CorrelationFactor"; } }

		public StudResult_testgroupInfoRow GetStudResult_testgroupInfoRow()
		{
			// Returns null when no test-group parent is found through this relation.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudResult_testgroupInfo - TestGroupSupplResults");
			if (row == null)
			{
				return null;
			}
			return new StudResult_testgroupInfoRow(row);
		}
		public TestGroupSupplResultImagesRow[] GetTestGroupSupplResultImagesRows()
		{
			// Wraps each image child row in order; for example, two image rows give an array of
			// length 2, and none gives a zero-length array.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("TestGroupSupplResults - TestGroupSupplResultImages");
			int len = rows.Length;
			TestGroupSupplResultImagesRow[] children = new TestGroupSupplResultImagesRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new TestGroupSupplResultImagesRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameTestGroupSupplResults___TestGroupSupplResultImages { get { return "TestGroupSupplResults - TestGroupSupplResultImages"; } }
		/// <summary>
		/// The qualified name refers to the same StudResult_SupplResultInfoRow class that the bare
		/// name would inside this namespace.
		/// </summary>
		public DataObjects.ds_supplement_result.StudResult_SupplResultInfoRow[] GetStudResult_SupplResultInfoRows()
		{
			// Its literal must match the one
			// StudResult_SupplResultInfoRow.GetTestGroupSupplResultsRow uses, or navigation in one
			// direction stops working.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("TestGroupSupplResults - StudResult_SupplResultInfo");
			int len = rows.Length;
			DataObjects.ds_supplement_result.StudResult_SupplResultInfoRow[] children = new DataObjects.ds_supplement_result.StudResult_SupplResultInfoRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new DataObjects.ds_supplement_result.StudResult_SupplResultInfoRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameTestGroupSupplResults___StudResult_SupplResultInfo { get { return "TestGroupSupplResults - StudResult_SupplResultInfo"; } }
	}
}
