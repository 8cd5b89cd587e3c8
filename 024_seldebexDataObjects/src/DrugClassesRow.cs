/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one DrugClasses row. It reads and writes the class key, name and active
	/// flag, and lists the Drugs rows under this class.
	/// </summary>
	public class DrugClassesRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DrugClassesRow(C1.Data.C1DataRow dataRow) {
			// No check here; only Obj compares the rowset name.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DrugClassesRow Obj(C1.Data.C1DataRow dataRow) {
			// Wraps the row only when it is non-null and its full rowset name is "DrugClasses";
			// otherwise the result is null.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DrugClasses")) ? null : new DrugClassesRow(dataRow);
		}
		/* Properties*/
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/*****************************Table and Field Names***************************/

		public static string TableName {
			get {
				// The literal Obj checks against; the two change together.
				return "DrugClasses";
			}
		}
		/// <summary>
		/// Reading needs a boxed int in the column; test IsDrugClassKeyNull first if the column can
		/// be empty.
		/// </summary>
		public int DrugClassKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugClassesTable.FieldName.DrugClassKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugClassesTable.FieldName.DrugClassKey), value);
			}
		}
		public bool IsDrugClassKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugClassesTable.FieldName.DrugClassKey));
		}
		public void SetDrugClassKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugClassesTable.FieldName.DrugClassKey));
		}
		public static string FieldNameDrugClassKey {
			get {
				return "DrugClassKey";
			}
		}
		public string DrugClassName {
			get {
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugClassesTable.FieldName.DrugClassName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugClassesTable.FieldName.DrugClassName), value);
			}
		}
		public bool IsDrugClassNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugClassesTable.FieldName.DrugClassName));
		}
		public void SetDrugClassNameNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugClassesTable.FieldName.DrugClassName));
		}
		public static string FieldNameDrugClassName {
			get {
				return "DrugClassName";
			}
		}
		public bool ActiveFlag {
			get {
				// Unboxing to bool throws unless the column holds a boxed bool.
				return (bool)(_c1DataRow.GetFieldValueNotNull(((int)DrugClassesTable.FieldName.ActiveFlag)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugClassesTable.FieldName.ActiveFlag), value);
			}
		}
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugClassesTable.FieldName.ActiveFlag));
		}
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugClassesTable.FieldName.ActiveFlag));
		}
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		/*****************************Relations***************************/

		public DrugsRow[] GetDrugsRows(){
			// Children come from the relation "DrugClasses - Drugs", the name
			// RelationNameDrugClasses___Drugs also returns.
			C1.Data.C1DataRow[] dataRows = _c1DataRow.GetChildRows("DrugClasses - Drugs");
			int numRows = dataRows.Length;
			// The result has exactly one slot per child row; a class with no drugs yields an empty
			// array rather than null.
			DrugsRow[] rowArr = new DrugsRow[(uint)numRows];
			for (int i = 0; i < numRows; i++) {
				// Each child is wrapped without DrugsRow.Obj's rowset check, keeping the order of
				// dataRows.
				rowArr[i] = new DrugsRow(dataRows[i]);
			}
			return rowArr;
		}
		public static string RelationNameDrugClasses___Drugs {
			get {
				// Must equal the literal used in GetDrugsRows.
				return "DrugClasses - Drugs";
			}
		}

	}
}
