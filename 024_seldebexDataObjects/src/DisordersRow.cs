/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one row of the Disorders rowset. Besides field access, it lists the row's
	/// children in two relations, DisorderImages and DrugDisorders.
	/// </summary>
	public class DisordersRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DisordersRow(C1.Data.C1DataRow dataRow) {
			// No validation; GetDisordersRow in DisorderImagesRow and DrugDisordersRow reaches
			// this constructor with parent rows the relation returned.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DisordersRow Obj(C1.Data.C1DataRow dataRow) {
			// Returns null unless the row exists and its full rowset name is "Disorders"; only
			// then is it wrapped.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","Disorders")) ? null : new DisordersRow(dataRow);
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
				// Must stay equal to the name checked in Obj.
				return "Disorders";
			}
		}
		/// <summary>
		/// The unboxing cast needs a boxed int in the column; call IsDisorderKeyNull first where
		/// the column may be empty.
		/// </summary>
		public int DisorderKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DisordersTable.FieldName.DisorderKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisordersTable.FieldName.DisorderKey), value);
			}
		}
		public bool IsDisorderKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisordersTable.FieldName.DisorderKey));
		}
		public void SetDisorderKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DisordersTable.FieldName.DisorderKey));
		}
		public static string FieldNameDisorderKey {
			get {
				return "DisorderKey";
			}
		}
		public string DisorderName {
			get {
				// A column holding any type other than string makes this cast throw
				// InvalidCastException.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DisordersTable.FieldName.DisorderName)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisordersTable.FieldName.DisorderName), value);
			}
		}
		public bool IsDisorderNameNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisordersTable.FieldName.DisorderName));
		}
		public void SetDisorderNameNull() {
			_c1DataRow.SetFieldValueNull(((int)DisordersTable.FieldName.DisorderName));
		}
		public static string FieldNameDisorderName {
			get {
				return "DisorderName";
			}
		}
		public string Notes {
			get {
				// The same string cast as DisorderName; a value that is not a string throws.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DisordersTable.FieldName.Notes)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisordersTable.FieldName.Notes), value);
			}
		}
		public bool IsNotesNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisordersTable.FieldName.Notes));
		}
		public void SetNotesNull() {
			_c1DataRow.SetFieldValueNull(((int)DisordersTable.FieldName.Notes));
		}
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		public string Causes {
			get {
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DisordersTable.FieldName.Causes)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DisordersTable.FieldName.Causes), value);
			}
		}
		public bool IsCausesNull() {
			return _c1DataRow.IsFieldValueNull(((int)DisordersTable.FieldName.Causes));
		}
		public void SetCausesNull() {
			_c1DataRow.SetFieldValueNull(((int)DisordersTable.FieldName.Causes));
		}
		public static string FieldNameCauses {
			get {
				return "Causes";
			}
		}

		/*****************************Relations***************************/

		public DisorderImagesRow[] GetDisorderImagesRows(){
			// Fetches the children through the relation name that
			// RelationNameDisorders___DisorderImages also returns.
			C1.Data.C1DataRow[] dataRows = _c1DataRow.GetChildRows("Disorders - DisorderImages");
			int numRows = dataRows.Length;
			// The array is sized to the child count, so a disorder with no images gets a
			// zero-length array, not null. The uint cast leaves a non-negative length unchanged.
			DisorderImagesRow[] rowArr = new DisorderImagesRow[(uint)numRows];
			for (int i = 0; i < numRows; i++) {
				// Children are wrapped in the order the row returned them: three children give
				// rowArr[0], rowArr[1] and rowArr[2], matching dataRows[0], dataRows[1] and
				// dataRows[2].
				rowArr[i] = new DisorderImagesRow(dataRows[i]);
			}
			return rowArr;
		}
		public static string RelationNameDisorders___DisorderImages {
			get {
				// Repeats the literal in GetDisorderImagesRows; a change to one without the other
				// breaks the lookup for callers that use this name.
				return "Disorders - DisorderImages";
			}
		}

		public DrugDisordersRow[] GetDrugDisordersRows(){
			// Same pattern over "Disorders - DrugDisorders"; DrugDisordersRow.GetDisordersRow
			// walks this relation back from child to parent.
			C1.Data.C1DataRow[] dataRows = _c1DataRow.GetChildRows("Disorders - DrugDisorders");
			int numRows = dataRows.Length;
			DrugDisordersRow[] rowArr = new DrugDisordersRow[(uint)numRows];
			for (int i = 0; i < numRows; i++) {
				rowArr[i] = new DrugDisordersRow(dataRows[i]);
			}
			return rowArr;
		}
		public static string RelationNameDisorders___DrugDisorders {
			get {
				// Must match the literal passed to GetChildRows in GetDrugDisordersRows.
				return "Disorders - DrugDisorders";
			}
		}

	}
}
