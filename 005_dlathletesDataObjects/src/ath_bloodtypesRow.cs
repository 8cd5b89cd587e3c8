using System;

using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from ath_bloodtypes rowset.
/// </summary>
public class ath_bloodtypesRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; public callers go through Obj, which verifies the rowset.
	/// </summary>
	internal ath_bloodtypesRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a ath_bloodtypesRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static ath_bloodtypesRow Obj(C1.Data.C1DataRow c1DataRow) {
		// The rowset name is lower case here, and the check compares it against this exact string.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "ath_bloodtypes"))? null: (new ath_bloodtypesRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"ath_bloodtypes"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName BloodTypeKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// BloodTypeKey [int] NOT NULL
	/// </remarks>
	public int BloodTypeKey
	{
		// The value is read at position 0, so this index must follow the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsBloodTypeKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetBloodTypeKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameBloodTypeKey
		{ get { return "BloodTypeKey"; } }

//--- FieldName Blood_Type
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string Blood_Type
	{
		// Blood_Type is nullable; test IsBlood_TypeNull before reading it.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsBlood_TypeNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetBlood_TypeNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// The column name holds a space ("Blood Type"), unlike the property name, so code that looks
	/// fields up by name must use this string.
	/// </summary>
	public static string FieldNameBlood_Type
		{ get { return "Blood Type"; } }
}
}
