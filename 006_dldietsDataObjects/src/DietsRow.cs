/*
 * Gives typed access to one row of the Diets table, which sits between diet types and diet stages
 * in the relations it uses. GetDietTypesRow climbs "DietTypes - Diets" to the parent type, and
 * GetDietStagesRows descends "Diets - DietStages" to the stages. Properties map to fixed columns 0
 * DietKey, 1 DietDesc, 2 DietActiveFlag, 3 DietExpl, 4 DietTypeKey and 5 DefaultFlag, each with
 * Is...Null and Set...Null helpers. Obj checks the rowset name; DietTypesRow and DietStagesRow use
 * the internal constructor during navigation.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class DietsRow {
		
		private C1DataRow _c1DataRow;
		
		internal DietsRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null for a null row or for a row not in the "Diets" rowset of the unnamed scope; callers
		/// must check the result before use.
		/// </summary>
		public static DietsRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", DietsRow.TableName))  {
			  return null;
			}
			return new DietsRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Diets";
			}
		}
		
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

		/// <summary>
		/// The setter writes straight to the wrapped row through SetFieldValue; no check here ties
		/// the new key to an existing diet type.
		/// </summary>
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
		/// Creates one fresh DietStagesRow per child, in the order GetChildRows returns them; an
		/// empty child array gives an empty result.
		/// </summary>
		public DietStagesRow[] GetDietStagesRows() {
			C1.Data.C1DataRow[] c1DataRowArray = _c1DataRow.GetChildRows("Diets - DietStages");
			int j = c1DataRowArray.Length;
			DietStagesRow[] dietStagesRowArray = new DietStagesRow[j];
			for (int i = 0; i < j; i++) {
				dietStagesRowArray[i] = new DietStagesRow(c1DataRowArray[i]);
			}
			return dietStagesRowArray;
		}
		
		/// <summary>
		/// Same text as the literal in GetDietStagesRows and in DietStagesRow.GetDietsRow; those
		/// calls do not read this property.
		/// </summary>
		public static string RelationNameDiets___DietStages {
			get {
				return "Diets - DietStages";
			}
		}
		
		/// <summary>
		/// Returns null when the relation finds no parent; otherwise returns a new DietTypesRow
		/// around it on every call.
		/// </summary>
		public DietTypesRow GetDietTypesRow() {
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("DietTypes - Diets");
			if (c1DataRow == null)  {
			  return null;
			}
			return new DietTypesRow(c1DataRow);
		}
	}
}
