using System;

using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_DietReadingTypes rowset.
/// </summary>
public class Ath_DietReadingTypesRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal; it is also used by Ath_AthleteInfoRow's child navigator without a rowset check.
	/// </summary>
	internal Ath_DietReadingTypesRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_DietReadingTypesRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_DietReadingTypesRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one that is not from Ath_DietReadingTypes.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_DietReadingTypes"))? null: (new Ath_DietReadingTypesRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_DietReadingTypes"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName AthleteKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// AthleteKey [int] NOT NULL
	/// </remarks>
	public int AthleteKey
	{
		// AthleteKey links this row to its parent athlete through the relation used by
		// GetAth_AthleteInfoRow.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsAthleteKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetAthleteKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameAthleteKey
		{ get { return "AthleteKey"; } }

//--- FieldName ReadingTypeUOMKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// ReadingTypeUOMKey [int] NOT NULL
	/// </remarks>
	public int ReadingTypeUOMKey
	{
		// Position 1 must stay in step with the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsReadingTypeUOMKeyNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetReadingTypeUOMKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	public static string FieldNameReadingTypeUOMKey
		{ get { return "ReadingTypeUOMKey"; } }

//--- FieldName ReadingTypeDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an varchar(50) NULL.
	/// </summary>
	public string ReadingTypeDesc
	{
		// ReadingTypeDesc is nullable; test IsReadingTypeDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}

	public bool IsReadingTypeDescNull()
		{ return _c1DataRow.IsFieldValueNull(2); }
	public void SetReadingTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	public static string FieldNameReadingTypeDesc
		{ get { return "ReadingTypeDesc"; } }

//--- FieldName UOMDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(20) NULL.
	/// </summary>
	public string UOMDesc
	{
		// UOMDesc is nullable; test IsUOMDescNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
		set { _c1DataRow.SetFieldValue(3, value); }
	}

	public bool IsUOMDescNull()
		{ return _c1DataRow.IsFieldValueNull(3); }
	public void SetUOMDescNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	public static string FieldNameUOMDesc
		{ get { return "UOMDesc"; } }

//--- FieldName Reading_Type
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string Reading_Type
	{
		// Reading_Type is nullable; test IsReading_TypeNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
		set { _c1DataRow.SetFieldValue(4, value); }
	}

	public bool IsReading_TypeNull()
		{ return _c1DataRow.IsFieldValueNull(4); }
	public void SetReading_TypeNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	/// <summary>
	/// The column name holds a space ("Reading Type"), unlike the property name.
	/// </summary>
	public static string FieldNameReading_Type
		{ get { return "Reading Type"; } }
	/// <summary>
	/// The relation string must equal the one used on the parent side in Ath_AthleteInfoRow.
	/// </summary>
	public Ath_AthleteInfoRow GetAth_AthleteInfoRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow(@"Ath_AthleteInfo - Ath_DietReadingTypes");
		// Returns null when the parent row is not found.
		return (c1DataRow == null)? null: new Ath_AthleteInfoRow(c1DataRow);
	}
}
}
