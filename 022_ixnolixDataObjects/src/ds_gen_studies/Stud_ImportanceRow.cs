/*
 * Wraps one row of the Stud_Importance table view under ds_gen_studies as typed properties: the
 * importance key at column 0 and its description at column 1. Each has a null test, a null setter
 * and a name constant. Obj is the checked way in, matching the row against both ds_gen_studies and
 * TableViewName.
 */
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class Stud_ImportanceRow
    {
        private C1DataRow _c1DataRow;
        internal Stud_ImportanceRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// A null row, or a row from any other rowset, yields null rather than a wrapper.
		/// </summary>
		public static Stud_ImportanceRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new Stud_ImportanceRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "Stud_Importance"; } }

        public int ImportanceKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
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
        public static string FieldNameImportanceKey { get { return "ImportanceKey"; } }

        public string ImportanceDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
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
        public static string FieldNameImportanceDesc { get { return "ImportanceDesc"; } }
    }
}
