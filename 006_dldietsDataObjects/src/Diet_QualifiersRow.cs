/*
 * Gives typed access to one row of the Diet_Qualifiers table: column 0 QualifierKey as int and
 * column 1 QualifierDesc as string, each with Is...Null and Set...Null helpers. Obj wraps only
 * non-null rows whose rowset name checks out as "Diet_Qualifiers"; the class defines no relation
 * navigation.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class Diet_QualifiersRow {
		
		private C1DataRow _c1DataRow;
		
		internal Diet_QualifiersRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		public static Diet_QualifiersRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", Diet_QualifiersRow.TableName))  {
			  return null;
			}
			return new Diet_QualifiersRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Diet_Qualifiers";
			}
		}
		
		/// <summary>
		/// Unboxed with a direct cast, so the stored value must be a boxed int; a null value makes
		/// the cast throw.
		/// </summary>
		public int QualifierKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQualifierKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetQualifierKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameQualifierKey {
			get {
				return "QualifierKey";
			}
		}

		public string QualifierDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQualifierDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetQualifierDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameQualifierDesc {
			get {
				return "QualifierDesc";
			}
		}
	}
}
