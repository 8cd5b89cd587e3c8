/*
 * Wraps one C1DataRow from the AthleteActivityPlans rowset, which holds an AthleteKey, an
 * ActivityPlanKey and an ActiveFlag. Its four columns are read and written by position (0 to 3)
 * through the wrapped row. GetAthletesRow follows the "Athletes - AthleteActivityPlans" relation
 * to the owning athlete. Obj builds instances only for rows that pass the rowset name check.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the AthleteActivityPlans

public class AthleteActivityPlansRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal AthleteActivityPlansRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static AthleteActivityPlansRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		// A null row or one failing the name check gives null, so callers must check the result
		// before using the wrapper.
		if ( ! InputC1DataRow.CheckFullRowsetName("", "AthleteActivityPlans") )
			return null;
		return new AthleteActivityPlansRow(InputC1DataRow);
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
			return "AthleteActivityPlans";
			}
		}



	//
	// Field level methods
	//
	public Int32 AthleteActivityPlanKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsAthleteActivityPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetAthleteActivityPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameAthleteActivityPlanKey
	{
		get { return "AthleteActivityPlanKey"; }
	}
	
	
	
	
	public Int32 AthleteKey
	{
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsAthleteKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetAthleteKeyNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameAthleteKey
	{
		get { return "AthleteKey"; }
	}
	
	
	
	
	public Int32 ActivityPlanKey
	{
		// ActivityPlanKey has no matching parent accessor in this class; only the athlete side of
		// the row can be navigated.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
		
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}	
	
	public Boolean IsActivityPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(2);
	}
	
	public void SetActivityPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameActivityPlanKey
	{
		get { return "ActivityPlanKey"; }
	}
	
	
	
	
	public Boolean ActiveFlag
	{
		// The stored value is unboxed as Boolean, so the column must hold a bool. Use
		// IsActiveFlagNull to test for a null entry and SetActiveFlagNull to clear it, since the
		// setter only accepts true or false.
		get { return (Boolean)_c1DataRow.GetFieldValueNotNull(3); }
		
		set { _c1DataRow.SetFieldValue(3, (object)value); }
	}	
	
	public Boolean IsActiveFlagNull()
	{
		return _c1DataRow.IsFieldValueNull(3);
	}
	
	public void SetActiveFlagNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameActiveFlag
	{
		get { return "ActiveFlag"; }
	}
	
	
	
	
	
	
	// parent relations
	
	public AthletesRow GetAthletesRow()
	{
		C1.Data.C1DataRow c1DataRow;
		c1DataRow = _c1DataRow.GetParentRow("Athletes - AthleteActivityPlans");
		if (c1DataRow == null)
			return null;
		return new AthletesRow(c1DataRow);
	}
	
}

}
