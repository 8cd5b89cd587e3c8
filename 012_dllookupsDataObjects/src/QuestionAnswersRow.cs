/*
 * Gives typed access to a QuestionAnswers row with six columns at ordinals 0 to 5. Each column has
 * a value property, a null test, a null setter and a static name. GetQuestionsRow reaches the
 * parent row through the relation named "Questions - QuestionAnswers". Obj is the checked entry
 * point. The internal constructor wraps a row without checking it, and QuestionsRow uses it when
 * it builds its child arrays.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class QuestionAnswersRow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal QuestionAnswersRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static QuestionAnswersRow Obj(global::C1.Data.C1DataRow row) {
			// A missing row and a row from a different rowset both give null, so the caller cannot
			// tell the two cases apart from the result.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "QuestionAnswers") == false))) {
				return null;
			}
			else {
				return new QuestionAnswersRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "QuestionAnswers";
			}
		}
		
		public int QuestionAnswerKey {
			get {
				// The int cast unboxes only a boxed Int32. When the column may be empty, call
				// IsQuestionAnswerKeyNull before reading this property.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionAnswerKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetQuestionAnswerKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameQuestionAnswerKey {
			get {
				return "QuestionAnswerKey";
			}
		}
		
		/// <summary>
		/// GetQuestionsRow does not read this field; it follows the named relation. Changing this
		/// value and navigating to the parent are therefore separate steps.
		/// </summary>
		public int QuestionKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetQuestionKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameQuestionKey {
			get {
				return "QuestionKey";
			}
		}
		
		public string Answer {
			get {
				// The string cast fails with InvalidCastException if column 2 holds anything other
				// than a string.
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsAnswerNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetAnswerNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameAnswer {
			get {
				return "Answer";
			}
		}
		
		public int ScoreKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsScoreKeyNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetScoreKeyNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameScoreKey {
			get {
				return "ScoreKey";
			}
		}
		
		public bool ActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// SeqNbr is the last column, at ordinal 5. Inserting a column anywhere before it would
		/// shift this index and every index before it back to the inserted position.
		/// </summary>
		public int SeqNbr {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsSeqNbrNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetSeqNbrNull() {
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameSeqNbr {
			get {
				return "SeqNbr";
			}
		}
		
		public QuestionsRow GetQuestionsRow() {
			// This string must match RelationNameQuestions___QuestionAnswers on QuestionsRow. When
			// there is no parent, the method returns null rather than a wrapper around null.
			global::C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Questions - QuestionAnswers");
			if ((row == null)) {
				return null;
			}
			else {
				// The row came from the relation, so it is wrapped without the rowset-name check
				// that Obj performs.
				return new QuestionsRow(row);
			}
		}
	}
}
