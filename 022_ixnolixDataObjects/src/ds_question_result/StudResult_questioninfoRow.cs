/*
 * Wraps one row of the StudResult_questioninfo rowset of ds_question_result in typed properties
 * that read and write columns by position, 0 to 4. Obj is the checked way in: it rejects a null
 * row or a row from another rowset. The navigation methods create new wrappers around the parent
 * study row and around two kinds of child rows, each reached through a named relation. The wrapper
 * keeps only the row reference, so every getter and setter goes straight to the underlying row,
 * and several wrappers over the same row see each other's changes.
 */
namespace ixnolix.DataObjects.ds_question_result
{
	public class StudResult_questioninfoRow
	{
		/// <summary>
		/// The only state in the wrapper. Callers can also reach it through Row, so a change made
		/// through either path lands in the same row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal and unchecked: unlike Obj, it accepts any row, including null, so code in this
		/// assembly must already know which rowset the row belongs to.
		/// </summary>
		internal StudResult_questioninfoRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		/// <summary>
		/// Returns null rather than throwing when aRow is null or CheckFullRowsetName does not
		/// match both the dataset and the table name, so callers must test the result before use.
		/// </summary>
		public static StudResult_questioninfoRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_question_result", "StudResult_questioninfo"))
			{
				return null;
			}
			return new StudResult_questioninfoRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResult_questioninfo";  }
		}
		public int StudyQuestionKey
		{
			// Reads column 0 by ordinal, so the column order of the rowset must stay in step with
			// these indexes. The unboxing cast needs a boxed Int32, so when the column may be
			// empty, check IsStudyQuestionKeyNull first.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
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
		/// <summary>
		/// The column name as text, for code that works by name; the accessors above do not use it,
		/// since they go by index.
		/// </summary>
		public static string FieldNameStudyQuestionKey { get { return "StudyQuestionKey"; } }

		public int StudyKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);		}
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
		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public string QuestionDesc
		{
			// A reference cast to string; what the getter yields for an empty column depends on
			// GetFieldValueNotNull, so IsQuestionDescNull is the way to tell an empty column
			// apart.
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(2);		}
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
		public static string FieldNameQuestionDesc { get { return "QuestionDesc"; } }

		public string ImportanceDesc
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(3);		}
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
		public static string FieldNameImportanceDesc { get { return "ImportanceDesc"; } }

		public int SeqNo
		{
			// Column 4 is the last column of this rowset; adding a column before it would shift
			// every index above it.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(4);		}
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
		public static string FieldNameSeqNo { get { return "SeqNo"; } }

		public StudResult_studyInfoRow GetStudResult_studyInfoRow()
		{
			// The relation name must match the schema's relation exactly. When GetParentRow finds
			// no parent, the method returns null and builds no wrapper.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_questioninfo");
			if (row == null)
			{
				return null;
			}
			return new StudResult_studyInfoRow(row);
		}
		public StudyQuestionResultsRow[] GetStudyQuestionResultsRows()
		{
			// Each child row gets its own new wrapper, in the order GetChildRows returns them. For
			// example, three matching rows give an array of length 3, and no match gives a
			// zero-length array.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_questioninfo - StudyQuestionResults");
			int len = rows.Length;
			StudyQuestionResultsRow[] children = new StudyQuestionResultsRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new StudyQuestionResultsRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_questioninfo___StudyQuestionResults { get { return "StudResult_questioninfo - StudyQuestionResults"; } }
		public StudResult_questionanswerRow[] GetStudResult_questionanswerRows()
		{
			// Same pattern over the second relation. Its literal is repeated in the RelationName
			// property below, so the two strings must be changed together.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_questioninfo - StudResult_questionanswer");
			int len = rows.Length;
			StudResult_questionanswerRow[] children = new StudResult_questionanswerRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new StudResult_questionanswerRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_questioninfo___StudResult_questionanswer { get { return "StudResult_questioninfo - StudResult_questionanswer"; } }
	}
}
