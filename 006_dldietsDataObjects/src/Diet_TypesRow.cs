/*
 * Gives typed access to one row of the Diet_Types table: column 0 DietTypeKey as int and column 1
 * DietTypeDesc as string, with Is...Null and Set...Null helpers. It is separate from DietTypesRow:
 * Obj here accepts only "Diet_Types" rows, and the class has no relation methods.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class Diet_TypesRow {
		
		private C1DataRow _c1DataRow;
		
		internal Diet_TypesRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one whose rowset name differs, so a "DietTypes" row
		/// yields null here.
		/// </summary>
		public static Diet_TypesRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", Diet_TypesRow.TableName))  {
			  return null;
			}
			return new Diet_TypesRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Diet_Types";
			}
		}
		
		public int DietTypeKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsDietTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetDietTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameDietTypeKey {
			get {
				return "DietTypeKey";
			}
		}

		public string DietTypeDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsDietTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetDietTypeDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameDietTypeDesc {
			get {
				return "DietTypeDesc";
			}
		}
	}
}
