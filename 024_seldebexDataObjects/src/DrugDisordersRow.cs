/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one DrugDisorders row, which links a drug to a disorder with a flag,
	/// notes and a sequence number. It can reach both parents, the Disorders row and the Drugs row.
	/// </summary>
	public class DrugDisordersRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DrugDisordersRow(C1.Data.C1DataRow dataRow) {
			// No validation of the row; only Obj checks the rowset name.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DrugDisordersRow Obj(C1.Data.C1DataRow dataRow) {
			// Null for a null row or a rowset name other than "DrugDisorders"; otherwise a new
			// wrapper.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DrugDisorders")) ? null : new DrugDisordersRow(dataRow);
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
				// Same literal as in Obj; keep them equal.
				return "DrugDisorders";
			}
		}
		/// <summary>
		/// The unboxing cast requires a boxed int; IsDrugDisorderKeyNull tests for an empty column.
		/// </summary>
		public int DrugDisorderKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.DrugDisorderKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.DrugDisorderKey), value);
			}
		}
		public bool IsDrugDisorderKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.DrugDisorderKey));
		}
		public void SetDrugDisorderKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.DrugDisorderKey));
		}
		public static string FieldNameDrugDisorderKey {
			get {
				return "DrugDisorderKey";
			}
		}
		/// <summary>
		/// The lowercase k is carried through the enum member and through the text FieldNameDrugkey
		/// returns, so code that looks the column up by name must use "Drugkey".
		/// </summary>
		public int Drugkey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.Drugkey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.Drugkey), value);
			}
		}
		public bool IsDrugkeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.Drugkey));
		}
		public void SetDrugkeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.Drugkey));
		}
		public static string FieldNameDrugkey {
			get {
				return "Drugkey";
			}
		}
		/// <summary>
		/// Spelled with a lowercase k like Drugkey; the enum member and FieldNameDisorderkey both
		/// use this spelling.
		/// </summary>
		public int Disorderkey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.Disorderkey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.Disorderkey), value);
			}
		}
		public bool IsDisorderkeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.Disorderkey));
		}
		public void SetDisorderkeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.Disorderkey));
		}
		public static string FieldNameDisorderkey {
			get {
				return "Disorderkey";
			}
		}
		/// <summary>
		/// The column must hold a boxed bool or the cast throws; an empty column is detected only
		/// through IsActiveFlagNull.
		/// </summary>
		public bool ActiveFlag {
			get {
				return (bool)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.ActiveFlag)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.ActiveFlag), value);
			}
		}
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.ActiveFlag));
		}
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.ActiveFlag));
		}
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		public string Notes {
			get {
				// A string cast; any other type held in the column throws InvalidCastException.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.Notes)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.Notes), value);
			}
		}
		public bool IsNotesNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.Notes));
		}
		public void SetNotesNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.Notes));
		}
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		/// <summary>
		/// SeqNbr is read and written as int with the same unboxing rule as the keys; this class
		/// keeps no ordering of its own.
		/// </summary>
		public int SeqNbr {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugDisordersTable.FieldName.SeqNbr)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugDisordersTable.FieldName.SeqNbr), value);
			}
		}
		public bool IsSeqNbrNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugDisordersTable.FieldName.SeqNbr));
		}
		public void SetSeqNbrNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugDisordersTable.FieldName.SeqNbr));
		}
		public static string FieldNameSeqNbr {
			get {
				return "SeqNbr";
			}
		}

		/*****************************Relations***************************/

		public DisordersRow GetDisordersRow(){
			// Walks the relation "Disorders - DrugDisorders" upward, the same name
			// DisordersRow.GetDrugDisordersRows uses downward; gives null when no parent matches.
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Disorders - DrugDisorders");			
			return (matchingDataRow == null ? null : new DisordersRow(matchingDataRow));
		}
		public DrugsRow GetDrugsRow(){
			// The second parent, reached through "Drugs - DrugDisorders"; it is independent of the
			// disorder lookup above and is also null when unmatched.
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Drugs - DrugDisorders");			
			return (matchingDataRow == null ? null : new DrugsRow(matchingDataRow));
		}

	}
}
