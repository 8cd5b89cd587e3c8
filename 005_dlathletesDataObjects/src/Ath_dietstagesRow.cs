using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_dietstages rowset.
/// </summary>
public class Ath_dietstagesRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj verifies the rowset.
	/// </summary>
	internal Ath_dietstagesRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_dietstagesRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_dietstagesRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one outside Ath_dietstages.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_dietstages"))? null: (new Ath_dietstagesRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_dietstages"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName DietStageKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietStageKey [int] NOT NULL
	/// </remarks>
	public int DietStageKey
	{
		// Index 0 must match the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsDietStageKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetDietStageKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameDietStageKey
		{ get { return "DietStageKey"; } }

//--- FieldName DietKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietKey [int] NOT NULL
	/// </remarks>
	public int DietKey
	{
		// DietKey is NOT NULL, so each stage is expected to carry a diet key.
		get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsDietKeyNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetDietKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	public static string FieldNameDietKey
		{ get { return "DietKey"; } }

//--- FieldName Diet_Stage
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string Diet_Stage
	{
		// Diet_Stage is nullable; check IsDiet_StageNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}

	public bool IsDiet_StageNull()
		{ return _c1DataRow.IsFieldValueNull(2); }
	public void SetDiet_StageNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	/// <summary>
	/// The column name holds a space ("Diet Stage").
	/// </summary>
	public static string FieldNameDiet_Stage
		{ get { return "Diet Stage"; } }

//--- FieldName StageNo
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// StageNo [int] NOT NULL
	/// </remarks>
	public int StageNo
	{
		// StageNo is NOT NULL in this rowset, so the getter is expected to find a value.
		get { return (int) _c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}

	public bool IsStageNoNull()
		{ return _c1DataRow.IsFieldValueNull(3); }
	public void SetStageNoNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	public static string FieldNameStageNo
		{ get { return "StageNo"; } }
}
}
