/*
 * Wraps one C1DataRow from the Ath_WorkDistanceUOM rowset, giving typed access to UOMKey, UOMDesc
 * and UOMClassKey at column positions 0, 1 and 2, plus a step up to the owning Ath_UOMclasses row.
 * Ath_UOMclassesRow.GetAth_WorkDistanceUOMRows builds these wrappers through the internal
 * constructor, while Obj is the checked public entry point.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_WorkDistanceUOM

public class Ath_WorkDistanceUOMRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_WorkDistanceUOMRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static Ath_WorkDistanceUOMRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_WorkDistanceUOM") )
			return null;
		return new Ath_WorkDistanceUOMRow(InputC1DataRow);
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
			return "Ath_WorkDistanceUOM";
			}
		}



	//
	// Field level methods
	//
	public Int32 UOMKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsUOMKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetUOMKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameUOMKey
	{
		get { return "UOMKey"; }
	}
	
	
	
	
	public String UOMDesc
	{
		// The cast to String requires the stored object to be a string; any other type throws
		// InvalidCastException.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsUOMDescNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetUOMDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameUOMDesc
	{
		get { return "UOMDesc"; }
	}
	
	
	
	
	public int UOMClassKey
	{
		// UOMClassKey is declared int and unboxed as Int32, which are the same type; the stored
		// value must be a boxed Int32 for the cast to succeed.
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
		// Uses the same string as
		// Ath_UOMclassesRow.RelationNameAth_UOMclasses___Ath_WorkDistanceUOM; when there is no
		// parent row the method returns null.
		c1DataRow = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_WorkDistanceUOM");
		if (c1DataRow == null)
			return null;
		return new Ath_UOMclassesRow(c1DataRow);
	}
	
}

}
