/*
 * Gives typed access to one DietStages row as seen through the ds_Diets scope. It has the same six
 * positional columns as the top-level DietStagesRow, each with Is...Null and Set...Null helpers.
 * Obj accepts a row only if its full rowset name matches "ds_Diets" with the table view
 * "DietStages". GetDietsRow climbs "Diets - DietStages" to a ds_Diets.DietsRow.
 * GetDietCompositionRows descends "DietStages - DietComposition" and wraps the children in the
 * top-level dl_diets.DataObjects.DietCompositionRow.
 */
namespace dl_diets.DataObjects.ds_Diets {
	using C1.Data;
	
	
	public class DietStagesRow {
		
		/// <summary>
		/// The wrapped row; every property reads and writes it in place, so two wrappers over one
		/// row see each other's changes.
		/// </summary>
		private C1DataRow _c1DataRow;
		
		internal DietStagesRow(C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Checks the "ds_Diets" scope instead of the empty scope used by the top-level wrappers; a
		/// null or non-matching row gives null.
		/// </summary>
		public static DietStagesRow Obj(C1DataRow c1DataRow) {
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_Diets", DietStagesRow.TableViewName))  {
			  return null;
			}
			return new DietStagesRow(c1DataRow);
		}
		
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		/// <summary>
		/// Named TableViewName instead of TableName; it is the name passed to Obj's rowset check.
		/// </summary>
		public static string TableViewName {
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
		/// Returns the ds_Diets.DietsRow wrapper, not the top-level DietsRow; returns null when no
		/// parent exists.
		/// </summary>
		public dl_diets.DataObjects.ds_Diets.DietsRow GetDietsRow() {
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("Diets - DietStages");
			if (c1DataRow == null)  {
			  return null;
			}
			return new dl_diets.DataObjects.ds_Diets.DietsRow(c1DataRow);
		}
		
		/// <summary>
		/// Children go straight into DietCompositionRow through its internal constructor, so they
		/// skip the rowset-name check in that class's Obj; the array length equals the child count.
		/// </summary>
		public dl_diets.DataObjects.DietCompositionRow[] GetDietCompositionRows() {
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("DietStages - DietComposition");
			dl_diets.DataObjects.DietCompositionRow[] o = new dl_diets.DataObjects.DietCompositionRow[c1DataRows.Length];
			for (int i = 0; i < c1DataRows.Length; i++) {
				o[i] = new dl_diets.DataObjects.DietCompositionRow(c1DataRows[i]);
			}
			return o;
		}
		
		public static string RelationNameDietStages___DietComposition {
			get {
				return "DietStages - DietComposition";
			}
		}
	}
}
