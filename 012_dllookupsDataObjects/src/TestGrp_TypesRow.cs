/*
 * Gives typed access to a TestGrp_Types row: a key at ordinal 0 and a description at ordinal 1.
 * Each column has get and set, a null test and a null setter, all working directly on the wrapped
 * C1DataRow. Static TableName and FieldName strings serve code that needs the raw names. There is
 * no related-row navigation.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class TestGrp_TypesRow {
		
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal TestGrp_TypesRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static TestGrp_TypesRow Obj(global::C1.Data.C1DataRow row) {
			// Null, or a row from another rowset, returns null.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "TestGrp_Types") == false))) {
				return null;
			}
			else {
				return new TestGrp_TypesRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "TestGrp_Types";
			}
		}
		
		public int TestGroupTypeKey {
			get {
				// This unboxes to int. Detect a null column with IsTestGroupTypeKeyNull before
				// reading.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsTestGroupTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetTestGroupTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameTestGroupTypeKey {
			get {
				return "TestGroupTypeKey";
			}
		}
		
		public string TestGroupTypeDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsTestGroupTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetTestGroupTypeDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameTestGroupTypeDesc {
			get {
				return "TestGroupTypeDesc";
			}
		}
	}
}
