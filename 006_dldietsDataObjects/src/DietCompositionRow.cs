/*
 * Gives typed access to one C1DataRow of the DietComposition table. Each property maps to a fixed
 * column, from 0 DietCompositionKey through 5 FactAmount. Obj is the checked way in. The internal
 * constructor skips that check, and the stage wrappers use it when they list their child rows.
 * Each field pairs a typed property with Is...Null and Set...Null methods, and GetDietStagesRow
 * climbs to the owning stage.
 */
namespace dl_diets.DataObjects {
	using C1.Data;
	
	
	public class DietCompositionRow {
		
		private C1DataRow _c1DataRow;
		
		/// <summary>
		/// Wraps the row without checking its rowset name; only code in this assembly can call it.
		/// </summary>
		internal DietCompositionRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one whose rowset is not "DietComposition" in the
		/// unnamed scope, so callers must test the result.
		/// </summary>
		public static DietCompositionRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", DietCompositionRow.TableName))  {
			  return null;
			}
			return new DietCompositionRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "DietComposition";
			}
		}
		
		/// <summary>
		/// Getters unbox the stored object with a direct cast, so its runtime type must be exactly
		/// int; a boxed long in column 0 would throw InvalidCastException.
		/// </summary>
		public int DietCompositionKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsDietCompositionKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetDietCompositionKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameDietCompositionKey {
			get {
				return "DietCompositionKey";
			}
		}

		public bool ActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		public int QualifierKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsQualifierKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetQualifierKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameQualifierKey {
			get {
				return "QualifierKey";
			}
		}

		public int DietStageKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsDietStageKeyNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDietStageKeyNull() {
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameDietStageKey {
			get {
				return "DietStageKey";
			}
		}

		public int FactKey {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsFactKeyNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetFactKeyNull() {
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameFactKey {
			get {
				return "FactKey";
			}
		}

		/// <summary>
		/// Column 5 is unboxed as float, so a value stored as a boxed double fails the cast instead
		/// of narrowing.
		/// </summary>
		public float FactAmount {
			get {
				return ((float)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsFactAmountNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetFactAmountNull() {
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameFactAmount {
			get {
				return "FactAmount";
			}
		}
		
		/// <summary>
		/// Finds the parent through the relation named "DietStages - DietComposition" and wraps it
		/// in a new DietStagesRow on each call; returns null when there is no parent.
		/// </summary>
		public DietStagesRow GetDietStagesRow() {
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("DietStages - DietComposition");
			if (c1DataRow == null)  {
			  return null;
			}
			return new DietStagesRow(c1DataRow);
		}
	}
}
