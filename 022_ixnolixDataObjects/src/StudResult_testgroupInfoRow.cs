/*
 * Wraps one StudResult_testgroupInfo row with three columns read by ordinal. It links upward to
 * its study-info parent and downward to supplement-claim and supplement-result child rows. Obj
 * validates the rowset name, and the navigation methods pass relation name strings to the
 * underlying C1DataRow and wrap each returned row. This class shares its column layout with
 * StudResult_testgroupRow but is tied to different relations.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_testgroupInfoRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_testgroupInfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Checks the full rowset name against StudResult_testgroupInfo, so a StudResult_testgroup
        /// row with the same column layout is rejected.
        /// </summary>
        public static StudResult_testgroupInfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_testgroupInfo") ? null : new StudResult_testgroupInfoRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_testgroupInfo"; }
        }
		
        /// <summary>
        /// StudyTestGroupKey at column 0 is also stored, at column 2, in
        /// StudResults_SupplClaimsRow; nothing here keeps the two values in step.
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
        /// Goes up through the study-info to test-group-info relation and returns null when no
        /// parent is found.
        /// </summary>
        public StudResult_studyInfoRow GetStudResult_studyInfoRow()
        {
            var r = _c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_testgroupInfo");
            return r == null ? null : new StudResult_studyInfoRow(r);
        }
        
        /// <summary>
        /// Returns the supplement-claim children as a new array whose length equals the number of
        /// related rows, possibly zero.
        /// </summary>
        public StudResults_SupplClaimsRow[] GetStudResults_SupplClaimsRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_testgroupInfo - StudResults_SupplClaims");
            int len = rows.Length;
            var ret = new StudResults_SupplClaimsRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudResults_SupplClaimsRow(rows[i]);
            }
            return ret;
        }
        
        public static string RelationNameStudResult_testgroupInfo___StudResults_SupplClaims
        {
            get { return "StudResult_testgroupInfo - StudResults_SupplClaims"; }
        }
        
        /// <summary>
        /// The relation named here is distinct from the one StudResult_SupplResultInfoRow uses to
        /// reach a TestGroupSupplResults parent.
        /// </summary>
        public TestGroupSupplResultsRow[] GetTestGroupSupplResultsRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_testgroupInfo - TestGroupSupplResults");
            int len = rows.Length;
            var ret = new TestGroupSupplResultsRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new TestGroupSupplResultsRow(rows[i]);
            }
            return ret;
        }
        
        public static string RelationNameStudResult_testgroupInfo___TestGroupSupplResults
        {
            get { return "StudResult_testgroupInfo - TestGroupSupplResults"; }
        }
    }
}
