using C1.Data;

namespace dl_athletes.DataObjects {
/// <summary>
/// Data row object from Ath_AthleteInfo rowset.
/// </summary>
public class Ath_AthleteInfoRow {

	//--- Construction/destruction
	private C1.Data.C1DataRow _c1DataRow;
	/// <summary>
	/// Internal and unchecked; the child and parent navigators in other row classes wrap rows that
	/// the relation already guarantees come from Ath_AthleteInfo.
	/// </summary>
	internal Ath_AthleteInfoRow(C1.Data.C1DataRow c1DataRow) {
		_c1DataRow = c1DataRow;
	}

	/// <summary>
	/// Converts a C1DataRow to a Ath_AthleteInfoRow.
	/// </summary>
	/// <returns>Will return a null object if converting a null data row reference or
	///   a data row from a different rowset.</returns>
	public static Ath_AthleteInfoRow Obj(C1.Data.C1DataRow c1DataRow) {
		// A mismatched rowset yields null, so a row from Ath_DietReadingTypes never passes as an
		// athlete even though both carry AthleteKey.
		return (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Ath_AthleteInfo"))? null: (new Ath_AthleteInfoRow(c1DataRow));
	}

//--- Information
	public C1.Data.C1DataRow Row {
		get { return _c1DataRow; }
	}

//--- Table information
	public static string TableName { get { return @"Ath_AthleteInfo"; } }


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
		get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}

	public bool IsAthleteKeyNull()
		{ return _c1DataRow.IsFieldValueNull(0); }
	public void SetAthleteKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	public static string FieldNameAthleteKey
		{ get { return "AthleteKey"; } }

//--- FieldName UOMClassKey
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an int NOT NULL.
	/// </summary>
	/// <remarks>
	/// UOMClassKey [int] NOT NULL
	/// </remarks>
	public int UOMClassKey
	{
		// UOMClassKey is NOT NULL, so every athlete row is expected to link to a parent in
		// Ath_UOMclasses.
		get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}

	public bool IsUOMClassKeyNull()
		{ return _c1DataRow.IsFieldValueNull(1); }
	public void SetUOMClassKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	public static string FieldNameUOMClassKey
		{ get { return "UOMClassKey"; } }

//--- FieldName AthleteName
	/// <summary>
	/// Provides access to field value in C1.Data.C1DataRow conceptually defined as an nvarchar(200) NULL.
	/// </summary>
	public string AthleteName
	{
		// AthleteName is nullable; call IsAthleteNameNull before this getter.
		get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}

	public bool IsAthleteNameNull()
		{ return _c1DataRow.IsFieldValueNull(2); }
	public void SetAthleteNameNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	public static string FieldNameAthleteName
		{ get { return "AthleteName"; } }
	/// <summary>
	/// Each returned row wraps the child directly, with no Obj check. When there are no children
	/// the array has length 0.
	/// </summary>
	public Ath_DietReadingTypesRow[] GetAth_DietReadingTypesRows() {
		// The relation name must match the schema's relation exactly, spaces and hyphen included,
		// or the lookup cannot find it.
		C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(@"Ath_AthleteInfo - Ath_DietReadingTypes");
		Ath_DietReadingTypesRow[] rows = new Ath_DietReadingTypesRow[ c1DataRows.Length ];
		for (int i = 0, count = c1DataRows.Length; i < count; i++) { rows[i] = new Ath_DietReadingTypesRow(c1DataRows[i]); }
		return rows;
	}
	/// <summary>
	/// The triple underscore in the member name stands in for the " - " separator in the relation
	/// string.
	/// </summary>
	public static string RelationNameAth_AthleteInfo___Ath_DietReadingTypes
		{ get { return "Ath_AthleteInfo - Ath_DietReadingTypes"; } }
	/// <summary>
	/// The same pattern as GetAth_DietReadingTypesRows, following the AthleteDietStages relation
	/// instead.
	/// </summary>
	public AthleteDietStagesRow[] GetAthleteDietStagesRows() {
		C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(@"Ath_AthleteInfo - AthleteDietStages");
		AthleteDietStagesRow[] rows = new AthleteDietStagesRow[ c1DataRows.Length ];
		for (int i = 0, count = c1DataRows.Length; i < count; i++) { rows[i] = new AthleteDietStagesRow(c1DataRows[i]); }
		return rows;
	}
	public static string RelationNameAth_AthleteInfo___AthleteDietStages
		{ get { return "Ath_AthleteInfo - AthleteDietStages"; } }
	/// <summary>
	/// Follows the AthleteReadingPlans relation; the relation string must stay in step with
	/// RelationNameAth_AthleteInfo___AthleteReadingPlans.
	/// </summary>
	public AthleteReadingPlansRow[] GetAthleteReadingPlansRows() {
		C1DataRow[] c1DataRows = _c1DataRow.GetChildRows(@"Ath_AthleteInfo - AthleteReadingPlans");
		AthleteReadingPlansRow[] rows = new AthleteReadingPlansRow[ c1DataRows.Length ];
		for (int i = 0, count = c1DataRows.Length; i < count; i++) { rows[i] = new AthleteReadingPlansRow(c1DataRows[i]); }
		return rows;
	}
	public static string RelationNameAth_AthleteInfo___AthleteReadingPlans
		{ get { return "Ath_AthleteInfo - AthleteReadingPlans"; } }
	/// <summary>
	/// The parent is reached through the Ath_UOMclasses relation, where this table is the child
	/// side.
	/// </summary>
	public Ath_UOMclassesRow GetAth_UOMclassesRow() {
		C1DataRow c1DataRow = _c1DataRow.GetParentRow(@"Ath_UOMclasses - Ath_AthleteInfo");
		// Returns null when no parent row is found, for example when UOMClassKey matches no class.
		return (c1DataRow == null)? null: new Ath_UOMclassesRow(c1DataRow);
	}
}
}
