using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_elements rowset.
/// </summary>
public class Ath_elementsRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj is the checked entry point.
	/// </summary>
	internal Ath_elementsRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_elementsRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_elementsRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one from another rowset.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_elements"))? null: (new Ath_elementsRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_elements"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName ElementKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// ElementKey [int] NOT NULL
	/// </remarks>
	public int ElementKey
	{
		// Index 0 must match the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsElementKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetElementKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameElementKey
		{ get { return "ElementKey"; } }

//--- FieldName ElementDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string ElementDesc
	{
		// ElementDesc is nullable; check IsElementDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsElementDescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetElementDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This must match the rowset's column name.
	/// </summary>
	public static string FieldNameElementDesc
		{ get { return "ElementDesc"; } }
}
}
