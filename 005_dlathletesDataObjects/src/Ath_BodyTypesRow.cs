using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_BodyTypes rowset.
/// </summary>
public class Ath_BodyTypesRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj verifies the rowset before wrapping.
	/// </summary>
	internal Ath_BodyTypesRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_BodyTypesRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_BodyTypesRow Obj(C1.Data.C1DataRow c1DataRow) {
		// The layout matches Ath_BodyType_ERow, but a row is accepted here only if it belongs to
		// the Ath_BodyTypes rowset.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_BodyTypes"))? null: (new Ath_BodyTypesRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_BodyTypes"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName BodyTypeKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// BodyTypeKey [int] NOT NULL
	/// </remarks>
	public int BodyTypeKey
	{
		// The column is read by position; index 0 must match the rowset layout.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsBodyTypeKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetBodyTypeKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameBodyTypeKey
		{ get { return "BodyTypeKey"; } }

//--- FieldName BodyTypeDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(50) NULL.
	/// </summary>
	/// <remarks>
	/// BodyTypeDesc [nvarchar](50) NULL
	/// </remarks>
	public string BodyTypeDesc
	{
		// The column is nullable; call IsBodyTypeDescNull before this getter.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsBodyTypeDescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetBodyTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This must match the rowset's column name for lookups by name.
	/// </summary>
	public static string FieldNameBodyTypeDesc
		{ get { return "BodyTypeDesc"; } }
}
}
