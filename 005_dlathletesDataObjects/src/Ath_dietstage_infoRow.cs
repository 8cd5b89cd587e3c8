using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_dietstage_info rowset.
/// </summary>
public class Ath_dietstage_infoRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal; the class is wrapped without a rowset check when reached by relation navigation.
	/// </summary>
	internal Ath_dietstage_infoRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_dietstage_infoRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_dietstage_infoRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one outside Ath_dietstage_info.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_dietstage_info"))? null: (new Ath_dietstage_infoRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_dietstage_info"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName AthleteDietStageKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// AthleteDietStageKey [int] NOT NULL
	/// </remarks>
	public int AthleteDietStageKey
	{
		// AthleteDietStageKey ties this row to its AthleteDietStages parent.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsAthleteDietStageKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetAthleteDietStageKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameAthleteDietStageKey
		{ get { return "AthleteDietStageKey"; } }

//--- FieldName DietStageKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NULL.
	/// </summary>
	public int DietStageKey
	{
		// Unlike in Ath_dietstagesRow, DietStageKey is nullable here, yet the int getter reads
		// through GetFieldValueNotNull. Check IsDietStageKeyNull first.
		get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsDietStageKeyNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetDietStageKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	public static string FieldNameDietStageKey
		{ get { return "DietStageKey"; } }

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
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NULL.
	/// </summary>
	public int StageNo
	{
		// StageNo is nullable here, unlike in Ath_dietstagesRow; test IsStageNoNull before reading
		// it as an int.
		get { return (int) _c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}

	public bool IsStageNoNull()
		{ return _c1DataRow.IsFieldValueNull(3); }
	public void SetStageNoNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	public static string FieldNameStageNo
		{ get { return "StageNo"; } }

//--- FieldName DietKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietKey [int] NOT NULL
	/// </remarks>
	public int DietKey
	{
		// DietKey sits at position 4 here but at position 1 in Ath_dietstagesRow, so indexes are
		// not shared between the classes.
		get { return (int) _c1DataRow.GetFieldValueNotNull(4); }
		set { _c1DataRow.SetFieldValue(4, value); }
	}

	public bool IsDietKeyNull()
		{ return _c1DataRow.IsFieldValueNull(4); }
	public void SetDietKeyNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	public static string FieldNameDietKey
		{ get { return "DietKey"; } }
	/// <summary>
	/// The relation string must match the schema's relation exactly.
	/// </summary>
	public AthleteDietStagesRow GetAthleteDietStagesRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow(@"AthleteDietStages - Ath_dietstage_info");
		// Returns null when no AthleteDietStages parent is found.
		return (c1DataRow == null)? null: new AthleteDietStagesRow(c1DataRow);
	}
}
}
