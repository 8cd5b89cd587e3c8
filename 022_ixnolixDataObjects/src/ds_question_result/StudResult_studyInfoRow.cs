/*
 * Gives typed access to one StudResult_studyInfo row in ds_question_result: a study key, a name, a
 * type text and start and end dates in columns 0 to 4. It has no parent lookup of its own. Its two
 * child lookups wrap question-info rows and test-group rows through named relations, and
 * StudResult_questioninfoRow finds its way back here through its parent lookup. Obj checks the
 * row's rowset before wrapping it; the constructor does not, and every property reads through the
 * stored row.
 */
namespace ixnolix.DataObjects.ds_question_result
{
	public class StudResult_studyInfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, so child wrappers such as StudResult_questioninfoRow can wrap a parent row
		/// without the rowset check, relying on the relation to return a study row.
		/// </summary>
		internal StudResult_studyInfoRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static StudResult_studyInfoRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_question_result", "StudResult_studyInfo"))
			{
				return null;
			}
			return new StudResult_studyInfoRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResult_studyInfo";  }
		}
		public int StudyKey
		{
			// The unboxing cast needs a boxed Int32; for an empty column, call IsStudyKeyNull
			// first instead of reading this property.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public string StudyName
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsStudyNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetStudyNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameStudyName { get { return "StudyName"; } }

		public string StudyTypeDesc
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(2);		}
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsStudyTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetStudyTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameStudyTypeDesc { get { return "StudyTypeDesc"; } }

		public System.DateTime StudyStartDate
		{
			// DateTime is a value type, so this property cannot return null; IsStudyStartDateNull
			// is the only way to find out that no date is stored.
			get { 			return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3);		}
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsStudyStartDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetStudyStartDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameStudyStartDate { get { return "StudyStartDate"; } }

		public System.DateTime StudyEndDate
		{
			get { 			return (System.DateTime)_c1DataRow.GetFieldValueNotNull(4);		}
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsStudyEndDateNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetStudyEndDateNull()
		{
			// Marks the column null rather than storing a default date, so afterwards
			// IsStudyEndDateNull returns true.
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameStudyEndDate { get { return "StudyEndDate"; } }

		public StudResult_questioninfoRow[] GetStudResult_questioninfoRows()
		{
			// The relation literal is repeated in
			// RelationNameStudResult_studyInfo___StudResult_questioninfo; if one changes without
			// the other, they no longer agree. No children give a zero-length array.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_studyInfo - StudResult_questioninfo");
			int len = rows.Length;
			StudResult_questioninfoRow[] children = new StudResult_questioninfoRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new StudResult_questioninfoRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_studyInfo___StudResult_questioninfo { get { return "StudResult_studyInfo - StudResult_questioninfo"; } }
		public StudResult_testgroupRow[] GetStudResult_testgroupRows()
		{
			// Wraps the children as StudResult_testgroupRow. This relation name is not the one
			// StudResult_testgroupInfoRow uses for its own parent lookup, so renaming one relation
			// does not affect the other.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("StudResult_studyInfo - StudResult_testgroup");
			int len = rows.Length;
			StudResult_testgroupRow[] children = new StudResult_testgroupRow[len];
			for (int i=0; i<len; i++)
			{
				children[i] = new StudResult_testgroupRow(rows[i]);
			}
			return children;
		}
		public static string RelationNameStudResult_studyInfo___StudResult_testgroup { get { return "StudResult_studyInfo - StudResult_testgroup"; } }
	}
}
