/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one Drug_disorders row, with a disorder key and name and no relation
	/// methods. Its columns match DisordersRow's first two, but it uses its own rowset name.
	/// </summary>
	public class Drug_disordersRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal Drug_disordersRow(C1.Data.C1DataRow dataRow) {
			// No check on the incoming row.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static Drug_disordersRow Obj(C1.Data.C1DataRow dataRow) {
			// Null for a null row or a full rowset name other than "Drug_disorders"; otherwise a
			// new wrapper.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","Drug_disorders")) ? null : new Drug_disordersRow(dataRow);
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
				// Must match the literal in Obj.
				return "Drug_disorders";
			}
		}
		/// <summary>
		/// The unboxing cast needs a boxed int; IsDisorderKeyNull tests for an empty column.
		/// </summary>
		public int DisorderKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)Drug_disordersTable.FieldName.DisorderKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_disordersTable.FieldName.DisorderKey), value);
			}
		}
		public bool IsDisorderKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_disordersTable.FieldName.DisorderKey));
		}
		public void SetDisorderKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_disordersTable.FieldName.DisorderKey));
		}
		public static string FieldNameDisorderKey {
			get {
				return "DisorderKey";
			}
		}
		public string DisorderName {
			get {
				// Throws InvalidCastException when the column holds something other than a string.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)Drug_disordersTable.FieldName.DisorderName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_disordersTable.FieldName.DisorderName), value);
			}
		}
		public bool IsDisorderNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_disordersTable.FieldName.DisorderName));
		}
		public void SetDisorderNameNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_disordersTable.FieldName.DisorderName));
		}
		public static string FieldNameDisorderName {
			get {
				return "DisorderName";
			}
		}
	}
}
