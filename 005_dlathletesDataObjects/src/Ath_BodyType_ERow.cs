using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_BodyType_E rowset.
/// </summary>
public class Ath_BodyType_ERow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj is the checked entry point.
	/// </summary>
	internal Ath_BodyType_ERow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_BodyType_ERow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_BodyType_ERow Obj(C1.Data.C1DataRow c1DataRow) {
		// Ath_BodyType_E and Ath_BodyTypes share the same columns, but this check keeps rows of
		// one from being wrapped as the other.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_BodyType_E"))? null: (new Ath_BodyType_ERow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_BodyType_E"; } }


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
		// Position 0 must stay in step with the rowset's column order.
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
		// BodyTypeDesc is nullable; check IsBodyTypeDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsBodyTypeDescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetBodyTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This must match the column name as it appears in the rowset.
	/// </summary>
	public static string FieldNameBodyTypeDesc
		{ get { return "BodyTypeDesc"; } }
}
}
