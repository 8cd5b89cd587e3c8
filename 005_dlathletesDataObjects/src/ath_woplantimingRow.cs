/*
 * Wraps one C1DataRow from the ath_woplantiming rowset, exposing five positional columns: a timing
 * key, a plan title, a day number, a timing description and a WO_Plans text. Each property
 * forwards to the wrapped row by ordinal. The Is...Null and Set...Null pairs handle database
 * nulls, and the static FieldName properties give the column names to code that addresses fields
 * by name. No relation accessors are defined, so this wrapper does not link to other rows.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the ath_woplantiming

public class ath_woplantimingRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal ath_woplantimingRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static ath_woplantimingRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		// The name compared here is the lowercase "ath_woplantiming", the same string that
		// TableName returns.
		if ( ! InputC1DataRow.CheckFullRowsetName("", "ath_woplantiming") )
			return null;
		return new ath_woplantimingRow(InputC1DataRow);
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
			return "ath_woplantiming";
			}
		}



	//
	// Field level methods
	//
	public Int32 WOplanTimingKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsWOplanTimingKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetWOplanTimingKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameWOplanTimingKey
	{
		get { return "WOplanTimingKey"; }
	}
	
	
	
	
	public String WOPlanTitle
	{
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsWOPlanTitleNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetWOPlanTitleNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameWOPlanTitle
	{
		get { return "WOPlanTitle"; }
	}
	
	
	
	
	public Int32 DayNbr
	{
		// DayNbr is unboxed as Int32, so the stored value must be a boxed Int32; a boxed value of
		// any other numeric type throws InvalidCastException.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
		
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}	
	
	public Boolean IsDayNbrNull()
	{
		return _c1DataRow.IsFieldValueNull(2);
	}
	
	public void SetDayNbrNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameDayNbr
	{
		get { return "DayNbr"; }
	}
	
	
	
	
	public String WorkoutTimingDesc
	{
		get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
		
		set { _c1DataRow.SetFieldValue(3, (object)value); }
	}	
	
	public Boolean IsWorkoutTimingDescNull()
	{
		return _c1DataRow.IsFieldValueNull(3);
	}
	
	public void SetWorkoutTimingDescNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameWorkoutTimingDesc
	{
		get { return "WorkoutTimingDesc"; }
	}
	
	
	
	
	public String WO_Plans
	{
		get { return (String)_c1DataRow.GetFieldValueNotNull(4); }
		
		set { _c1DataRow.SetFieldValue(4, (object)value); }
	}	
	
	public Boolean IsWO_PlansNull()
	{
		return _c1DataRow.IsFieldValueNull(4);
	}
	
	public void SetWO_PlansNull()
	{
		_c1DataRow.SetFieldValueNull(4);
	}
	
	public static string FieldNameWO_Plans
	{
		// The column name contains a space ("WO Plans") while the property name uses an
		// underscore, so lookups by name must use this string and not the property name.
		get { return "WO Plans"; }
	}
	
	
	
	
	
	
}

}
