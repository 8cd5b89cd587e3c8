using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_Diets rowset.
/// </summary>
public class Ath_DietsRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj is the checked entry point.
	/// </summary>
	internal Ath_DietsRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_DietsRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_DietsRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one from another rowset.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_Diets"))? null: (new Ath_DietsRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_Diets"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName DietKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietKey [int] NOT NULL
	/// </remarks>
	public int DietKey
	{
		// Index 0 must match the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsDietKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetDietKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameDietKey
		{ get { return "DietKey"; } }

//--- FieldName DietDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string DietDesc
	{
		// DietDesc is nullable; check IsDietDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsDietDescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetDietDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This must match the rowset's column name.
	/// </summary>
	public static string FieldNameDietDesc
		{ get { return "DietDesc"; } }
}
}
