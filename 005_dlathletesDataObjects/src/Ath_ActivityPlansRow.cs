using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_ActivityPlans rowset.
/// </summary>
public class Ath_ActivityPlansRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked, so the caller must pass a row from the Ath_ActivityPlans rowset;
	/// public callers go through Obj, which checks the rowset name.
	/// </summary>
	internal Ath_ActivityPlansRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_ActivityPlansRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_ActivityPlansRow Obj(C1.Data.C1DataRow c1DataRow) {
		// Returns null rather than throwing for a null row or a row from another rowset, so
		// callers must test the result before use.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_ActivityPlans"))? null: (new Ath_ActivityPlansRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_ActivityPlans"; } }


//--- Class methods copying SqlClient space. Allows handling column null values with strong type semantics.

//--- FieldName ActivityPlanKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// ActivityPlanKey [int] NOT NULL
	/// </remarks>
	public int ActivityPlanKey
	{
		// The column is read by position, so index 0 must stay aligned with the rowset's column
		// order.
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsActivityPlanKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetActivityPlanKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameActivityPlanKey
		{ get { return "ActivityPlanKey"; } }

//--- FieldName ActivityPlanTitle
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(30) NULL.
	/// </summary>
	public string ActivityPlanTitle
	{
		// The column is nullable, but the getter reads through GetFieldValueNotNull. Check
		// IsActivityPlanTitleNull first when the value may be missing.
		get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsActivityPlanTitleNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetActivityPlanTitleNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	/// <summary>
	/// This string must match the column name in the rowset, which code that addresses the field by
	/// name relies on.
	/// </summary>
	public static string FieldNameActivityPlanTitle
		{ get { return "ActivityPlanTitle"; } }
}
}
