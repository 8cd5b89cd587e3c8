using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_SuplPlans

public class Ath_SuplPlansRow {
	/// <summary>
	/// All accessors act directly on this one wrapped row.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_SuplPlansRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// Only a non-null row from the Ath_SuplPlans rowset gets wrapped; anything else gives null.
	/// Note that the table name is abbreviated while the fields spell out Supplement.
	/// </summary>
	public static Ath_SuplPlansRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_SuplPlans") )
			return null;
		return new Ath_SuplPlansRow(InputC1DataRow);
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
			return "Ath_SuplPlans";
			}
		}



	//
	// Field level methods
	//
	public Int32 SupplementPlanKey
	{
		// Columns are read by position. Check IsSupplementPlanKeyNull before reading a nullable
		// key.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsSupplementPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetSupplementPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameSupplementPlanKey
	{
		get { return "SupplementPlanKey"; }
	}
	
	
	
	
	public String SupplementPlanName
	{
		// The String cast fails if column 1 changes type.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsSupplementPlanNameNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetSupplementPlanNameNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameSupplementPlanName
	{
		get { return "SupplementPlanName"; }
	}
	
	
	
	
	
	
}

}
