/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one Drug_classes row. It has the same key and name columns as
	/// DrugClassesRow, but it checks a different rowset name and offers no active flag or
	/// relations.
	/// </summary>
	public class Drug_classesRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal Drug_classesRow(C1.Data.C1DataRow dataRow) {
			// Stores the row unchecked.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static Drug_classesRow Obj(C1.Data.C1DataRow dataRow) {
			// Case matters as written: only a row whose full rowset name matches "Drug_classes" is
			// wrapped, and any other row, or null, yields null.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","Drug_classes")) ? null : new Drug_classesRow(dataRow);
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
				// The same literal as in Obj; keep them equal.
				return "Drug_classes";
			}
		}
		/// <summary>
		/// Needs a boxed int in the column; IsDrugClassKeyNull tests for empty first.
		/// </summary>
		public int DrugClassKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)Drug_classesTable.FieldName.DrugClassKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_classesTable.FieldName.DrugClassKey), value);
			}
		}
		public bool IsDrugClassKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_classesTable.FieldName.DrugClassKey));
		}
		public void SetDrugClassKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_classesTable.FieldName.DrugClassKey));
		}
		public static string FieldNameDrugClassKey {
			get {
				return "DrugClassKey";
			}
		}
		public string DrugClassName {
			get {
				// The string cast throws InvalidCastException for a non-string value.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)Drug_classesTable.FieldName.DrugClassName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_classesTable.FieldName.DrugClassName), value);
			}
		}
		public bool IsDrugClassNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_classesTable.FieldName.DrugClassName));
		}
		public void SetDrugClassNameNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_classesTable.FieldName.DrugClassName));
		}
		public static string FieldNameDrugClassName {
			get {
				return "DrugClassName";
			}
		}
	}
}
