using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_Sportplans

public class Ath_SportplansRow {
	/// <summary>
	/// Changes go straight into the shared rowset row held here.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_SportplansRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// A null row, or a row from a rowset other than Ath_Sportplans, gives null instead of a
	/// wrapper.
	/// </summary>
	public static Ath_SportplansRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_Sportplans") )
			return null;
		return new Ath_SportplansRow(InputC1DataRow);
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
			return "Ath_Sportplans";
			}
		}



	//
	// Field level methods
	//
	public Int32 SportPlanKey
	{
		// Access is by column position, so index 0 must remain the key. Test IsSportPlanKeyNull
		// before reading a nullable value.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsSportPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetSportPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameSportPlanKey
	{
		get { return "SportPlanKey"; }
	}
	
	
	
	
	public String SportPlanName
	{
		// Index 1 must remain the plan name, or the String cast fails.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsSportPlanNameNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetSportPlanNameNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameSportPlanName
	{
		get { return "SportPlanName"; }
	}
	
	
	
	
	
	
}

}
