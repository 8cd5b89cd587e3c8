/*
 * Typed wrapper for a StudResult_testgroupInfo row: a study key, a group name and a test-group key
 * in columns 0 to 2. It sits between a study row and the supplement data. The parent lookup
 * returns a StudResult_studyInfoRow, and two child lookups wrap TestGroupSupplResults and
 * StudResults_SupplClaims rows, whose own parent lookups use the same relation names to come back
 * here. Obj guards the rowset name; all other access goes through the stored row.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class StudResult_testgroupInfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal StudResult_testgroupInfoRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static StudResult_testgroupInfoRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "StudResult_testgroupInfo"))
			{
				return null;
			}
			return new StudResult_testgroupInfoRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResult_testgroupInfo";  }
		}
		public int StudyKey
		{
			// Columns 0 and 2 both hold Int32 keys, so swapping their ordinals would read the
			// wrong key without any cast error.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public string TestGroupName
		{
			// A string cast, so a stored value of another type throws InvalidCastException here
			// rather than being converted.
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsTestGroupNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTestGroupNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameTestGroupName { get { return "TestGroupName"; } }

		public int StudyTestGroupKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);		}
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; } }

		public StudResult_studyInfoRow GetStudResult_studyInfoRow()
		{
			// Returns null when GetParentRow finds no study row for this relation.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_testgroupInfo");
			if (row == null)
			{
				return null;
			}
			return new StudResult_studyInfoRow(row);
		}
		public TestGroupSupplResultsRow[] GetTestGroupSupplResultsRows()
		{
			// Each child becomes a new TestGroupSupplResultsRow; no children give a zero-length
			// array.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_testgroupInfo - TestGroupSupplResults");
			int len = rows.Length;
			TestGroupSupplResultsRow[] children = new TestGroupSupplResultsRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new TestGroupSupplResultsRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_testgroupInfo___TestGroupSupplResults { get { return "StudResult_testgroupInfo - TestGroupSupplResults"; } }
		public StudResults_SupplClaimsRow[] GetStudResults_SupplClaimsRows()
		{
			// TestGroupSupplResultsRow and StudResults_SupplClaimsRow use the same relation
			// literals in their parent lookups, so navigation stays two-way only while those
			// strings match.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_testgroupInfo - StudResults_SupplClaims");
			int len = rows.Length;
			StudResults_SupplClaimsRow[] children = new StudResults_SupplClaimsRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new StudResults_SupplClaimsRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_testgroupInfo___StudResults_SupplClaims { get { return "StudResult_testgroupInfo - StudResults_SupplClaims"; } }
	}
}
