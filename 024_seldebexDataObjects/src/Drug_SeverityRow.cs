/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one Drug_Severity row, holding a key and a description, with no relation
	/// navigation.
	/// </summary>
	public class Drug_SeverityRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal Drug_SeverityRow(C1.Data.C1DataRow dataRow) {
			// Stores the row without any check.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static Drug_SeverityRow Obj(C1.Data.C1DataRow dataRow) {
			// Null for a null row or a full rowset name other than "Drug_Severity".
			return (dataRow == null || !dataRow.CheckFullRowsetName("","Drug_Severity")) ? null : new Drug_SeverityRow(dataRow);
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
				// Same literal as in Obj; keep them in step.
				return "Drug_Severity";
			}
		}
		/// <summary>
		/// Requires a boxed int in the column; IsSeverityKeyNull tests for empty first.
		/// </summary>
		public int SeverityKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)Drug_SeverityTable.FieldName.SeverityKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_SeverityTable.FieldName.SeverityKey), value);
			}
		}
		public bool IsSeverityKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_SeverityTable.FieldName.SeverityKey));
		}
		public void SetSeverityKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_SeverityTable.FieldName.SeverityKey));
		}
		public static string FieldNameSeverityKey {
			get {
				return "SeverityKey";
			}
		}
		public string SeverityDesc {
			get {
				// The string cast throws InvalidCastException for a non-string value.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)Drug_SeverityTable.FieldName.SeverityDesc)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_SeverityTable.FieldName.SeverityDesc), value);
			}
		}
		public bool IsSeverityDescNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_SeverityTable.FieldName.SeverityDesc));
		}
		public void SetSeverityDescNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_SeverityTable.FieldName.SeverityDesc));
		}
		public static string FieldNameSeverityDesc {
			get {
				return "SeverityDesc";
			}
		}
	}
}
