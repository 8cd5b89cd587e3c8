/*
 * Wraps one StudResults_Results row as a typed pair: an integer key at column 0 and a description
 * string at column 1. It has no relation lookups. Obj validates the rowset name, and Row exposes
 * the underlying C1DataRow for callers that need it directly.
 */
namespace ixnolix.DataObjects
{
    public class StudResults_ResultsRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResults_ResultsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns a wrapper only for a non-null row from StudResults_Results; otherwise it returns
        /// null.
        /// </summary>
        public static StudResults_ResultsRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResults_Results") ? null : new StudResults_ResultsRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResults_Results"; }
        }
		
        public int ResultKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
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
		
        public static string FieldNameResultKey
        {
            get { return "ResultKey"; }
        }
		
        /// <summary>
        /// The String cast throws if column 1 holds a non-string object.
        /// </summary>
        public string ResultDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(1); }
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
		
        public static string FieldNameResultDesc
        {
            get { return "ResultDesc"; }
        }
    }
}
