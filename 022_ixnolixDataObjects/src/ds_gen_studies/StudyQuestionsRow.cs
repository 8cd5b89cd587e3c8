/*
 * Wraps one row of the StudyQuestions view under ds_gen_studies. Columns 0 to 6 hold its own key,
 * QuestionKey, StudyKey, a sequence number, an active flag, answer text and ImportanceKey. Typed
 * accessors, null tests, null setters and name constants follow the same index-bound pattern as
 * the other row types. GetStudiesRow climbs the Studies - StudyQuestions relation to the owning
 * StudiesRow, the reverse of StudiesRow.GetStudyQuestionsRows.
 */
using C1.Data;

namespace ixnolix.DataObjects.ds_gen_studies
{
    public class StudyQuestionsRow
    {
        private C1DataRow _c1DataRow;
        internal StudyQuestionsRow(C1DataRow r) { _c1DataRow = r; }
		/// <summary>
		/// Returns null for a null row or a row from any rowset other than
		/// ds_gen_studies/StudyQuestions.
		/// </summary>
		public static StudyQuestionsRow Obj(C1DataRow r)
        {
            if (r==null || !r.CheckFullRowsetName("ds_gen_studies", TableViewName))
                return null;
            return new StudyQuestionsRow(r);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableViewName { get { return "StudyQuestions"; } }

        public int StudyQuestionKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsStudyQuestionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetStudyQuestionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameStudyQuestionKey { get { return "StudyQuestionKey"; } }

        /// <summary>
        /// Stores only the integer at column 1. Nothing here looks up a matching Stud_QuestionsRow
        /// or checks that the key exists.
        /// </summary>
        public int QuestionKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsQuestionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetQuestionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameQuestionKey { get { return "QuestionKey"; } }

        /// <summary>
        /// Column 2. Setting it changes only the stored value, while GetStudiesRow still resolves
        /// the parent through the named relation rather than through this property.
        /// </summary>
        public int StudyKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsStudyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameStudyKey { get { return "StudyKey"; } }

        public int SeqNo
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsSeqNoNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetSeqNoNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameSeqNo { get { return "SeqNo"; } }

        /// <summary>
        /// Unboxed to bool; a null flag is detected through IsQuestionActiveFlagNull, since the
        /// property cannot return null.
        /// </summary>
        public bool QuestionActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }
        public bool IsQuestionActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetQuestionActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameQuestionActiveFlag { get { return "QuestionActiveFlag"; } }

        /// <summary>
        /// Column 5, cast straight to string.
        /// </summary>
        public string Answer
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }
        public bool IsAnswerNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetAnswerNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameAnswer { get { return "Answer"; } }

        /// <summary>
        /// Column 6. It shares its name with the key at column 0 of Stud_ImportanceRow, but this
        /// class performs no lookup between the two.
        /// </summary>
        public int ImportanceKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }
        public bool IsImportanceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetImportanceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameImportanceKey { get { return "ImportanceKey"; } }

        /// <summary>
        /// Returns null when GetParentRow finds no parent. Otherwise it wraps the parent with the
        /// internal constructor, skipping Obj's rowset check. The relation string must equal
        /// StudiesRow.RelationNameStudies___StudyQuestions so that both directions use one
        /// relation.
        /// </summary>
        public StudiesRow GetStudiesRow()
        {
            C1DataRow cparent = _c1DataRow.GetParentRow("Studies - StudyQuestions");
            return cparent==null? null :new StudiesRow(cparent);
        }
    }
}
