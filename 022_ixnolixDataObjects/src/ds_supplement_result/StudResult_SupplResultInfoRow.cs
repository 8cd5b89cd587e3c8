/*
 * Typed wrapper for a StudResult_SupplResultInfo row of ds_supplement_result: an Int32 key in
 * column 0 and a text column in column 1. It can look up its parent TestGroupSupplResults row, and
 * TestGroupSupplResultsRow.GetStudResult_SupplResultInfoRows walks the same relation in the other
 * direction.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class StudResult_SupplResultInfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal StudResult_SupplResultInfoRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static StudResult_SupplResultInfoRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "StudResult_SupplResultInfo"))
			{
				return null;
			}
			return new StudResult_SupplResultInfoRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResult_SupplResultInfo";  }
		}
		public int TestGroupSupplResultKey
		{
			// Column 0 holds the same-named key that TestGroupSupplResultsRow carries, but the
			// parent lookup below goes by relation and does not read this value.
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

		public string Result_Info
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsResult_InfoNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetResult_InfoNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// The column name "Result Info" contains a space where the property name has an
		/// underscore; use this string, not the property name, when addressing the column by name.
		/// </summary>
		public static string FieldNameResult_Info { get { return "Result Info"; } }

		public TestGroupSupplResultsRow GetTestGroupSupplResultsRow()
		{
			// Returns null when there is no parent row, and otherwise a new wrapper each call.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("TestGroupSupplResults - StudResult_SupplResultInfo");
			if (row == null)
			{
				return null;
			}
			return new TestGroupSupplResultsRow(row);
		}
	}
}
