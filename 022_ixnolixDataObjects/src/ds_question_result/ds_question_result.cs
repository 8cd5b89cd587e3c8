using System;
using C1.Data;

namespace ixnolix.DataObjects.ds_question_result 
{
  public class StudyQuestionResultsRow
  {
    private C1DataRow _c1DataRow;
    internal StudyQuestionResultsRow(C1DataRow row)
    {
      this._c1DataRow = row;
    }

    public static StudyQuestionResultsRow Obj(C1DataRow row)
    {
      // Only a row whose full rowset name matches "ds_question_result" and this table view is
      // wrapped. Null or a row from another table gives null, so callers must check before use.
      return (row == null) || !row.CheckFullRowsetName("ds_question_result", TableViewName) ? null 
        : new StudyQuestionResultsRow(row);
    }
    /// <summary>
    /// Direct access to the underlying C1DataRow
    /// </summary>
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    /// <summary>
    /// StudyQuestionResults
    /// </summary>
    public static string TableViewName { get { return "StudyQuestionResults"; }}
    /// <summary>
    /// StudyQuestionResultKey
    /// </summary>
    public int StudyQuestionResultKey
    {
      get
      {
        // Field indexes are ordinal column positions in the StudyQuestionResults view. Reordering
        // view columns silently shifts every getter and setter in this class. GetFieldValueNotNull
        // is used here, so read IsStudyQuestionResultKeyNull first when the field may hold DBNull.
        return (int)this._c1DataRow.GetFieldValueNotNull(0);
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyQuestionResultKeyNull() { return this._c1DataRow.IsFieldValueNull(0); }

    public void SetStudyQuestionResultKeyNull() { this._c1DataRow.SetFieldValueNull(0); }
    /// <summary>
    /// A DataFieldName constant, "StudyQuestionResultKey".
    /// <summary>
    public static string FieldNameStudyQuestionResultKey { get { return "StudyQuestionResultKey"; }}
    /// <summary>
    /// StudyQuestionKey
    /// </summary>
    public int StudyQuestionKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(1);
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyQuestionKeyNull() { return this._c1DataRow.IsFieldValueNull(1); }

    public void SetStudyQuestionKeyNull() { this._c1DataRow.SetFieldValueNull(1); }
    /// <summary>
    /// A DataFieldName constant, "StudyQuestionKey".
    /// <summary>
    public static string FieldNameStudyQuestionKey { get { return "StudyQuestionKey"; }}
    /// <summary>
    /// QuestionAnswerKey
    /// </summary>
    public int QuestionAnswerKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(2);
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsQuestionAnswerKeyNull() { return this._c1DataRow.IsFieldValueNull(2); }

    public void SetQuestionAnswerKeyNull() { this._c1DataRow.SetFieldValueNull(2); }
    /// <summary>
    /// A DataFieldName constant, "QuestionAnswerKey".
    /// <summary>
    public static string FieldNameQuestionAnswerKey { get { return "QuestionAnswerKey"; }}
    /// <summary>
    /// ActiveFlag
    /// </summary>
    public bool ActiveFlag
    {
      get
      {
        // Casting to bool means the column must hold a boolean value. A null must be detected with
        // IsActiveFlagNull before reading.
        return (bool)this._c1DataRow.GetFieldValueNotNull(3);
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsActiveFlagNull() { return this._c1DataRow.IsFieldValueNull(3); }

    public void SetActiveFlagNull() { this._c1DataRow.SetFieldValueNull(3); }
    /// <summary>
    /// A DataFieldName constant, "ActiveFlag".
    /// <summary>
    public static string FieldNameActiveFlag { get { return "ActiveFlag"; }}
    /// <summary>
    /// Explanation
    /// </summary>
    public string Explanation
    {
      get
      {
        // The string cast expects a non-null value. Use IsExplanationNull to tell an empty field
        // from a null one.
        return (string)this._c1DataRow.GetFieldValueNotNull(4);
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsExplanationNull() { return this._c1DataRow.IsFieldValueNull(4); }

    public void SetExplanationNull() { this._c1DataRow.SetFieldValueNull(4); }
    /// <summary>
    /// A DataFieldName constant, "Explanation".
    /// <summary>
    public static string FieldNameExplanation { get { return "Explanation"; }}
    /// <summary>
    /// StudyTestgroupKey
    /// </summary>
    public int StudyTestgroupKey
    {
      get
      {
        // Index 5 belongs to the test group key. It pairs with
        // StudResult_testgroupRow.StudyTestGroupKey by name only, and no relation to that table is
        // exposed here.
        return (int)this._c1DataRow.GetFieldValueNotNull(5);
      }
      set
      {
        this._c1DataRow.SetFieldValue(5, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyTestgroupKeyNull() { return this._c1DataRow.IsFieldValueNull(5); }

    public void SetStudyTestgroupKeyNull() { this._c1DataRow.SetFieldValueNull(5); }
    /// <summary>
    /// A DataFieldName constant, "StudyTestgroupKey".
    /// <summary>
    public static string FieldNameStudyTestgroupKey { get { return "StudyTestgroupKey"; }}
    /// <summary>
    /// Get related row of StudResult_questioninfo
    /// </summary>
    public StudResult_questioninfoRow GetStudResult_questioninfoRow()
    {
      // The relation name must match the one defined in the dataset schema exactly, spaces around
      // the hyphen included. With no parent row linked, null is returned rather than an empty
      // wrapper.
      C1DataRow _row = this._c1DataRow.GetParentRow("StudResult_questioninfo - StudyQuestionResults");
      return _row == null ? null : new StudResult_questioninfoRow(_row);
    }
    /// <summary>
    /// Get related rows of StudyQuestionResultImages
    /// </summary>
    public StudyQuestionResultImagesRow[] GetStudyQuestionResultImagesRows()
    {
      // The relation name must equal RelationNameStudyQuestionResults___StudyQuestionResultImages
      // and the string used by StudyQuestionResultImagesRow.GetStudyQuestionResultsRow, or parent
      // and child lookups disagree.
      C1DataRow[] _rows = this._c1DataRow.GetChildRows("StudyQuestionResults - StudyQuestionResultImages");
      int _count = _rows.Length;
      // Each child is wrapped directly, without the rowset check in Obj, since rows reached
      // through this relation belong to the image table. With three child rows the result holds
      // three wrappers in the same order.
      StudyQuestionResultImagesRow[] _wrappedRows = new StudyQuestionResultImagesRow [(uint)_count];
      for (int i = 0; i < _count; i++)
        _wrappedRows[i] = new StudyQuestionResultImagesRow(_rows[i]);
      return _wrappedRows;
    }
    /// <summary>
    /// DataRelationName
    /// </summary>
    public static string RelationNameStudyQuestionResults___StudyQuestionResultImages { get { return "StudyQuestionResults - StudyQuestionResultImages"; }}
  }

  //----- StudResult_questionanswerRow
  public class StudResult_questionanswerRow
  {
    private C1DataRow _c1DataRow;
    internal StudResult_questionanswerRow(C1DataRow row)
    {
      this._c1DataRow = row;
    }

    public static StudResult_questionanswerRow Obj(C1DataRow row)
    {
      // Same gate as the other Obj methods: only rows of the StudResult_questionanswer view in
      // "ds_question_result" are wrapped, otherwise null.
      return (row == null) || !row.CheckFullRowsetName("ds_question_result", TableViewName) ? null 
        : new StudResult_questionanswerRow(row);
    }
    /// <summary>
    /// Direct access to the underlying C1DataRow
    /// </summary>
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    /// <summary>
    /// StudResult_questionanswerview
    /// </summary>
    public static string TableViewName { get { return "StudResult_questionanswer"; }}
    /// <summary>
    /// StudyQuestionKey
    /// </summary>
    public int StudyQuestionKey
    {
      get
      {
        // Indexes here follow the StudResult_questionanswer view, so index 0 is StudyQuestionKey,
        // unlike index 1 in StudyQuestionResultsRow.
        return (int)this._c1DataRow.GetFieldValueNotNull(0);
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyQuestionKeyNull() { return this._c1DataRow.IsFieldValueNull(0); }

    public void SetStudyQuestionKeyNull() { this._c1DataRow.SetFieldValueNull(0); }
    /// <summary>
    /// A DataFieldName constant, "StudyQuestionKey".
    /// <summary>
    public static string FieldNameStudyQuestionKey { get { return "StudyQuestionKey"; }}
    /// <summary>
    /// QuestionAnswerKey
    /// </summary>
    public int QuestionAnswerKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(1);
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsQuestionAnswerKeyNull() { return this._c1DataRow.IsFieldValueNull(1); }

    public void SetQuestionAnswerKeyNull() { this._c1DataRow.SetFieldValueNull(1); }
    /// <summary>
    /// A DataFieldName constant, "QuestionAnswerKey".
    /// <summary>
    public static string FieldNameQuestionAnswerKey { get { return "QuestionAnswerKey"; }}
    /// <summary>
    /// Answer
    /// </summary>
    public string Answer
    {
      get
      {
        return (string)this._c1DataRow.GetFieldValueNotNull(2);
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsAnswerNull() { return this._c1DataRow.IsFieldValueNull(2); }

    public void SetAnswerNull() { this._c1DataRow.SetFieldValueNull(2); }
    /// <summary>
    /// A DataFieldName constant, "Answer".
    /// <summary>
    public static string FieldNameAnswer { get { return "Answer"; }}
    /// <summary>
    /// Get related row of StudResult_questioninfo
    /// </summary>
    public StudResult_questioninfoRow GetStudResult_questioninfoRow()
    {
      // This relation ends in StudResult_questionanswer, not StudyQuestionResults. Each table
      // reaches the shared question info parent through its own relation name.
      C1DataRow _row = this._c1DataRow.GetParentRow("StudResult_questioninfo - StudResult_questionanswer");
      return _row == null ? null : new StudResult_questioninfoRow(_row);
    }
  }

  //----- StudResult_testgroupRow
  public class StudResult_testgroupRow
  {
    private C1DataRow _c1DataRow;
    internal StudResult_testgroupRow(C1DataRow row)
    {
      this._c1DataRow = row;
    }

    public static StudResult_testgroupRow Obj(C1DataRow row)
    {
      // Rows of any other table, or null, give null instead of a wrapper.
      return (row == null) || !row.CheckFullRowsetName("ds_question_result", TableViewName) ? null 
        : new StudResult_testgroupRow(row);
    }
    /// <summary>
    /// Direct access to the underlying C1DataRow
    /// </summary>
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    /// <summary>
    /// StudResult_testgroupView
    /// </summary>
    public static string TableViewName { get { return "StudResult_testgroup"; }}
    /// <summary>
    /// StudyTestGroupKey
    /// </summary>
    public int StudyTestGroupKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(0);
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyTestGroupKeyNull() { return this._c1DataRow.IsFieldValueNull(0); }

    public void SetStudyTestGroupKeyNull() { this._c1DataRow.SetFieldValueNull(0); }
    /// <summary>
    /// A DataFieldName constant, "StudyTestGroupKey".
    /// <summary>
    public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; }}
    /// <summary>
    /// StudyKey
    /// </summary>
    public int StudyKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(1);
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyKeyNull() { return this._c1DataRow.IsFieldValueNull(1); }

    public void SetStudyKeyNull() { this._c1DataRow.SetFieldValueNull(1); }
    /// <summary>
    /// A DataFieldName constant, "StudyKey".
    /// <summary>
    public static string FieldNameStudyKey { get { return "StudyKey"; }}
    /// <summary>
    /// TestGroupName
    /// </summary>
    public string TestGroupName
    {
      get
      {
        return (string)this._c1DataRow.GetFieldValueNotNull(2);
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsTestGroupNameNull() { return this._c1DataRow.IsFieldValueNull(2); }

    public void SetTestGroupNameNull() { this._c1DataRow.SetFieldValueNull(2); }
    /// <summary>
    /// A DataFieldName constant, "TestGroupName".
    /// <summary>
    public static string FieldNameTestGroupName { get { return "TestGroupName"; }}
    /// <summary>
    /// Get related row of StudResult_studyInfo
    /// </summary>
    public StudResult_studyInfoRow GetStudResult_studyInfoRow()
    {
      // The parent row comes from the study info table. Null means this test group row has no
      // linked study info row.
      C1DataRow _row = this._c1DataRow.GetParentRow("StudResult_studyInfo - StudResult_testgroup");
      return _row == null ? null : new StudResult_studyInfoRow(_row);
    }
  }

  //----- StudyQuestionResultImagesRow
  public class StudyQuestionResultImagesRow
  {
    private C1DataRow _c1DataRow;
    internal StudyQuestionResultImagesRow(C1DataRow row)
    {
      this._c1DataRow = row;
    }

    public static StudyQuestionResultImagesRow Obj(C1DataRow row)
    {
      // Rows are wrapped only when they belong to StudyQuestionResultImages in
      // "ds_question_result". Anything else, or null, gives null.
      return (row == null) || !row.CheckFullRowsetName("ds_question_result", TableViewName) ? null 
        : new StudyQuestionResultImagesRow(row);
    }
    /// <summary>
    /// Direct access to the underlying C1DataRow
    /// </summary>
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    /// <summary>
    /// CCDataEntryServices.QuestionResultImage
    /// </summary>
    public static string TableViewName { get { return "StudyQuestionResultImages"; }}
    /// <summary>
    /// StudyQuestionResultImageKey
    /// </summary>
    public int StudyQuestionResultImageKey
    {
      get
      {
        return (int)this._c1DataRow.GetFieldValueNotNull(0);
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyQuestionResultImageKeyNull() { return this._c1DataRow.IsFieldValueNull(0); }

    public void SetStudyQuestionResultImageKeyNull() { this._c1DataRow.SetFieldValueNull(0); }
    /// <summary>
    /// A DataFieldName constant, "StudyQuestionResultImageKey".
    /// <summary>
    public static string FieldNameStudyQuestionResultImageKey { get { return "StudyQuestionResultImageKey"; }}
    /// <summary>
    /// ImageName
    /// </summary>
    public string ImageName
    {
      get
      {
        return (string)this._c1DataRow.GetFieldValueNotNull(1);
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsImageNameNull() { return this._c1DataRow.IsFieldValueNull(1); }

    public void SetImageNameNull() { this._c1DataRow.SetFieldValueNull(1); }
    /// <summary>
    /// A DataFieldName constant, "ImageName".
    /// <summary>
    public static string FieldNameImageName { get { return "ImageName"; }}
    /// <summary>
    /// StudyQuestionResultKey
    /// </summary>
    public int StudyQuestionResultKey
    {
      get
      {
        // This column links the image to its StudyQuestionResults row. It should match the
        // parent's key for the relation to resolve.
        return (int)this._c1DataRow.GetFieldValueNotNull(2);
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsStudyQuestionResultKeyNull() { return this._c1DataRow.IsFieldValueNull(2); }

    public void SetStudyQuestionResultKeyNull() { this._c1DataRow.SetFieldValueNull(2); }
    /// <summary>
    /// A DataFieldName constant, "StudyQuestionResultKey".
    /// <summary>
    public static string FieldNameStudyQuestionResultKey { get { return "StudyQuestionResultKey"; }}
    /// <summary>
    /// QuestionResultImage
    /// </summary>
    public byte[] QuestionResultImage
    {
      get
      {
        // The raw image bytes are returned as stored. An empty image and a null one differ: check
        // IsQuestionResultImageNull before reading.
        return (byte[])this._c1DataRow.GetFieldValueNotNull(3);
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsQuestionResultImageNull() { return this._c1DataRow.IsFieldValueNull(3); }

    public void SetQuestionResultImageNull() { this._c1DataRow.SetFieldValueNull(3); }
    /// <summary>
    /// A DataFieldName constant, "QuestionResultImage".
    /// <summary>
    public static string FieldNameQuestionResultImage { get { return "QuestionResultImage"; }}
    /// <summary>
    /// ImageNotes
    /// </summary>
    public string ImageNotes
    {
      get
      {
        return (string)this._c1DataRow.GetFieldValueNotNull(4);
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }
    /// <summary>
    /// True if the field value is null (System.DBNull)
    /// </summary>
    public bool IsImageNotesNull() { return this._c1DataRow.IsFieldValueNull(4); }

    public void SetImageNotesNull() { this._c1DataRow.SetFieldValueNull(4); }
    /// <summary>
    /// A DataFieldName constant, "ImageNotes".
    /// <summary>
    public static string FieldNameImageNotes { get { return "ImageNotes"; }}
    /// <summary>
    /// Get related row of StudyQuestionResults
    /// </summary>
    public StudyQuestionResultsRow GetStudyQuestionResultsRow()
    {
      // Uses the same relation string as StudyQuestionResultsRow.GetStudyQuestionResultImagesRows,
      // so navigation works both ways. Null means no parent result row is linked.
      C1DataRow _row = this._c1DataRow.GetParentRow("StudyQuestionResults - StudyQuestionResultImages");
      return _row == null ? null : new StudyQuestionResultsRow(_row);
    }
  }
}
