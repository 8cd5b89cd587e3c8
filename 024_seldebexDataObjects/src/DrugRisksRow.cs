/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one DrugRisks row, with a risk key, the drug's key, a description and an
	/// active flag, plus navigation to the parent Drugs row.
	/// </summary>
	public class DrugRisksRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DrugRisksRow(C1.Data.C1DataRow dataRow) {
			// No check; Obj is the checked way to wrap an arbitrary row.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DrugRisksRow Obj(C1.Data.C1DataRow dataRow) {
			// Wraps only a non-null row whose full rowset name is "DrugRisks"; otherwise null.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DrugRisks")) ? null : new DrugRisksRow(dataRow);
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
				// The literal Obj compares against; change both together.
				return "DrugRisks";
			}
		}
		/// <summary>
		/// Needs a boxed int in the column or the cast throws; IsDrugRiskKeyNull checks for an
		/// empty column.
		/// </summary>
		public int DrugRiskKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugRisksTable.FieldName.DrugRiskKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugRisksTable.FieldName.DrugRiskKey), value);
			}
		}
		public bool IsDrugRiskKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugRisksTable.FieldName.DrugRiskKey));
		}
		public void SetDrugRiskKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugRisksTable.FieldName.DrugRiskKey));
		}
		public static string FieldNameDrugRiskKey {
			get {
				return "DrugRiskKey";
			}
		}
		public int DrugKey {
			get {
				// DrugKey is unboxed to int like the risk key.
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugRisksTable.FieldName.DrugKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugRisksTable.FieldName.DrugKey), value);
			}
		}
		public bool IsDrugKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugRisksTable.FieldName.DrugKey));
		}
		public void SetDrugKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugRisksTable.FieldName.DrugKey));
		}
		public static string FieldNameDrugKey {
			get {
				return "DrugKey";
			}
		}
		public string DrugRiskDesc {
			get {
				// A non-string value in the column makes the string cast throw.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugRisksTable.FieldName.DrugRiskDesc)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugRisksTable.FieldName.DrugRiskDesc), value);
			}
		}
		public bool IsDrugRiskDescNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugRisksTable.FieldName.DrugRiskDesc));
		}
		public void SetDrugRiskDescNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugRisksTable.FieldName.DrugRiskDesc));
		}
		public static string FieldNameDrugRiskDesc {
			get {
				return "DrugRiskDesc";
			}
		}
		/// <summary>
		/// The bool unboxing throws unless the column holds a boxed bool; test IsActiveFlagNull for
		/// empty values.
		/// </summary>
		public bool ActiveFlag {
			get {
				return (bool)(_c1DataRow.GetFieldValueNotNull(((int)DrugRisksTable.FieldName.ActiveFlag)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugRisksTable.FieldName.ActiveFlag), value);
			}
		}
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugRisksTable.FieldName.ActiveFlag));
		}
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugRisksTable.FieldName.ActiveFlag));
		}
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		/*****************************Relations***************************/

		public DrugsRow GetDrugsRow(){
			// Follows the relation "Drugs - DrugRisks" to the owner; gives null when none matches,
			// else a DrugsRow built without Obj's check.
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Drugs - DrugRisks");			
			return (matchingDataRow == null ? null : new DrugsRow(matchingDataRow));
		}

	}
}
