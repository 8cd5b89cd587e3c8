/*
 * Wraps rows of the ds_drug_setup data set's Disorders, DrugClasses and DisorderImages table views
 * in typed classes over C1.Data's C1DataRow. Each wrapper holds one row and reads or writes its
 * fields by fixed column ordinal, casting to the property type, with Is...Null and Set...Null
 * methods beside each field. Disorders and DisorderImages are linked by the relation named
 * "Disorders - DisorderImages", which the wrappers walk in both directions to return wrapped child
 * or parent rows.
 */
namespace seldebex.DataObjects.ds_drug_setup
{
using System.Data.SqlClient;
using C1.Data;

public class DisordersRow {
	/// <summary>
	/// Skips the rowset check that Obj performs; it is internal so that relation navigation such as
	/// DisorderImagesRow.GetDisordersRow can wrap rows it got from the relation.
	/// </summary>
	internal DisordersRow(C1DataRow row) {
		_c1DataRow = row;
	}
	/// <summary>
	/// Checked factory: returns null when row is null or when CheckFullRowsetName does not place it
	/// in the Disorders view of ds_drug_setup, so a DrugClasses row passed here yields null rather
	/// than a wrapper over the wrong columns.
	/// </summary>
	public static DisordersRow Obj(C1DataRow row) {
		if ((object)row == null || (!row.CheckFullRowsetName("ds_drug_setup", "Disorders"))) return null;
		return new DisordersRow(row);
	}

	private C1DataRow _c1DataRow;

	public C1DataRow Row { get { return _c1DataRow; } }

	public static string TableViewName { get { return "Disorders"; } }

	/// <summary>
	/// Ordinals 0 to 3 in this class must match the column order of the Disorders view; if the
	/// columns were reordered, each property would read a different field, and a cast would throw
	/// InvalidCastException wherever the stored type differs.
	/// </summary>
	public int DisorderKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}
	public bool IsDisorderKeyNull() {
		return _c1DataRow.IsFieldValueNull(0);
	}
	public void SetDisorderKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	public static string FieldNameDisorderKey { get { return "DisorderKey"; } }

	public string DisorderName {
		get { return (string)(_c1DataRow.GetFieldValueNotNull(1)); }
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}
	public bool IsDisorderNameNull() {
		return _c1DataRow.IsFieldValueNull(1);
	}
	public void SetDisorderNameNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	public static string FieldNameDisorderName { get { return "DisorderName"; } }

	public string Notes {
		get { return (string)(_c1DataRow.GetFieldValueNotNull(2)); }
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}
	public bool IsNotesNull() {
		return _c1DataRow.IsFieldValueNull(2);
	}
	public void SetNotesNull() {
		_c1DataRow.SetFieldValueNull(2);
	}
	public static string FieldNameNotes { get { return "Notes"; } }

	public string Causes {
		get { return (string)(_c1DataRow.GetFieldValueNotNull(3)); }
		set { _c1DataRow.SetFieldValue(3, (object)value); }
	}
	public bool IsCausesNull() {
		return _c1DataRow.IsFieldValueNull(3);
	}
	public void SetCausesNull() {
		_c1DataRow.SetFieldValueNull(3);
	}
	public static string FieldNameCauses { get { return "Causes"; } }

	/// <summary>
	/// Looks up the children by relation name, then wraps each one in a DisorderImagesRow without
	/// Obj's rowset check; when there are no child rows, n is 0 and an empty array is returned.
	/// </summary>
	public DisorderImagesRow[] GetDisorderImagesRows() {
		C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Disorders - DisorderImages");
		int n = c1DataRows.Length;
		DisorderImagesRow[] r = new DisorderImagesRow[n];
		for (int i = 0; i < n; ++i) {
			r[i] = new DisorderImagesRow(c1DataRows[i]);
		}
		return r;
	}
	/// <summary>
	/// Exposes the same literal that GetDisorderImagesRows and DisorderImagesRow.GetDisordersRow
	/// pass to C1.Data, so callers can name the relation without retyping it.
	/// </summary>
	public static string RelationNameDisorders___DisorderImages { get { return "Disorders - DisorderImages"; } }
}

public class DrugClassesRow {
	internal DrugClassesRow(C1DataRow row) {
		_c1DataRow = row;
	}
	/// <summary>
	/// Accepts only rows of the DrugClasses view in ds_drug_setup; a Drug_classes row from ds_drugs
	/// fails this check and yields null.
	/// </summary>
	public static DrugClassesRow Obj(C1DataRow row) {
		if ((object)row == null || (!row.CheckFullRowsetName("ds_drug_setup", "DrugClasses"))) return null;
		return new DrugClassesRow(row);
	}

	private C1DataRow _c1DataRow;

	public C1DataRow Row { get { return _c1DataRow; } }

	public static string TableViewName { get { return "DrugClasses"; } }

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
}

public class DisorderImagesRow {
	internal DisorderImagesRow(C1DataRow row) {
		_c1DataRow = row;
	}
	/// <summary>
	/// Same checked factory as DisordersRow.Obj, but it requires the DisorderImages view.
	/// </summary>
	public static DisorderImagesRow Obj(C1DataRow row) {
		if ((object)row == null || (!row.CheckFullRowsetName("ds_drug_setup", "DisorderImages"))) return null;
		return new DisorderImagesRow(row);
	}

	private C1DataRow _c1DataRow;

	public C1DataRow Row { get { return _c1DataRow; } }

	public static string TableViewName { get { return "DisorderImages"; } }

	public int DisorderImageKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(0)); }
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}
	public bool IsDisorderImageKeyNull() {
		return _c1DataRow.IsFieldValueNull(0);
	}
	public void SetDisorderImageKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	public static string FieldNameDisorderImageKey { get { return "DisorderImageKey"; } }

	/// <summary>
	/// GetDisordersRow does not read this field; it finds the parent through the named relation.
	/// </summary>
	public int DisorderKey {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(1)); }
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}
	public bool IsDisorderKeyNull() {
		return _c1DataRow.IsFieldValueNull(1);
	}
	public void SetDisorderKeyNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	public static string FieldNameDisorderKey { get { return "DisorderKey"; } }

	public byte[] DisorderImage {
		get { return (byte[])(_c1DataRow.GetFieldValueNotNull(2)); }
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}
	public bool IsDisorderImageNull() {
		return _c1DataRow.IsFieldValueNull(2);
	}
	public void SetDisorderImageNull() {
		_c1DataRow.SetFieldValueNull(2);
	}
	public static string FieldNameDisorderImage { get { return "DisorderImage"; } }

	public int ImageName {
		get { return (int)(_c1DataRow.GetFieldValueNotNull(3)); }
		set { _c1DataRow.SetFieldValue(3, (object)value); }
	}
	public bool IsImageNameNull() {
		return _c1DataRow.IsFieldValueNull(3);
	}
	public void SetImageNameNull() {
		_c1DataRow.SetFieldValueNull(3);
	}
	public static string FieldNameImageName { get { return "ImageName"; } }

	/// <summary>
	/// Walks the same relation from the child side; when GetParentRow returns no parent, the method
	/// returns null instead of a wrapper.
	/// </summary>
	public DisordersRow GetDisordersRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow("Disorders - DisorderImages");
		return ((object)c1DataRow == null) ? null : new DisordersRow(c1DataRow);
	}
}

}
