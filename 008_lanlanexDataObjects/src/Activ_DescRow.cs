/*
 * Wraps a row of the Activ_Desc rowset: a key at position 0 and a description text at position 1,
 * each with a typed get and set plus a null test and a clear method.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class Activ_DescRow {
	private C1DataRow _c1DataRow;
	internal Activ_DescRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	/// <summary>
	/// A null row, or a row of another rowset, gives null back.
	/// </summary>
	public static Activ_DescRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","Activ_Desc"))
			return null;
		return new Activ_DescRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "Activ_Desc"; } }
//ActivityEnergyKey - Int32,Int32,!Nullable
	public int ActivityEnergyKey {
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityEnergyKey { get { return "ActivityEnergyKey"; } }
//ActivDesc - String,String,!Nullable
	public string ActivDesc {
		// Although the column is marked not nullable, the string cast would pass a null object on
		// as null instead of throwing.
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsActivDescNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetActivDescNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameActivDesc { get { return "ActivDesc"; } }
}
}
