/*
 * Wraps rows of the ds_drugs data set's DrugBenefits and Drug_classes table views as typed objects
 * over C1.Data's C1DataRow. Each field is read and written by a fixed column ordinal, with
 * Is...Null and Set...Null helpers beside it. A DrugBenefitsRow reaches its parent row through the
 * relation named "Drugs - DrugBenefits", while Drug_classesRow has no relation methods.
 */
namespace seldebex.DataObjects.ds_drugs
{
using System.Data.SqlClient;
using C1.Data;

public class DrugBenefitsRow {
	internal DrugBenefitsRow(C1DataRow row) {
		_c1DataRow = row;
	}
	/// <summary>
	/// Returns null for a null row or for one that CheckFullRowsetName does not place in the
	/// DrugBenefits view of ds_drugs; only rows that pass both tests are wrapped.
	/// </summary>
	public static DrugBenefitsRow Obj(C1DataRow row) {
		if ((object)row == null || (!row.CheckFullRowsetName("ds_drugs", "DrugBenefits"))) return null;
		return new DrugBenefitsRow(row);
	}

	private C1DataRow _c1DataRow;

	public C1DataRow Row { get { return _c1DataRow; } }

	public static string TableViewName { get { return "DrugBenefits"; } }

	public int DrugBenefitKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}
	public bool IsDrugBenefitKeyNull() {
		return _c1DataRow.IsFieldValueNull(0);
	}
	public void SetDrugBenefitKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	public static string FieldNameDrugBenefitKey { get { return "DrugBenefitKey"; } }

	/// <summary>
	/// GetDrugsRow does not read this field; it finds the parent through the named relation.
	/// </summary>
	public int DrugKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(1)); }
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}
	public bool IsDrugKeyNull() {
		return _c1DataRow.IsFieldValueNull(1);
	}
	public void SetDrugKeyNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	public static string FieldNameDrugKey { get { return "DrugKey"; } }

	public bool ActiveFlag {
		get { return (bool)(_c1DataRow.GetFieldValueNotNull(2)); }
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}
	public bool IsActiveFlagNull() {
		return _c1DataRow.IsFieldValueNull(2);
	}
	public void SetActiveFlagNull() {
		_c1DataRow.SetFieldValueNull(2);
	}
	public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

	public string DrugBenefitDesc {
		get { return (string)(_c1DataRow.GetFieldValueNotNull(3)); }
		set { _c1DataRow.SetFieldValue(3, (object)value); }
	}
	public bool IsDrugBenefitDescNull() {
		return _c1DataRow.IsFieldValueNull(3);
	}
	public void SetDrugBenefitDescNull() {
		_c1DataRow.SetFieldValueNull(3);
	}
	public static string FieldNameDrugBenefitDesc { get { return "DrugBenefitDesc"; } }

	/// <summary>
	/// Wraps the parent through DrugsRow's constructor without an Obj rowset check, and returns
	/// null when GetParentRow finds no parent for this benefit.
	/// </summary>
	public DrugsRow GetDrugsRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow("Drugs - DrugBenefits");
		return ((object)c1DataRow == null) ? null : new DrugsRow(c1DataRow);
	}
}

public class Drug_classesRow {
	internal Drug_classesRow(C1DataRow row) {
		_c1DataRow = row;
	}
	/// <summary>
	/// Checks for the Drug_classes view of ds_drugs, so it rejects DrugClasses rows from
	/// ds_drug_setup even though both classes read DrugClassKey and DrugClassName at ordinals 0 and
	/// 1.
	/// </summary>
	public static Drug_classesRow Obj(C1DataRow row) {
		if ((object)row == null || (!row.CheckFullRowsetName("ds_drugs", "Drug_classes"))) return null;
		return new Drug_classesRow(row);
	}

	private C1DataRow _c1DataRow;

	public C1DataRow Row { get { return _c1DataRow; } }

	public static string TableViewName { get { return "Drug_classes"; } }

	public int DrugClassKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}
	public bool IsDrugClassKeyNull() {
		return _c1DataRow.IsFieldValueNull(0);
	}
	public void SetDrugClassKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	public static string FieldNameDrugClassKey { get { return "DrugClassKey"; } }

	public string DrugClassName {
		get { return (string)(_c1DataRow.GetFieldValueNotNull(1)); }
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}
	public bool IsDrugClassNameNull() {
		return _c1DataRow.IsFieldValueNull(1);
	}
	public void SetDrugClassNameNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	public static string FieldNameDrugClassName { get { return "DrugClassName"; } }
}

}
