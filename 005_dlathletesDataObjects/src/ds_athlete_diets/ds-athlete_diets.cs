// Local Host:ds_athlete_diets
// Host Type:SQL2005
// Date Created: Wed Apr 03 09:55:48 2013


// Source was modified by SetRecordSource
// [DataObjects.ds_athlete_diets]


#region Using directives

using System;
using C1.Data;

#endregion


namespace dl_athletes.DataObjects.ds_athlete_diets {

#region Strong DataRow class(es)

#region Ath_UOMclasses

/// <summary>
/// Represents strong table DataRow Ath_UOMclasses.
/// </summary>
public class Ath_UOMclassesRow {
	private C1DataRow _c1DataRow;
	/// <summary>
	/// Internal so that outside code goes through Obj, which checks the rowset; child and parent
	/// lookups build wrappers directly because the relation already fixes the table.
	/// </summary>
	internal Ath_UOMclassesRow(C1DataRow dataRow) {
		_c1DataRow = dataRow;
	}

	/// <summary>
	/// Returns null if dataRow is null or dataRow is not "Ath_UOMclasses" type.
	/// </summary>
	public static Ath_UOMclassesRow	Obj(C1DataRow dataRow) {
		// The rowset check matters because a C1DataRow from any other table would otherwise be
		// wrapped and its fields read by position, returning the wrong columns without an error.
		return (dataRow == null) ? null : (!dataRow.CheckFullRowsetName("ds_athlete_diets","Ath_UOMclasses")) ? null : new Ath_UOMclassesRow(dataRow);
	}

	public C1DataRow Row {
		get { return _c1DataRow; }
	}
	
	/// <summary>
	/// Returns the name of corresponding DataTable "Ath_UOMclasses"
	/// </summary>
	public static string TableViewName {
		get { return "Ath_UOMclasses"; }
	}
	
