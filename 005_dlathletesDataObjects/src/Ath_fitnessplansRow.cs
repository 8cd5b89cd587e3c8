using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_fitnessplans rowset.
/// </summary>
public class Ath_fitnessplansRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; Obj is the checked entry point.
	/// </summary>
	internal Ath_fitnessplansRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_fitnessplansRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_fitnessplansRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null for a null row or one outside Ath_fitnessplans.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_fitnessplans"))? null: (new Ath_fitnessplansRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_fitnessplans"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName ConditionPlanKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// ConditionPlanKey [int] NOT NULL
	/// </remarks>
	public int ConditionPlanKey
	{
		// Index 0 must match the rowset's column order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsConditionPlanKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetConditionPlanKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameConditionPlanKey
		{ get { return "ConditionPlanKey"; } }

//--- FieldName ConditionPlanName
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(250) NULL.
	/// </summary>
	/// <remarks>
	/// ConditionPlanName [nvarchar](250) NULL
	/// </remarks>
	public string ConditionPlanName
	{
		// ConditionPlanName is nullable; check IsConditionPlanNameNull before reading.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsConditionPlanNameNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetConditionPlanNameNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	public static string FieldNameConditionPlanName
		{ get { return "ConditionPlanName"; } }

//--- FieldName UOMClassKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NULL.
	/// </summary>
	/// <remarks>
	/// UOMClassKey [int] NULL
	/// </remarks>
	public int UOMClassKey
	{
		// UOMClassKey is nullable here, unlike in Ath_AthleteInfoRow, yet the getter returns a
		// plain int. Check IsUOMClassKeyNull first.
		get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}

	public bool IsUOMClassKeyNull()
		{ return _c1DataRow.IsFieldValueNull(2); }
	public void SetUOMClassKeyNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	public static string FieldNameUOMClassKey
		{ get { return "UOMClassKey"; } }
	/// <summary>
	/// When UOMClassKey is null or has no matching class, no parent is found.
	/// </summary>
	public Ath_UOMclassesRow GetAth_UOMclassesRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow(@"Ath_UOMclasses - Ath_fitnessplans");
		// Returns null when no parent row is found.
		return (c1DataRow == null)? null: new Ath_UOMclassesRow(c1DataRow);
	}
}
}
