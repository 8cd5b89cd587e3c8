/*
 * Gives typed access to one row of the DietTypes table: a key, a description and six boolean flags
 * at fixed columns 0 through 7, each with Is...Null and Set...Null helpers. Obj checks the rowset
 * name before wrapping. DietsRow.GetDietTypesRow uses the internal constructor to wrap a parent
 * row directly. GetDietsRows walks down the "DietTypes - Diets" relation to the diets of this
 * type. This class targets "DietTypes", while Diet_TypesRow maps the two-column "Diet_Types"
 * table.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class DietTypesRow {
		
		private C1DataRow _c1DataRow;
		
		internal DietTypesRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null for a null row or for a row whose rowset is not "DietTypes"; a "Diet_Types" row is
		/// rejected here as well.
		/// </summary>
		public static DietTypesRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", DietTypesRow.TableName))  {
			  return null;
			}
			return new DietTypesRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "DietTypes";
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

		/// <summary>
		/// Columns 2 through 7 are all unboxed as bool, so each must hold a boxed bool; if
		/// GetFieldValueNotNull hands back null, the unboxing cast throws NullReferenceException.
		/// </summary>
		public bool DietTypeActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsDietTypeActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetDietTypeActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameDietTypeActiveFlag {
			get {
				return "DietTypeActiveFlag";
			}
		}

		public bool HighProteinFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsHighProteinFlagNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetHighProteinFlagNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameHighProteinFlag {
			get {
				return "HighProteinFlag";
			}
		}

		public bool VegetarianFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsVegetarianFlagNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetVegetarianFlagNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameVegetarianFlag {
			get {
				return "VegetarianFlag";
			}
		}

		public bool LowFatFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsLowFatFlagNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetLowFatFlagNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameLowFatFlag {
			get {
				return "LowFatFlag";
			}
		}

		public bool LowCholFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsLowCholFlagNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetLowCholFlagNull() {
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameLowCholFlag {
			get {
				return "LowCholFlag";
			}
		}

		/// <summary>
		/// Index 7 is the highest column this wrapper touches; every accessor is positional, so
		/// reordering the table's columns would silently remap these properties.
		/// </summary>
		public bool NoneFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsNoneFlagNull() {
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetNoneFlagNull() {
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameNoneFlag {
			get {
				return "NoneFlag";
			}
		}
		
		/// <summary>
		/// Builds a new array with one fresh DietsRow per child from GetChildRows, in the same
		/// order. The wrappers hold the underlying rows themselves, so setting a property on one
		/// writes into that row.
		/// </summary>
		public DietsRow[] GetDietsRows() {
			C1.Data.C1DataRow[] c1DataRowArray = _c1DataRow.GetChildRows("DietTypes - Diets");
			int j = c1DataRowArray.Length;
			DietsRow[] dietsRowArray = new DietsRow[j];
			for (int i = 0; i < j; i++) {
				dietsRowArray[i] = new DietsRow(c1DataRowArray[i]);
			}
			return dietsRowArray;
		}
		
		/// <summary>
		/// Holds the same text passed to GetChildRows above and to GetParentRow in DietsRow;
		/// neither call reads this property.
		/// </summary>
		public static string RelationNameDietTypes___Diets {
			get {
				return "DietTypes - Diets";
			}
		}
	}
}
