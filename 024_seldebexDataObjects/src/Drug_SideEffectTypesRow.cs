/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one Drug_SideEffectTypes row, with a key and a description; it has no
	/// relation methods.
	/// </summary>
	public class Drug_SideEffectTypesRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal Drug_SideEffectTypesRow(C1.Data.C1DataRow dataRow) {
			// No validation; Obj is where the rowset name is checked.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static Drug_SideEffectTypesRow Obj(C1.Data.C1DataRow dataRow) {
			// Gives null unless the row is non-null and its full rowset name is
			// "Drug_SideEffectTypes".
			return (dataRow == null || !dataRow.CheckFullRowsetName("","Drug_SideEffectTypes")) ? null : new Drug_SideEffectTypesRow(dataRow);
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
				// Must equal the literal in Obj.
				return "Drug_SideEffectTypes";
			}
		}
		/// <summary>
		/// Reading unboxes to int and throws for a value of another type; check
		/// IsSideEffectTypeKeyNull where the column may be empty.
		/// </summary>
		public int SideEffectTypeKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeKey), value);
			}
		}
		public bool IsSideEffectTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeKey));
		}
		public void SetSideEffectTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeKey));
		}
		public static string FieldNameSideEffectTypeKey {
			get {
				return "SideEffectTypeKey";
			}
		}
		public string SideEffectTypeDesc {
			get {
				// A string cast; any other stored type throws.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeDesc)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeDesc), value);
			}
		}
		public bool IsSideEffectTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeDesc));
		}
		public void SetSideEffectTypeDescNull() {
			_c1DataRow.SetFieldValueNull(((int)Drug_SideEffectTypesTable.FieldName.SideEffectTypeDesc));
		}
		public static string FieldNameSideEffectTypeDesc {
			get {
				return "SideEffectTypeDesc";
			}
		}
	}
}
