/*
 * Wraps one StudResult_questioninfo row, which sits in the middle of a three-level chain. It
 * exposes five columns by ordinal, walks down to answer rows and question-result rows, and walks
 * up to the study-info row. Each navigation method passes a relation name string to the underlying
 * C1DataRow and wraps what comes back in the matching row class. The relation names also appear as
 * public constants so callers can name the same relations.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_questioninfoRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_questioninfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// The rowset check keeps a row from a different table from being read with this class's
        /// column ordinals.
        /// </summary>
        public static StudResult_questioninfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_questioninfo") ? null : new StudResult_questioninfoRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_questioninfo"; }
        }
		
        public int StudyQuestionKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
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
		
        public static string FieldNameStudyQuestionKey
        {
            get { return "StudyQuestionKey"; }
        }
		
        /// <summary>
        /// StudyKey at column 1 is a separate stored value; the accessors do not check that it
        /// agrees with the StudResult_studyInfo row that GetStudResult_studyInfoRow returns.
        /// </summary>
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
		
        public string QuestionDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        
        public bool IsQuestionDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetQuestionDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
		
        public static string FieldNameQuestionDesc
        {
            get { return "QuestionDesc"; }
        }
		
        public string ImportanceDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        
        public bool IsImportanceDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetImportanceDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
		
        public static string FieldNameImportanceDesc
        {
            get { return "ImportanceDesc"; }
        }
		
        /// <summary>
        /// SeqNo sits at column 4, the last ordinal used here, so a column inserted earlier in the
        /// rowset would shift every later accessor.
        /// </summary>
        public int SeqNo
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }
        
        public bool IsSeqNoNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSeqNoNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
		
        public static string FieldNameSeqNo
        {
            get { return "SeqNo"; }
        }
		
        /// <summary>
        /// Builds a new array the same length as the child rows and wraps each in order, so index i
        /// of the result matches index i of what GetChildRows returned. With no children the result
        /// has length zero.
        /// </summary>
        public StudResult_questionanswerRow[] GetStudResult_questionanswerRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_questioninfo - StudResult_questionanswer");
            int len = rows.Length;
            var ret = new StudResult_questionanswerRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudResult_questionanswerRow(rows[i]);
            }
            return ret;
        }
        
        /// <summary>
        /// This constant repeats the literal used in GetStudResult_questionanswerRows rather than
        /// being referenced by it, so both must change together.
        /// </summary>
        public static string RelationNameStudResult_questioninfo___StudResult_questionanswer
        {
            get { return "StudResult_questioninfo - StudResult_questionanswer"; }
        }
        
        /// <summary>
        /// Same copy-and-wrap loop as the answer rows, over the StudyQuestionResults relation; for
        /// example, two child rows give a two-element array.
        /// </summary>
        public StudyQuestionResultsRow[] GetStudyQuestionResultsRows()
        {
            var rows = _c1DataRow.GetChildRows("StudResult_questioninfo - StudyQuestionResults");
            int len = rows.Length;
            var ret = new StudyQuestionResultsRow[len];
            for (int i = 0; i < len; i++)
            {
                ret[i] = new StudyQuestionResultsRow(rows[i]);
            }
            return ret;
        }
        
        public static string RelationNameStudResult_questioninfo___StudyQuestionResults
        {
            get { return "StudResult_questioninfo - StudyQuestionResults"; }
        }
        
        /// <summary>
        /// Returns null when the relation finds no parent row; otherwise it returns a new wrapper
        /// on each call.
        /// </summary>
        public StudResult_studyInfoRow GetStudResult_studyInfoRow()
        {
            var r = _c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_questioninfo");
            return r == null ? null : new StudResult_studyInfoRow(r);
        }
    }
}
