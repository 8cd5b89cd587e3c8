/*
 * Wraps rows of the ds_lu_questions data set: Questions, lu_score, QuestionAnswers and
 * QuestionGroup_LU. Questions and QuestionAnswers are linked by the relation "Questions -
 * QuestionAnswers". QuestionsRow follows it down to its answers, and QuestionAnswersRow follows it
 * up to its question. Each wrapper reads its columns by fixed index, and Obj accepts only rows
 * whose full rowset name is ds_lu_questions plus that wrapper's own table view.
 */
namespace dl_lookups.DataObjects.ds_lu_questions {
	using System;
	using C1.Data;
	
	
		/// <summary>
		/// Typed view of a Questions row: key, description, active flag and group key at indexes 0
		/// to 3.
		/// </summary>
		public class QuestionsRow {
		private C1DataRow _c1DataRow;
		
		internal QuestionsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null when the row is null or not from ds_lu_questions/Questions, so passing a
		/// QuestionAnswers row here yields null.
		/// </summary>
		public static QuestionsRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_questions", "Questions") == false)) ? null : new QuestionsRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "Questions";
			}
		}
		
		public int QuestionKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetQuestionKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameQuestionKey {
			get {
				return "QuestionKey";
			}
		}
		
		public String QuestionDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetQuestionDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameQuestionDesc {
			get {
				return "QuestionDesc";
			}
		}
		
		/// <summary>
		/// Column 2; a null flag is distinct from false and is found with IsQuestionActiveFlagNull.
		/// </summary>
		public bool QuestionActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsQuestionActiveFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		
		public void SetQuestionActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static String FieldNameQuestionActiveFlag {
			get {
				return "QuestionActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 3, a field name that lu_QuestionGroupsRow and QuestionGroup_LURow use at index 0;
		/// this class has no method that fetches that group row.
		/// </summary>
		public int QuestionGroupKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsQuestionGroupKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		
		public void SetQuestionGroupKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static String FieldNameQuestionGroupKey {
			get {
				return "QuestionGroupKey";
			}
		}
		
		/// <summary>
		/// Wraps each child from the relation in a new QuestionAnswersRow, in the order returned
		/// and without the Obj check. A question with no answers gives an empty array, not null.
		/// </summary>
		public QuestionAnswersRow[] GetQuestionAnswersRows() {
			C1DataRow[] rows;
			rows = this._c1DataRow.GetChildRows("Questions - QuestionAnswers");
			int count = rows.Length;
			QuestionAnswersRow[] objs = new QuestionAnswersRow[count];
			for (int i = 0; i < count; i++) {
				objs[i] = new QuestionAnswersRow(rows[i]);
			}
			return objs;
		}
		
		/// <summary>
		/// Shared with QuestionAnswersRow.GetQuestionsRow, which walks the same relation the other
		/// way.
		/// </summary>
		public static String RelationNameQuestions___QuestionAnswers {
			get {
				return "Questions - QuestionAnswers";
			}
		}
	}
	
		/// <summary>
		/// Typed view of an lu_score row: an int key at 0 and a string description at 1.
		/// </summary>
		public class lu_scoreRow {
		private C1DataRow _c1DataRow;
		
		internal lu_scoreRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static lu_scoreRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_questions", "lu_score") == false)) ? null : new lu_scoreRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "lu_score";
			}
		}
		
		public int ScoreKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsScoreKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetScoreKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameScoreKey {
			get {
				return "ScoreKey";
			}
		}
		
		public String ScoreDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsScoreDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetScoreDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameScoreDesc {
			get {
				return "ScoreDesc";
			}
		}
	}
	
		/// <summary>
		/// Typed view of a QuestionAnswers row with six columns, indexes 0 to 5.
		/// </summary>
		public class QuestionAnswersRow {
		private C1DataRow _c1DataRow;
		
		internal QuestionAnswersRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static QuestionAnswersRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_questions", "QuestionAnswers") == false)) ? null : new QuestionAnswersRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "QuestionAnswers";
			}
		}
		
		public int QuestionAnswerKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionAnswerKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetQuestionAnswerKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameQuestionAnswerKey {
			get {
				return "QuestionAnswerKey";
			}
		}
		
		/// <summary>
		/// Column 1 holds the question key here, while QuestionsRow keeps QuestionKey at column 0;
		/// each index is local to its own table view.
		/// </summary>
		public int QuestionKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetQuestionKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameQuestionKey {
			get {
				return "QuestionKey";
			}
		}
		
		/// <summary>
		/// Column 2, read as a string; check IsAnswerNull first when the column may be empty.
		/// </summary>
		public String Answer {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsAnswerNull() {
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		
		public void SetAnswerNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static String FieldNameAnswer {
			get {
				return "Answer";
			}
		}
		
		/// <summary>
		/// Column 3, a field name that lu_scoreRow has at index 0; this class offers no navigation
		/// to that row.
		/// </summary>
		public int ScoreKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsScoreKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		
		public void SetScoreKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static String FieldNameScoreKey {
			get {
				return "ScoreKey";
			}
		}
		
		/// <summary>
		/// Column 4; the unboxing cast needs a stored bool, and IsActiveFlagNull and
		/// SetActiveFlagNull act on the same index.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static String FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 5, the last one this class maps, read as a plain int.
		/// </summary>
		public int SeqNbr {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsSeqNbrNull() {
			return (this._c1DataRow.IsFieldValueNull(5));
		}
		
		public void SetSeqNbrNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		public static String FieldNameSeqNbr {
			get {
				return "SeqNbr";
			}
		}
		
		/// <summary>
		/// Fetches the parent question through the relation and returns null when there is none,
		/// instead of wrapping a null row.
		/// </summary>
		public QuestionsRow GetQuestionsRow() {
			C1DataRow row;
			row = this._c1DataRow.GetParentRow("Questions - QuestionAnswers");
			return ((row == null) ? null : new QuestionsRow(row));
		}
	}
	
		/// <summary>
		/// Same two columns as lu_QuestionGroupsRow in ds_lookups, but Obj checks for
		/// ds_lu_questions/QuestionGroup_LU, so rows from the other set are rejected.
		/// </summary>
		public class QuestionGroup_LURow {
		private C1DataRow _c1DataRow;
		
		internal QuestionGroup_LURow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static QuestionGroup_LURow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lu_questions", "QuestionGroup_LU") == false)) ? null : new QuestionGroup_LURow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "QuestionGroup_LU";
			}
		}
		
		public int QuestionGroupKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionGroupKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetQuestionGroupKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameQuestionGroupKey {
			get {
				return "QuestionGroupKey";
			}
		}
		
		public String QuestionGroupDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionGroupDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetQuestionGroupDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameQuestionGroupDesc {
			get {
				return "QuestionGroupDesc";
			}
		}
	}
}
