/*
 * Typed wrapper for a row of the Activ_MinMax rowset: an integer MinMaxKey at position 0 and a
 * MinMaxDesc string at position 1, read and written by index on the underlying C1DataRow.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class Activ_MinMaxRow {
	private C1DataRow _c1DataRow;
	internal Activ_MinMaxRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static Activ_MinMaxRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","Activ_MinMax"))
			return null;
		return new Activ_MinMaxRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	/// <summary>
	/// Obj checks rows against the literal "Activ_MinMax" rather than against this property, so a
	/// rename must change both.
	/// </summary>
	public static string TableName { get { return "Activ_MinMax"; } }
//MinMaxKey - Int32,Int32,!Nullable
	public int MinMaxKey {
		// The int cast requires a boxed Int32 at position 0.
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsMinMaxKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetMinMaxKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameMinMaxKey { get { return "MinMaxKey"; } }
//MinMaxDesc - String,String,!Nullable
	public string MinMaxDesc {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsMinMaxDescNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetMinMaxDescNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameMinMaxDesc { get { return "MinMaxDesc"; } }
}
}
