using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_Severity

public class Ath_SeverityRow {
	/// <summary>
	/// Edits made through this wrapper go straight into the shared rowset row.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_SeverityRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// Gives null for a null row or one outside the Ath_Severity rowset, so the result must be
	/// checked.
	/// </summary>
	public static Ath_SeverityRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_Severity") )
			return null;
		return new Ath_SeverityRow(InputC1DataRow);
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
			return "Ath_Severity";
			}
		}



	//
	// Field level methods
	//
	public Int32 SeverityKey
	{
		// Columns are addressed by position, so index 0 must stay the key. Check IsSeverityKeyNull
		// before reading a nullable value.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsSeverityKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetSeverityKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameSeverityKey
	{
		get { return "SeverityKey"; }
	}
	
	
	
	
	public String SeverityDesc
	{
		// The cast to String fails if column 1 ever holds another type.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsSeverityDescNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetSeverityDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameSeverityDesc
	{
		get { return "SeverityDesc"; }
	}
	
	
	
	
	
	
}

}
