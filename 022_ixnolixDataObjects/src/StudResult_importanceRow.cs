/*
 * Gives typed access to one row of the StudResult_importance rowset: an integer key at column 0
 * and a description string at column 1. Obj checks the rowset name before wrapping. The Is…Null
 * and Set…Null pairs test and clear each column without going through the typed getter.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_importanceRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_importanceRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Example: a row from StudResult_importance yields a wrapper, while a row from any other
        /// rowset or a null row yields null.
        /// </summary>
        public static StudResult_importanceRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_importance") ? null : new StudResult_importanceRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_importance"; }
        }
		
        /// <summary>
        /// Ordinal 0 ties this property to the first column; the unboxing cast to Int32 throws if
        /// that column holds another type.
        /// </summary>
        public int ImportanceKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        
        public bool IsImportanceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetImportanceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
		
        public static string FieldNameImportanceKey
        {
            get { return "ImportanceKey"; }
        }
		
        public string ImportanceDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        
        public bool IsImportanceDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetImportanceDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
		
        public static string FieldNameImportanceDesc
        {
            get { return "ImportanceDesc"; }
        }
    }
}
