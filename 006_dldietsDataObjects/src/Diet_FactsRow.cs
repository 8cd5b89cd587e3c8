/*
 * Gives typed access to one row of the Diet_Facts table through three positional columns: 0
 * FactKey as int, and 1 FactDesc and 2 FactUOMDesc as strings, each with Is...Null and Set...Null
 * helpers. Obj returns null unless the row is non-null and in the "Diet_Facts" rowset of the
 * unnamed scope. The class defines no relation navigation; DietCompositionRow also exposes a
 * FactKey column, but no method here follows it.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class Diet_FactsRow {
		
		private C1DataRow _c1DataRow;
		
		internal Diet_FactsRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		public static Diet_FactsRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", Diet_FactsRow.TableName))  {
			  return null;
			}
			return new Diet_FactsRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Diet_Facts";
			}
		}
		
		public int FactKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsFactKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetFactKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameFactKey {
			get {
				return "FactKey";
			}
		}

		/// <summary>
		/// String getters use a reference conversion, so a null from GetFieldValueNotNull comes
		/// back as null instead of throwing.
		/// </summary>
		public string FactDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFactDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFactDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameFactDesc {
			get {
				return "FactDesc";
			}
		}

		public string FactUOMDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsFactUOMDescNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetFactUOMDescNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameFactUOMDesc {
			get {
				return "FactUOMDesc";
			}
		}
	}
}
