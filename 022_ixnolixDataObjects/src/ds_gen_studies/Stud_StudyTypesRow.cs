/*
 * Exposes one row of the Stud_StudyTypes view under ds_gen_studies through typed accessors:
 * StudyTypeKey at column 0 and StudyTypeDesc at column 1. Each comes with a null test, a null
 * setter and a name constant. Obj validates the row's rowset before wrapping it.
 */
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class Stud_StudyTypesRow
    {
        private C1DataRow _c1DataRow;
        internal Stud_StudyTypesRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Null input, or a row from a different rowset, returns null.
		/// </summary>
		public static Stud_StudyTypesRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new Stud_StudyTypesRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "Stud_StudyTypes"; } }

        /// <summary>
        /// Index 0 is repeated in the getter, the setter, IsStudyTypeKeyNull and
        /// SetStudyTypeKeyNull, so a change in column order must update all four together.
        /// </summary>
        public int StudyTypeKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsStudyTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetStudyTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameStudyTypeKey { get { return "StudyTypeKey"; } }

        public string StudyTypeDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsStudyTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetStudyTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameStudyTypeDesc { get { return "StudyTypeDesc"; } }
    }
}
