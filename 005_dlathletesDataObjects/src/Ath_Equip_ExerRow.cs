using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_Equip_Exer rowset.
/// </summary>
public class Ath_Equip_ExerRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj verifies the rowset.
	/// </summary>
	internal Ath_Equip_ExerRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_Equip_ExerRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_Equip_ExerRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one outside Ath_Equip_Exer.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_Equip_Exer"))? null: (new Ath_Equip_ExerRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_Equip_Exer"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName EquipmentExcerciseKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// EquipmentExcerciseKey [int] NOT NULL
	/// </remarks>
	public int EquipmentExcerciseKey
	{
		// The key's spelling follows the column name, so it must not be corrected here alone.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsEquipmentExcerciseKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetEquipmentExcerciseKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameEquipmentExcerciseKey
		{ get { return "EquipmentExcerciseKey"; } }

//--- FieldName Equipment_Desc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string Equipment_Desc
	{
		// Equipment_Desc is nullable; check IsEquipment_DescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsEquipment_DescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetEquipment_DescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// The column name holds a space ("Equipment Desc").
	/// </summary>
	public static string FieldNameEquipment_Desc
		{ get { return "Equipment Desc"; } }

//--- FieldName Exercise_Desc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string Exercise_Desc
	{
		// Exercise_Desc is nullable; check IsExercise_DescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}

	public bool IsExercise_DescNull()
		{ return _c1DataRow.IsFieldValueNull(2); }
	public void SetExercise_DescNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	/// <summary>
	/// The column name holds a space ("Exercise Desc").
	/// </summary>
	public static string FieldNameExercise_Desc
		{ get { return "Exercise Desc"; } }

//--- FieldName EquipmentExcerciseDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string EquipmentExcerciseDesc
	{
		// EquipmentExcerciseDesc is nullable; check IsEquipmentExcerciseDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}

	public bool IsEquipmentExcerciseDescNull()
		{ return _c1DataRow.IsFieldValueNull(3); }
	public void SetEquipmentExcerciseDescNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	public static string FieldNameEquipmentExcerciseDesc
		{ get { return "EquipmentExcerciseDesc"; } }
}
}
