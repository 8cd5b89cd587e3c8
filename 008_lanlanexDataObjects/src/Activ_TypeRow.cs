/*
 * Wraps a row of the Activ_Type rowset with a typed integer key at position 0 and a description
 * string at position 1. Obj is the checked entry point, and Row hands back the wrapped C1DataRow
 * for anything the wrapper lacks.
 */
using System;
using C1.Data;
namespace lanlanex.DataObjects {
public class Activ_TypeRow {
	private C1DataRow _c1DataRow;
	internal Activ_TypeRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
	public static Activ_TypeRow Obj(C1DataRow c1DataRow) {
		if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("","Activ_Type"))
			return null;
		return new Activ_TypeRow(c1DataRow);	}
	public C1DataRow Row { get { return _c1DataRow; } }
	public static string TableName { get { return "Activ_Type"; } }
//ActivityTypeKey - Int32,Int32,!Nullable
	public int ActivityTypeKey {
		// Unboxing to int throws on a null object, so a key that may be absent is tested with
		// IsActivityTypeKeyNull before it is read.
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	public bool IsActivityTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
	public static string FieldNameActivityTypeKey { get { return "ActivityTypeKey"; } }
//ActivityTypeDesc - String,String,!Nullable
	public string ActivityTypeDesc {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	public bool IsActivityTypeDescNull() { return _c1DataRow.IsFieldValueNull(1); }
	public void SetActivityTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }
	public static string FieldNameActivityTypeDesc { get { return "ActivityTypeDesc"; } }
}
}