	/// <summary>
	/// Wrapper property for _c1DataRow["UOMClassKey"].
	/// </summary>
	public int UOMClassKey {
		// Fields are read by ordinal, so the column order of Ath_UOMclasses must stay UOMClassKey
		// = 0, UOMClassDesc = 1; check IsUOMClassKeyNull first before reading a nullable column.
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	
	/// <summary>
	/// Indicated whether the field _c1DataRow["UOMClassKey"] is null. 
	/// </summary>
	public bool IsUOMClassKeyNull() {
		return (_c1DataRow.IsFieldValueNull(0));
	}
	
	/// <summary>
	/// Set the field _c1DataRow["UOMClassKey"] to be null. 
	/// </summary>
	public void SetUOMClassKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameUOMClassKey {
		get { return "UOMClassKey"; }
	}
	
	/// <summary>
	/// Wrapper property for _c1DataRow["UOMClassDesc"].
	/// </summary>
	public string UOMClassDesc {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	
	/// <summary>
	/// Indicated whether the field _c1DataRow["UOMClassDesc"] is null. 
	/// </summary>
	public bool IsUOMClassDescNull() {
		return (_c1DataRow.IsFieldValueNull(1));
	}
	
	/// <summary>
	/// Set the field _c1DataRow["UOMClassDesc"] to be null. 
	/// </summary>
	public void SetUOMClassDescNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameUOMClassDesc {
		get { return "UOMClassDesc"; }
	}

	/// <summary>
	/// Gets the child rows of _c1DataRow
	/// </summary>
	public Ath_AthleteInfoRow[] GetAth_AthleteInfoRows() {
		// The relation name must match the one defined in the data set exactly, spaces and hyphen
		// included; RelationNameAth_UOMclasses___Ath_AthleteInfo holds the same string.
		C1DataRow[] rows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_AthleteInfo");
		int rowsLen = rows.Length;
		// With no children this returns an empty array, never null, so callers can loop without a
		// null check.
		Ath_AthleteInfoRow[] objes = new Ath_AthleteInfoRow[(uint)rowsLen];
		for (int i=0;i<rowsLen;i++) {
			// Each element wraps the child row itself, so setting a field through the wrapper
			// changes the data set.
			objes[i] = new Ath_AthleteInfoRow(rows[i]);
		}
		return objes;
	}


	public static string RelationNameAth_UOMclasses___Ath_AthleteInfo {
		get { return "Ath_UOMclasses - Ath_AthleteInfo"; }
	}

	/// <summary>
	/// Gets the child rows of _c1DataRow
	/// </summary>
	public Ath_DietReadingPlanRow[] GetAth_DietReadingPlanRows() {
		// Same rule as the athlete relation: this name must match
		// RelationNameAth_UOMclasses___Ath_DietReadingPlan and the data set definition.
		C1DataRow[] rows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_DietReadingPlan");
		int rowsLen = rows.Length;
		Ath_DietReadingPlanRow[] objes = new Ath_DietReadingPlanRow[(uint)rowsLen];
		for (int i=0;i<rowsLen;i++) {
			objes[i] = new Ath_DietReadingPlanRow(rows[i]);
		}
		return objes;
	}


	public static string RelationNameAth_UOMclasses___Ath_DietReadingPlan {
		get { return "Ath_UOMclasses - Ath_DietReadingPlan"; }
	}

}

#endregion

#region Ath_DietReadingPlan

/// <summary>
/// Represents strong table DataRow Ath_DietReadingPlan.
/// </summary>
public class Ath_DietReadingPlanRow {
	private C1DataRow _c1DataRow;
	internal Ath_DietReadingPlanRow(C1DataRow dataRow) {
		_c1DataRow = dataRow;
	}

	/// <summary>
	/// Returns null if dataRow is null or dataRow is not "Ath_DietReadingPlan" type.
	/// </summary>
	public static Ath_DietReadingPlanRow	Obj(C1DataRow dataRow) {
		return (dataRow == null) ? null : (!dataRow.CheckFullRowsetName("ds_athlete_diets","Ath_DietReadingPlan")) ? null : new Ath_DietReadingPlanRow(dataRow);
	}

	public C1DataRow Row {
		get { return _c1DataRow; }
	}
	
	/// <summary>
	/// Returns the name of corresponding DataTable "Ath_DietReadingPlan"
	/// </summary>
	public static string TableViewName {
		get { return "Ath_DietReadingPlan"; }
	}
	
	/// <summary>
	/// Wrapper property for _c1DataRow["ReadingPlanKey"].
	/// </summary>
	public int ReadingPlanKey {
		// Ordinals for Ath_DietReadingPlan are ReadingPlanKey = 0, ReadingPlanName = 1,
		// UOMClassKey = 2; reordering the columns breaks every accessor in this class.
		get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set { _c1DataRow.SetFieldValue(0, value); }
	}
	
	/// <summary>
	/// Indicated whether the field _c1DataRow["ReadingPlanKey"] is null. 
	/// </summary>
	public bool IsReadingPlanKeyNull() {
		return (_c1DataRow.IsFieldValueNull(0));
	}
	
	/// <summary>
	/// Set the field _c1DataRow["ReadingPlanKey"] to be null. 
	/// </summary>
	public void SetReadingPlanKeyNull() {
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingPlanKey {
		get { return "ReadingPlanKey"; }
	}
	
	/// <summary>
	/// Wrapper property for _c1DataRow["ReadingPlanName"].
	/// </summary>
	public string ReadingPlanName {
		get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set { _c1DataRow.SetFieldValue(1, value); }
	}
	
	/// <summary>
	/// Indicated whether the field _c1DataRow["ReadingPlanName"] is null. 
	/// </summary>
	public bool IsReadingPlanNameNull() {
		return (_c1DataRow.IsFieldValueNull(1));
	}
	
	/// <summary>
	/// Set the field _c1DataRow["ReadingPlanName"] to be null. 
	/// </summary>
	public void SetReadingPlanNameNull() {
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingPlanName {
		get { return "ReadingPlanName"; }
	}
	
	/// <summary>
	/// Wrapper property for _c1DataRow["UOMClassKey"].
	/// </summary>
	public int UOMClassKey {
		// This is the foreign key to Ath_UOMclasses; changing it changes which row
		// GetAth_UOMclassesRow returns.
		get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
		set { _c1DataRow.SetFieldValue(2, value); }
	}
	
	/// <summary>
	/// Indicated whether the field _c1DataRow["UOMClassKey"] is null. 
	/// </summary>
	public bool IsUOMClassKeyNull() {
		return (_c1DataRow.IsFieldValueNull(2));
	}
	
	/// <summary>
	/// Set the field _c1DataRow["UOMClassKey"] to be null. 
	/// </summary>
	public void SetUOMClassKeyNull() {
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameUOMClassKey {
		get { return "UOMClassKey"; }
	}

	/// <summary>
	/// Gets the parent row of _c1DataRow
	/// </summary>
	public Ath_UOMclassesRow GetAth_UOMclassesRow() {
		// Null when the plan has no matching unit class, for example when UOMClassKey is null, so
		// callers must check the result.
		C1DataRow objRow = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_DietReadingPlan");
		return (objRow == null ? null : new Ath_UOMclassesRow(objRow));
	}

}

#endregion

#endregion


}
