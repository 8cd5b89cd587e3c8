/*
 * Gives typed access to a Questions row with four positional columns, and leads down to its
 * answers. GetQuestionAnswersRows asks the wrapped row for its children under "Questions -
 * QuestionAnswers" and wraps each one. The same relation name is published as a static property so
 * other code need not retype the string. QuestionAnswersRow passes that string to GetParentRow to
 * reach the parent in the opposite direction.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class QuestionsRow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal QuestionsRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static QuestionsRow Obj(global::C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "Questions") == false))) {
				return null;
			}
			else {
				return new QuestionsRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Questions";
			}
		}
		
		public int QuestionKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetQuestionKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameQuestionKey {
			get {
				return "QuestionKey";
			}
		}
		
		public string QuestionDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetQuestionDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameQuestionDesc {
			get {
				return "QuestionDesc";
			}
		}
		
		public bool QuestionActiveFlag {
			get {
				// This is a bool unboxing, so column 2 must hold a boxed Boolean.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsQuestionActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetQuestionActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameQuestionActiveFlag {
			get {
				return "QuestionActiveFlag";
			}
		}
		
		public int QuestionGroupKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsQuestionGroupKeyNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetQuestionGroupKeyNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameQuestionGroupKey {
			get {
				return "QuestionGroupKey";
			}
		}
		
		public QuestionAnswersRow[] GetQuestionAnswersRows() {
			// An empty child array yields an empty typed array.
			global::C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Questions - QuestionAnswers");
			int rowsCount = rows.Length;
			// rowsCount comes from Length and is never negative, so the checked uint conversion
			// cannot overflow. For example, 3 child rows give a 3-slot array, filled in the same
			// order as rows.
			QuestionAnswersRow[] typedRows = new QuestionAnswersRow[checked(((uint)(rowsCount)))];
			for (int rowIndex = 0; (rowIndex < rowsCount); rowIndex = (rowIndex + 1)) {
				// This uses the internal constructor and skips the rowset-name check that Obj
				// would do, because the rows come from the relation.
				typedRows[rowIndex] = new QuestionAnswersRow(rows[rowIndex]);
			}
			return typedRows;
		}
		
		/// <summary>
		/// This value must stay identical to the string passed to GetChildRows above and to the
		/// string passed to GetParentRow in QuestionAnswersRow.
		/// </summary>
		public static string RelationNameQuestions___QuestionAnswers {
			get {
				return "Questions - QuestionAnswers";
			}
		}
	}
}
