/*
 * Gives typed access to one Diets row in the ds_Diets scope. It has the same six positional
 * columns as the top-level DietsRow: 0 DietKey, 1 DietDesc, 2 DietActiveFlag, 3 DietExpl, 4
 * DietTypeKey and 5 DefaultFlag, each with Is...Null and Set...Null helpers. Obj wraps a row only
 * when its full rowset name matches "ds_Diets" and "Diets". GetDietStagesRows descends "Diets -
 * DietStages" to ds_Diets.DietStagesRow wrappers, which lead back here through GetDietsRow.
 */
namespace dl_diets.DataObjects.ds_Diets {
	using C1.Data;
	
	
	public class DietsRow {
		
		private C1DataRow _c1DataRow;
		
		internal DietsRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null for a null row or for one whose full rowset name does not match the ds_Diets scope
		/// and the "Diets" view; callers must test the result.
		/// </summary>
		public static DietsRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_Diets", DietsRow.TableViewName))  {
			  return null;
			}
			return new DietsRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "Diets";
			}
		}
		
		/// <summary>
		/// Index 0 must stay aligned with the view's column order, because every accessor here is
		/// positional, not name-based.
		/// </summary>
		public int DietKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsDietKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetDietKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameDietKey {
			get {
				return "DietKey";
			}
		}

		public string DietDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsDietDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetDietDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameDietDesc {
			get {
				return "DietDesc";
			}
		}

		/// <summary>
		/// Unboxed as bool; a boxed value of any other type, such as an int 1, makes the cast throw
		/// InvalidCastException.
		/// </summary>
		public bool DietActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsDietActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetDietActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameDietActiveFlag {
			get {
				return "DietActiveFlag";
			}
		}

		public string DietExpl {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsDietExplNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDietExplNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameDietExpl {
			get {
				return "DietExpl";
			}
		}

		public int DietTypeKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsDietTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetDietTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameDietTypeKey {
			get {
				return "DietTypeKey";
			}
		}

		public bool DefaultFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsDefaultFlagNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetDefaultFlagNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDefaultFlag {
			get {
				return "DefaultFlag";
			}
		}
		
		/// <summary>
		/// Builds one fresh ds_Diets.DietStagesRow per child, in GetChildRows order. The wrappers
		/// point at the same rows, so edits through them change this diet's stage rows directly.
		/// </summary>
		public dl_diets.DataObjects.ds_Diets.DietStagesRow[] GetDietStagesRows() {
			C1.Data.C1DataRow[] c1DataRowArray = _c1DataRow.GetChildRows("Diets - DietStages");
			int j = c1DataRowArray.Length;
			dl_diets.DataObjects.ds_Diets.DietStagesRow[] dietStagesRowArray = new dl_diets.DataObjects.ds_Diets.DietStagesRow[j];
			for (int i = 0; i < j; i++) {
				dietStagesRowArray[i] = new dl_diets.DataObjects.ds_Diets.DietStagesRow(c1DataRowArray[i]);
			}
			return dietStagesRowArray;
		}
		
		/// <summary>
		/// Matches the literal in GetDietStagesRows and in ds_Diets.DietStagesRow.GetDietsRow;
		/// neither reads this property.
		/// </summary>
		public static string RelationNameDiets___DietStages {
			get {
				return "Diets - DietStages";
			}
		}
	}
}
