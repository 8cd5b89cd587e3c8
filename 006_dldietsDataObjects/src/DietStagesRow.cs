/*
 * Gives typed access to one row of the DietStages table and follows its relations both ways. It
 * goes up to the owning diet through "Diets - DietStages" and down to its composition rows through
 * "DietStages - DietComposition". Properties map to fixed columns 0 DietStageKey, 1 DietKey, 2
 * ActiveFlag, 3 StageNo, 4 StageDesc and 5 Notes, each with Is...Null and Set...Null helpers. Obj
 * checks the rowset name before wrapping. The internal constructor does not check it, and
 * DietCompositionRow and DietsRow use it when they navigate here.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class DietStagesRow {
		
		private C1DataRow _c1DataRow;
		
		internal DietStagesRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null for a null row or for any row outside the "DietStages" rowset of the unnamed scope.
		/// </summary>
		public static DietStagesRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", DietStagesRow.TableName))  {
			  return null;
			}
			return new DietStagesRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "DietStages";
			}
		}
		
		public int DietStageKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsDietStageKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetDietStageKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameDietStageKey {
			get {
				return "DietStageKey";
			}
		}

		public int DietKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsDietKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetDietKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameDietKey {
			get {
				return "DietKey";
			}
		}

		public bool ActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		public int StageNo {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsStageNoNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetStageNoNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameStageNo {
			get {
				return "StageNo";
			}
		}

		/// <summary>
		/// Casting to string is a reference conversion, so a null returned by GetFieldValueNotNull
		/// comes back as null here, whereas the int and bool getters would throw when unboxing it.
		/// </summary>
		public string StageDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsStageDescNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetStageDescNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameStageDesc {
			get {
				return "StageDesc";
			}
		}

		public string Notes {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsNotesNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetNotesNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Returns null when no parent row exists; otherwise returns a fresh wrapper around the
		/// diet row.
		/// </summary>
		public DietsRow GetDietsRow() {
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("Diets - DietStages");
			if (c1DataRow == null)  {
			  return null;
			}
			return new DietsRow(c1DataRow);
		}
		
		/// <summary>
		/// Builds one new DietCompositionRow per entry returned by GetChildRows, keeping that
		/// order; the array length is taken from that result, so an empty child array gives an
		/// empty result.
		/// </summary>
		public DietCompositionRow[] GetDietCompositionRows() {
			C1.Data.C1DataRow[] c1DataRowArray = _c1DataRow.GetChildRows("DietStages - DietComposition");
			int j = c1DataRowArray.Length;
			DietCompositionRow[] dietCompositionRowArray = new DietCompositionRow[j];
			for (int i = 0; i < j; i++) {
				dietCompositionRowArray[i] = new DietCompositionRow(c1DataRowArray[i]);
			}
			return dietCompositionRowArray;
		}
		
		/// <summary>
		/// Matches the literal passed to GetChildRows above and to GetParentRow in
		/// DietCompositionRow; neither call reads this property.
		/// </summary>
		public static string RelationNameDietStages___DietComposition {
			get {
				return "DietStages - DietComposition";
			}
		}
	}
}
