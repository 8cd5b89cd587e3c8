using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_MealPlans

public class Ath_MealPlansRow {
	/// <summary>
	/// The wrapped row is shared, so edits made through this object land directly in the rowset.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_MealPlansRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// Gives null both for a null row and for a row from a rowset other than Ath_MealPlans. The
	/// caller cannot tell the two cases apart.
	/// </summary>
	public static Ath_MealPlansRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_MealPlans") )
			return null;
		return new Ath_MealPlansRow(InputC1DataRow);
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
			return "Ath_MealPlans";
			}
		}



	//
	// Field level methods
	//
	public Int32 MealPlanKey
	{
		// Fields are read by position, so index 0 must stay the key column. Test IsMealPlanKeyNull
		// before reading a nullable value.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsMealPlanKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetMealPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameMealPlanKey
	{
		get { return "MealPlanKey"; }
	}
	
	
	
	
	public String MealPlanName
	{
		// Index 1 must stay the name column, or the String cast will fail at run time.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsMealPlanNameNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetMealPlanNameNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameMealPlanName
	{
		get { return "MealPlanName"; }
	}
	
	
	
	
	
	
}

}
