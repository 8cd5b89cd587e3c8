/*
 * Wraps one untyped row from the TestGrp_Types rowset in typed properties. The key is read and
 * written at column position 0 and the description at position 1. Each column also has a null
 * test, a null setter and a field name constant for name-based lookups.
 */
using C1.Data;

namespace ixnolix.DataObjects
{
    public class TestGrp_TypesRow
    {
        private C1DataRow _c1DataRow;
        internal TestGrp_TypesRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Returns null for a null row and for a row whose rowset name does not match TableName. A
		/// wrapper is therefore only built over a row whose columns sit in the positions the
		/// properties below assume.
		/// </summary>
		public static TestGrp_TypesRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("", TableName))
                return null;
            return new TestGrp_TypesRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "TestGrp_Types"; } }

        public int TestGroupTypeKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsTestGroupTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetTestGroupTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameTestGroupTypeKey { get { return "TestGroupTypeKey"; } }

        public string TestGroupTypeDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsTestGroupTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetTestGroupTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameTestGroupTypeDesc { get { return "TestGroupTypeDesc"; } }
    }
}
