/*****************************Imports and namespaces, if any from -Base.cs file***************************/


namespace seldebex.DataObjects
{
	/// <summary>
	/// Typed wrapper over one DrugBenefits row. It reads and writes key, flag and description
	/// columns, and reaches the owning Drugs row through a parent relation.
	/// </summary>
	public class DrugBenefitsRow
	{
		/*****************************Declarations from -Base.cs file***************************/

		C1.Data.C1DataRow _c1DataRow;

		/*****************************C1DataRow Factory***************************/

		/* Constructor*/
		internal DrugBenefitsRow(C1.Data.C1DataRow dataRow) {
			// Stores the row unchecked; only Obj compares the rowset name.
			_c1DataRow = dataRow;
		}
		/* Instance Creation*/
		public static DrugBenefitsRow Obj(C1.Data.C1DataRow dataRow) {
			// Null for a null row or a row from any rowset other than "DrugBenefits"; otherwise a
			// new wrapper.
			return (dataRow == null || !dataRow.CheckFullRowsetName("","DrugBenefits")) ? null : new DrugBenefitsRow(dataRow);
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
				// Keep equal to the name tested in Obj.
				return "DrugBenefits";
			}
		}
		/// <summary>
		/// The getter needs a boxed int in the column or the unboxing cast throws;
		/// IsDrugBenefitKeyNull tests for an empty column first.
		/// </summary>
		public int DrugBenefitKey {
			get {
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugBenefitsTable.FieldName.DrugBenefitKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugBenefitsTable.FieldName.DrugBenefitKey), value);
			}
		}
		public bool IsDrugBenefitKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugBenefitKey));
		}
		public void SetDrugBenefitKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugBenefitKey));
		}
		public static string FieldNameDrugBenefitKey {
			get {
				return "DrugBenefitKey";
			}
		}
		public int DrugKey {
			get {
				// DrugKey holds the int the parent Drugs row is linked by, read with the same
				// unboxing rule.
				return (int)(_c1DataRow.GetFieldValueNotNull(((int)DrugBenefitsTable.FieldName.DrugKey)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugBenefitsTable.FieldName.DrugKey), value);
			}
		}
		public bool IsDrugKeyNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugKey));
		}
		public void SetDrugKeyNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugKey));
		}
		public static string FieldNameDrugKey {
			get {
				return "DrugKey";
			}
		}
		/// <summary>
		/// Unboxing to bool needs a boxed bool in the column; an empty column must be tested with
		/// IsActiveFlagNull, since a non-nullable bool cannot carry null.
		/// </summary>
		public bool ActiveFlag {
			get {
				return (bool)(_c1DataRow.GetFieldValueNotNull(((int)DrugBenefitsTable.FieldName.ActiveFlag)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugBenefitsTable.FieldName.ActiveFlag), value);
			}
		}
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugBenefitsTable.FieldName.ActiveFlag));
		}
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugBenefitsTable.FieldName.ActiveFlag));
		}
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		public string DrugBenefitDesc {
			get {
				// The string cast throws InvalidCastException if the column holds a non-string
				// value.
				return (string)(_c1DataRow.GetFieldValueNotNull(((int)DrugBenefitsTable.FieldName.DrugBenefitDesc)));
			}
			set {
				_c1DataRow.SetFieldValue(((int)DrugBenefitsTable.FieldName.DrugBenefitDesc), value);
			}
		}
		public bool IsDrugBenefitDescNull() {
			return _c1DataRow.IsFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugBenefitDesc));
		}
		public void SetDrugBenefitDescNull() {
			_c1DataRow.SetFieldValueNull(((int)DrugBenefitsTable.FieldName.DrugBenefitDesc));
		}
		public static string FieldNameDrugBenefitDesc {
			get {
				return "DrugBenefitDesc";
			}
		}

		/*****************************Relations***************************/

		public DrugsRow GetDrugsRow(){
			// Looks up the parent through the relation "Drugs - DrugBenefits".
			C1.Data.C1DataRow matchingDataRow = _c1DataRow.GetParentRow("Drugs - DrugBenefits");			
			// Returns null when no parent matches; otherwise it wraps the parent with DrugsRow's
			// internal constructor, so no rowset-name check is made.
			return (matchingDataRow == null ? null : new DrugsRow(matchingDataRow));
		}

	}
}
