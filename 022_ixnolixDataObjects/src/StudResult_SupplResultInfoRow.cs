/*
 * Wraps a single C1DataRow from the StudResult_SupplResultInfo rowset and exposes its two columns
 * as typed properties. Each column also has a null test, a null setter and a column-name constant.
 * Obj is the public way in and checks the rowset name before wrapping. GetTestGroupSupplResultsRow
 * follows a named relation up to the parent row.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_SupplResultInfoRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_SupplResultInfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns null both for a null row and for a row whose full rowset name does not match, so
        /// callers must test the result; the internal constructor skips this check.
        /// </summary>
        public static StudResult_SupplResultInfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_SupplResultInfo") ? null : new StudResult_SupplResultInfoRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_SupplResultInfo"; }
        }
		
        /// <summary>
        /// Columns are read by ordinal, so 0 and 1 must match the rowset's column order; the cast
        /// throws if the stored value is not of that type.
        /// </summary>
        public int TestGroupSupplResultKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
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
		
        public static string FieldNameTestGroupSupplResultKey
        {
            get { return "TestGroupSupplResultKey"; }
        }
		
        public string Result_Info
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(1); }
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
        /// The constant holds "Result Info" with a space, unlike the property name; the accessors
        /// go by ordinal and do not read it.
        /// </summary>
        public static string FieldNameResult_Info
        {
            get { return "Result Info"; }
        }
		
        public TestGroupSupplResultsRow GetTestGroupSupplResultsRow()
        {
            var r = _c1DataRow.GetParentRow("TestGroupSupplResults - StudResult_SupplResultInfo");
            return r == null ? null : new TestGroupSupplResultsRow(r);
        }
    }
}
