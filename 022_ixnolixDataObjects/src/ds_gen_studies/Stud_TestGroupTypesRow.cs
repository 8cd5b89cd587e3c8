/*
 * Wraps one row of the Stud_TestGroupTypes view under ds_gen_studies, with TestGroupTypeKey at
 * column 0 and TestGroupTypeDesc at column 1. It has the same two columns as TestGrp_TypesRow, but
 * Obj here accepts only rows of this scoped view. Through Obj, a row of either rowset therefore
 * cannot be wrapped as the other type.
 */
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class Stud_TestGroupTypesRow
    {
        private C1DataRow _c1DataRow;
        internal Stud_TestGroupTypesRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Returns null when the row is null or its full rowset name is not ds_gen_studies with
		/// Stud_TestGroupTypes.
		/// </summary>
		public static Stud_TestGroupTypesRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new Stud_TestGroupTypesRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "Stud_TestGroupTypes"; } }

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
