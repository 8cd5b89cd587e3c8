/*
 * Wraps one StudResult_questionanswer row, exposing two integer keys and an answer string by
 * column ordinal. Besides the typed getters and setters, each column has a null test and a null
 * setter. GetStudResult_questioninfoRow climbs to the parent row through a named relation.
 * StudResult_questioninfoRow.GetStudResult_questionanswerRows uses the same relation name to go
 * the other way.
 */
namespace ixnolix.DataObjects
{
    public class StudResult_questionanswerRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResult_questionanswerRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Wraps only rows whose full rowset name is StudResult_questionanswer; anything else,
        /// including null, gives null.
        /// </summary>
        public static StudResult_questionanswerRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResult_questionanswer") ? null : new StudResult_questionanswerRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResult_questionanswer"; }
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
		
        public int QuestionAnswerKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        
        public bool IsQuestionAnswerKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetQuestionAnswerKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
		
        public static string FieldNameQuestionAnswerKey
        {
            get { return "QuestionAnswerKey"; }
        }
		
        /// <summary>
        /// Column 2 is read with a String cast, which throws InvalidCastException if that column
        /// holds a non-string object.
        /// </summary>
        public string Answer
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        
        public bool IsAnswerNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetAnswerNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
		
        public static string FieldNameAnswer
        {
            get { return "Answer"; }
        }
		
        /// <summary>
        /// The relation string must match the one the questioninfo side uses for its child lookup.
        /// If the relation finds no parent, the method returns null rather than a wrapper.
        /// </summary>
        public StudResult_questioninfoRow GetStudResult_questioninfoRow()
        {
            var r = _c1DataRow.GetParentRow("StudResult_questioninfo - StudResult_questionanswer");
            return r == null ? null : new StudResult_questioninfoRow(r);
        }
    }
}
