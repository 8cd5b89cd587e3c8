/*
 * Gives a typed two-column view over a QuestionGroup_LU row: a key at ordinal 0 and a description
 * at ordinal 1. Each column has get and set, a null test and a null setter, all acting directly on
 * the wrapped C1DataRow. There is no relation navigation here. Obj is the only public way in, and
 * it returns null for rows from other rowsets.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class QuestionGroup_LURow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal QuestionGroup_LURow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static QuestionGroup_LURow Obj(global::C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "QuestionGroup_LU") == false))) {
				return null;
			}
			else {
				return new QuestionGroup_LURow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "QuestionGroup_LU";
			}
		}
		
		public int QuestionGroupKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionGroupKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetQuestionGroupKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameQuestionGroupKey {
			get {
				return "QuestionGroupKey";
			}
		}
		
		public string QuestionGroupDesc {
			get {
				// The string cast accepts only a string value; any other object type throws
				// InvalidCastException here.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionGroupDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetQuestionGroupDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameQuestionGroupDesc {
			get {
				return "QuestionGroupDesc";
			}
		}
	}
}
