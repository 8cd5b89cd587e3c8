/*
 * Wraps one C1DataRow from the Ath_UOMclasses rowset, exposing its key (column 0) and description
 * (column 1), and serves as the parent side of six relations. Each Get...Rows method asks the
 * wrapped row for its children under a fixed relation name and wraps every child in the matching
 * row class through that class's internal constructor. Ath_ReadingPlansRow and
 * Ath_WorkDistanceUOMRow navigate back here with GetAth_UOMclassesRow using the same relation
 * strings. The static RelationName properties expose those strings to other code.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_UOMclasses

public class Ath_UOMclassesRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_UOMclassesRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static Ath_UOMclassesRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		// A null row or a row from another rowset yields null, not an exception.
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_UOMclasses") )
			return null;
		return new Ath_UOMclassesRow(InputC1DataRow);
	}
	
	
	//
	// ADO.NET row
	//
	public C1.Data.C1DataRow Row {
		get {
			return _c1DataRow;
			}
		}
	
	
	//
	// Table level methods
	//
	public static string TableName {
		get {
			return "Ath_UOMclasses";
			}
		}



	//
	// Field level methods
	//
	public int UOMClassKey
	{
		// Columns are addressed by ordinal, so this wrapper depends on UOMClassKey staying first
		// and UOMClassDesc second in the rowset; the unboxing cast requires the stored value to be
		// an Int32.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsUOMClassKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetUOMClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameUOMClassKey
	{
		get { return "UOMClassKey"; }
	}
	
	
	
	
	public String UOMClassDesc
	{
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsUOMClassDescNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetUOMClassDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameUOMClassDesc
	{
		get { return "UOMClassDesc"; }
	}
	
	
	


	
	// child relations
	
	public Ath_fitnessplansRow[] GetAth_fitnessplansRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		// This literal duplicates RelationNameAth_UOMclasses___Ath_fitnessplans below, so renaming
		// the relation means changing both.
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_fitnessplans");
		n = c1DataRows.Length;
		// The array is sized to the child count, so a class with no children yields a zero-length
		// array; the order is whatever GetChildRows returns.
		Ath_fitnessplansRow[] rows = new Ath_fitnessplansRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new Ath_fitnessplansRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Ath_fitnessplans
	{
		get	{ return "Ath_UOMclasses - Ath_fitnessplans"; }
	}
	
	public Ath_ReadingPlansRow[] GetAth_ReadingPlansRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_ReadingPlans");
		n = c1DataRows.Length;
		Ath_ReadingPlansRow[] rows = new Ath_ReadingPlansRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new Ath_ReadingPlansRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Ath_ReadingPlans
	{
		get	{ return "Ath_UOMclasses - Ath_ReadingPlans"; }
	}
	
	public Ath_WorkDistanceUOMRow[] GetAth_WorkDistanceUOMRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_WorkDistanceUOM");
		n = c1DataRows.Length;
		Ath_WorkDistanceUOMRow[] rows = new Ath_WorkDistanceUOMRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new Ath_WorkDistanceUOMRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Ath_WorkDistanceUOM
	{
		get	{ return "Ath_UOMclasses - Ath_WorkDistanceUOM"; }
	}
	
	public AthletesRow[] GetAthletesRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Athletes");
		n = c1DataRows.Length;
		AthletesRow[] rows = new AthletesRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new AthletesRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Athletes
	{
		get	{ return "Ath_UOMclasses - Athletes"; }
	}
	
	public Ath_AthleteInfoRow[] GetAth_AthleteInfoRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_AthleteInfo");
		n = c1DataRows.Length;
		Ath_AthleteInfoRow[] rows = new Ath_AthleteInfoRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new Ath_AthleteInfoRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Ath_AthleteInfo
	{
		get	{ return "Ath_UOMclasses - Ath_AthleteInfo"; }
	}
	
	public Ath_DietReadingPlanRow[] GetAth_DietReadingPlanRows()
	{
		C1.Data.C1DataRow[] c1DataRows;
		int i, n;
		// Unlike Obj, this loop does not check each child's rowset name; the relation alone
		// decides which rows are wrapped.
		c1DataRows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_DietReadingPlan");
		n = c1DataRows.Length;
		Ath_DietReadingPlanRow[] rows = new Ath_DietReadingPlanRow[n];
		for (i = 0; i < n; i++) {
			rows[i] = new Ath_DietReadingPlanRow(c1DataRows[i]);
			}
		return rows;
	}

	
	public static string RelationNameAth_UOMclasses___Ath_DietReadingPlan
	{
		get	{ return "Ath_UOMclasses - Ath_DietReadingPlan"; }
	}
	
}

}
