/*
 * Wraps one StudResult_testgroup row, exposing a test-group key, a study key and a name by column
 * ordinal, each with a null test and a null setter. It has no child lookups; its only navigation
 * is up to the study-info row through the study-info to test-group relation.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_testgroupRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_testgroupRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// A row from StudResult_testgroupInfo has the same columns but fails this name check and
        /// yields null.
        /// </summary>
        public static StudResult_testgroupRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_testgroup") ? null : new StudResult_testgroupRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_testgroup"; }
        }
		
        /// <summary>
        /// The typed getter relies on the cast matching the stored type; IsStudyTestGroupKeyNull
        /// tests the column without that cast.
        /// </summary>
        public int StudyTestGroupKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        
        public bool IsStudyTestGroupKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetStudyTestGroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
		
        public static string FieldNameStudyTestGroupKey
        {
            get { return "StudyTestGroupKey"; }
        }
		
        public int StudyKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        
        public bool IsStudyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
		
        public static string FieldNameStudyKey
        {
            get { return "StudyKey"; }
        }
		
        public string TestGroupName
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        
        public bool IsTestGroupNameNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetTestGroupNameNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
		
        public static string FieldNameTestGroupName
        {
            get { return "TestGroupName"; }
        }
		
        /// <summary>
        /// This uses a different relation string from
        /// StudResult_testgroupInfoRow.GetStudResult_studyInfoRow, though both lead to a study-info
        /// row.
        /// </summary>
        public StudResult_studyInfoRow GetStudResult_studyInfoRow()
        {
            var r = _c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_testgroup");
            return r == null ? null : new StudResult_studyInfoRow(r);
        }
    }
}
