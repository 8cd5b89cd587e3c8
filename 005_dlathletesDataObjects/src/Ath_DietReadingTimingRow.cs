using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_DietReadingTiming rowset.
/// </summary>
public class Ath_DietReadingTimingRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; callers outside the assembly must go through Obj.
	/// </summary>
	internal Ath_DietReadingTimingRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_DietReadingTimingRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_DietReadingTimingRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or for a row whose rowset is not Ath_DietReadingTiming.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_DietReadingTiming"))? null: (new Ath_DietReadingTimingRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_DietReadingTiming"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName DietReadingTimingKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietReadingTimingKey [int] NOT NULL
	/// </remarks>
	public int DietReadingTimingKey
	{
		// Index 0 must follow the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsDietReadingTimingKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetDietReadingTimingKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameDietReadingTimingKey
		{ get { return "DietReadingTimingKey"; } }

//--- FieldName DietReadingTimingDesc
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(50) NOT NULL.
	/// </summary>
	/// <remarks>
	/// DietReadingTimingDesc [nvarchar](50) NOT NULL
	/// </remarks>
	public string DietReadingTimingDesc
	{
		// Declared NOT NULL, so a value is expected to be present. SetDietReadingTimingDescNull
		// still lets code clear it, and the store may then reject the row.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsDietReadingTimingDescNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetDietReadingTimingDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This must match the rowset's column name.
	/// </summary>
	public static string FieldNameDietReadingTimingDesc
		{ get { return "DietReadingTimingDesc"; } }
}
}
