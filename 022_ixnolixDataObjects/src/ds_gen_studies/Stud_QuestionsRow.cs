/*
 * Maps one row of the Stud_Questions table view to a typed object, with QuestionKey at column 0
 * and QuestionDesc at column 1. Each column has a null check, a null setter and a field name
 * constant. Every access goes by index rather than by name, so these positions must stay in step
 * with the view's field order.
 */
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class Stud_QuestionsRow
    {
        private C1DataRow _c1DataRow;
        internal Stud_QuestionsRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Hands back null for a null row or a row outside ds_gen_studies/Stud_Questions, so its
		/// result needs a null check.
		/// </summary>
		public static Stud_QuestionsRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new Stud_QuestionsRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "Stud_Questions"; } }

        public int QuestionKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsQuestionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetQuestionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameQuestionKey { get { return "QuestionKey"; } }

        public string QuestionDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsQuestionDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetQuestionDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameQuestionDesc { get { return "QuestionDesc"; } }
    }
}
