/*
 * Wraps one StudResult_studyInfo row, the top of the hierarchy among these classes. Five columns
 * are exposed by ordinal, and three methods fetch child rows through named relations to
 * question-info, test-group and test-group-info rows. Each of those child classes has a parent
 * accessor that uses the same relation string to come back here. The wrapper keeps only a
 * reference to the underlying row, so reads and writes go straight to it.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_studyInfoRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_studyInfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Null input and rows from another rowset both give null, so a caller cannot tell the two
        /// apart from the result.
        /// </summary>
        public static StudResult_studyInfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_studyInfo") ? null : new StudResult_studyInfoRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_studyInfo"; }
        }
		
        /// <summary>
        /// Setting a property writes through to the wrapped row at once; this class holds no
        /// separate copy.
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
		
        public string StudyTypeDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        
        public bool IsStudyTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetStudyTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
		
        public static string FieldNameStudyTypeDesc
        {
            get { return "StudyTypeDesc"; }
        }
		
        /// <summary>
        /// The start date is unboxed from column 3 with a DateTime cast, which throws if the column
        /// holds any other type.
        /// </summary>
        public System.DateTime StudyStartDate
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        
        public bool IsStudyStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetStudyStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
		
        public static string FieldNameStudyStartDate
        {
            get { return "StudyStartDate"; }
        }
		
        /// <summary>
        /// Start and end dates are independent columns; nothing here enforces that the end date
        /// falls on or after the start date.
        /// </summary>
        public System.DateTime StudyEndDate
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }
        
        public bool IsStudyEndDateNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetStudyEndDateNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
		
        public static string FieldNameStudyEndDate
        {
            get { return "StudyEndDate"; }
        }
		
        /// <summary>
        /// Each call builds a fresh array and fresh wrappers. With three related question-info
        /// rows, the loop runs for i = 0, 1, 2 and returns three wrappers in the relation's order.
        /// </summary>
        public StudResult_questioninfoRow[] GetStudResult_questioninfoRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_studyInfo - StudResult_questioninfo");
            int len = rows.Length;
            var ret = new StudResult_questioninfoRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudResult_questioninfoRow(rows[i]);
            }
            return ret;
        }
        
        /// <summary>
        /// This literal must stay identical to the ones in GetStudResult_questioninfoRows and
        /// StudResult_questioninfoRow.GetStudResult_studyInfoRow for navigation to work in both
        /// directions.
        /// </summary>
        public static string RelationNameStudResult_studyInfo___StudResult_questioninfo
        {
            get { return "StudResult_studyInfo - StudResult_questioninfo"; }
        }
        
        /// <summary>
        /// Test-group and test-group-info rows are reached through two distinct relations, each
        /// with its own name string.
        /// </summary>
        public StudResult_testgroupRow[] GetStudResult_testgroupRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_studyInfo - StudResult_testgroup");
            int len = rows.Length;
            var ret = new StudResult_testgroupRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudResult_testgroupRow(rows[i]);
            }
            return ret;
        }
        
        public static string RelationNameStudResult_studyInfo___StudResult_testgroup
        {
            get { return "StudResult_studyInfo - StudResult_testgroup"; }
        }
        
        /// <summary>
        /// Same pattern as the other child lookups; an empty relation result yields an empty array
        /// rather than null.
        /// </summary>
        public StudResult_testgroupInfoRow[] GetStudResult_testgroupInfoRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_studyInfo - StudResult_testgroupInfo");
            int len = rows.Length;
            var ret = new StudResult_testgroupInfoRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudResult_testgroupInfoRow(rows[i]);
            }
            return ret;
        }
        
        public static string RelationNameStudResult_studyInfo___StudResult_testgroupInfo
        {
            get { return "StudResult_studyInfo - StudResult_testgroupInfo"; }
        }
    }
}
