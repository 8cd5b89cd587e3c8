/*
 * Wraps one C1DataRow from the Ath_ReadingPlans rowset with typed accessors over its three
 * columns, addressed by position: ReadingPlanKey at 0, ReadingPlanName at 1 and UOMClassKey at 2.
 * Instances come from Obj, which checks the row, or from the internal constructor that related
 * wrappers such as Ath_UOMclassesRow call directly. Reads and writes go straight to the wrapped
 * row, and GetAth_UOMclassesRow follows UOMClassKey's relation up to the owning Ath_UOMclasses
 * row.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_ReadingPlans

public class Ath_ReadingPlansRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_ReadingPlansRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static Ath_ReadingPlansRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		// Obj returns null rather than throwing when the input is null or fails the rowset name
		// check, so callers must test the result before using it.
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_ReadingPlans") )
			return null;
		return new Ath_ReadingPlansRow(InputC1DataRow);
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
			return "Ath_ReadingPlans";
			}
		}



	//
	// Field level methods
	//
	public Int32 ReadingPlanKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsReadingPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetReadingPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingPlanKey
	{
		get { return "ReadingPlanKey"; }
	}
	
	
	
	
	public String ReadingPlanName
	{
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsReadingPlanNameNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetReadingPlanNameNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingPlanName
	{
		get { return "ReadingPlanName"; }
	}
	
	
	
	
	public int UOMClassKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
		
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}	
	
	public Boolean IsUOMClassKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(2);
	}
	
	public void SetUOMClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameUOMClassKey
	{
		get { return "UOMClassKey"; }
	}
	
	
	
	// parent relations
	
	public Ath_UOMclassesRow GetAth_UOMclassesRow()
	{
		C1.Data.C1DataRow c1DataRow;
		// The relation name must match
		// Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_ReadingPlans exactly; when there is
		// no parent row the null is passed back to the caller.
		c1DataRow = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_ReadingPlans");
		if (c1DataRow == null)
			return null;
		return new Ath_UOMclassesRow(c1DataRow);
	}
	
}

}
