using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_Sexes

public class Ath_SexesRow {
	/// <summary>
	/// This wrapper holds no copy of the data; it reads and writes the rowset row directly.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_SexesRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// Returns null for a null row or a row from any rowset other than Ath_Sexes.
	/// </summary>
	public static Ath_SexesRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_Sexes") )
			return null;
		return new Ath_SexesRow(InputC1DataRow);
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
			return "Ath_Sexes";
			}
		}



	//
	// Field level methods
	//
	public Int32 Sexkey
	{
		// The property is spelled Sexkey, with a lowercase k, matching the field name string
		// below. Index 0 must stay the key column.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsSexkeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetSexkeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameSexkey
	{
		get { return "Sexkey"; }
	}
	
	
	
	
	public String SexDesc
	{
		// Check IsSexDescNull before reading when the column may be null.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsSexDescNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetSexDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameSexDesc
	{
		get { return "SexDesc"; }
	}
	
	
	
	
	
	
}

}
