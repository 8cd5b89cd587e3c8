/*
 * Typed wrapper for a StudResults_Results row of ds_supplement_result, with a result key and a
 * description in columns 0 and 1. It has no relation lookups, so a wrapper is obtained only
 * through Obj or the internal constructor.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class StudResults_ResultsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal StudResults_ResultsRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static StudResults_ResultsRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "StudResults_Results"))
			{
				return null;
			}
			return new StudResults_ResultsRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResults_Results";  }
		}
		public int ResultKey
		{
			// TestGroupSupplResultsRow has a same-named key in its column 5, but no relation
			// method shown here connects the two rows; any matching is left to callers.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameResultKey { get { return "ResultKey"; } }

		public string ResultDesc
		{
			// The description is read through a reference cast; check IsResultDescNull to detect
			// an empty column.
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsResultDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetResultDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameResultDesc { get { return "ResultDesc"; } }
	}
}
