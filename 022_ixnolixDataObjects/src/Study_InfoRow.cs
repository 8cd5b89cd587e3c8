/*
 * Wraps one Study_Info row with four columns read by ordinal: key, name, start date and end date.
 * It resembles StudResult_studyInfoRow but has no StudyTypeDesc column. As a result, the dates sit
 * at ordinals 2 and 3 instead of 3 and 4, and the class declares no relation lookups.
 */
namespace ixnolix.DataObjects
{
    public class Study_InfoRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal Study_InfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// The rowset name check matters here because a StudResult_studyInfo row would otherwise be
        /// read with shifted ordinals; for example, column 2 would be its type description, not a
        /// date.
        /// </summary>
        public static Study_InfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "Study_Info") ? null : new Study_InfoRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "Study_Info"; }
        }
		
        /// <summary>
        /// Reads and writes go straight to the wrapped C1DataRow; there is no cached copy.
        /// </summary>
        public int StudyKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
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
		
        public static string FieldNameStudyKey
        {
            get { return "StudyKey"; }
        }
		
        public string StudyName
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        
        public bool IsStudyNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetStudyNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
		
        public static string FieldNameStudyName
        {
            get { return "StudyName"; }
        }
		
        /// <summary>
        /// A DateTime cast unboxes column 2 and throws if the stored object is not a DateTime.
        /// </summary>
        public System.DateTime StudyStartDate
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        
        public bool IsStudyStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetStudyStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
		
        public static string FieldNameStudyStartDate
        {
            get { return "StudyStartDate"; }
        }
		
        /// <summary>
        /// The end date is independent of the start date; nothing here checks their order.
        /// </summary>
        public System.DateTime StudyEndDate
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        
        public bool IsStudyEndDateNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetStudyEndDateNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
		
        public static string FieldNameStudyEndDate
        {
            get { return "StudyEndDate"; }
        }
    }
}
