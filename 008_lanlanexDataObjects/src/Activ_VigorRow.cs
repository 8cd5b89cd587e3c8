/*
 * Wraps a row of the Activ_Vigor rowset: an integer key, two text columns and a single-precision
 * level, at positions 0 to 3. Properties cast what the row returns at their position, and setters
 * write the value back at that same position. Is...Null and Set...Null methods handle absent
 * values.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class Activ_VigorRow {
	private C1DataRow _c1DataRow;
	internal Activ_VigorRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static Activ_VigorRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","Activ_Vigor"))
			return null;
		return new Activ_VigorRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "Activ_Vigor"; } }
//VigorKey - Int32,Int32,!Nullable
	public int VigorKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsVigorKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetVigorKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameVigorKey { get { return "VigorKey"; } }
//VigorDesc - String,String,!Nullable
	public string VigorDesc {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsVigorDescNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetVigorDescNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameVigorDesc { get { return "VigorDesc"; } }
//Vigor - String,String,!Nullable
	public string Vigor {
		// Vigor and VigorDesc are separate columns, at positions 2 and 1. Because both are
		// strings, swapping the indexes would read the wrong text without any error.
		get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}
	public bool IsVigorNull() { return _c1DataRow.IsFieldValueNull(2); }
	public void SetVigorNull() { _c1DataRow.SetFieldValueNull(2); }
	public static string FieldNameVigor { get { return "Vigor"; } }
//METLevel - Single,Single,!Nullable
	public float METLevel {
		// The cast unboxes a Single exactly; if the row held the level as a Double, the float cast
		// would throw InvalidCastException instead of converting.
		get { return (float)_c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}
	public bool IsMETLevelNull() { return _c1DataRow.IsFieldValueNull(3); }
	public void SetMETLevelNull() { _c1DataRow.SetFieldValueNull(3); }
	public static string FieldNameMETLevel { get { return "METLevel"; } }
}
}
