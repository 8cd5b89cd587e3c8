/*
 * Wraps one C1DataRow from the Ath_UOMworkoutWeight rowset with typed access to three positional
 * columns: UOMKey at 0, UOMDesc at 1 and AthleteKey at 2. Obj is the checked way in, and every
 * property reads or writes the wrapped row directly, so changes are visible through Row at once.
 */
using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_UOMworkoutWeight

public class Ath_UOMworkoutWeightRow {
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_UOMworkoutWeightRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	public static Ath_UOMworkoutWeightRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		// Returns null both for a null row and for a row whose rowset name check fails; only a
		// matching row is wrapped.
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_UOMworkoutWeight") )
			return null;
		return new Ath_UOMworkoutWeightRow(InputC1DataRow);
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
			return "Ath_UOMworkoutWeight";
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
	
	
	
	
	public Int32 AthleteKey
	{
		// AthleteKey is held as a plain Int32 column here; this class offers no navigation to the
		// athlete row it names.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
		
		set { _c1DataRow.SetFieldValue(2, (object)value); }
	}	
	
	public Boolean IsAthleteKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(2);
	}
	
	public void SetAthleteKeyNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameAthleteKey
	{
		get { return "AthleteKey"; }
	}
	
	
	
	
	
	
}

}
