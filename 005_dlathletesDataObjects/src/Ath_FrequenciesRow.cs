using System;

using C1.Data;


namespace dl_athletes.DataObjects
{
// This class represents a row in the Ath_Frequencies

public class Ath_FrequenciesRow {
	/// <summary>
	/// Every member reads and writes through this one wrapped row, so changes show up in the
	/// underlying rowset and anything bound to it.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;
	// internal constructor - we don't want the user
	// to create their own database rows, just work on existing
	// rows
	internal Ath_FrequenciesRow(C1.Data.C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
		}
	
	/// <summary>
	/// Returns null for a null row or a row that belongs to any other rowset than Ath_Frequencies,
	/// so callers must check the result before use.
	/// </summary>
	public static Ath_FrequenciesRow Obj(C1.Data.C1DataRow InputC1DataRow)
	{
		if (InputC1DataRow == null)
			return null;
		if ( ! InputC1DataRow.CheckFullRowsetName("", "Ath_Frequencies") )
			return null;
		return new Ath_FrequenciesRow(InputC1DataRow);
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
			return "Ath_Frequencies";
			}
		}



	//
	// Field level methods
	//
	public Int32 FrequencyKey
	{
		// Field 0 is read by position, so the column order in the rowset must stay as this class
		// expects. Check IsFrequencyKeyNull first when the column may be null.
		get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
		
		set { _c1DataRow.SetFieldValue(0, (object)value); }
	}	
	
	public Boolean IsFrequencyKeyNull()
	{
		return _c1DataRow.IsFieldValueNull(0);
	}
	
	public void SetFrequencyKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameFrequencyKey
	{
		get { return "FrequencyKey"; }
	}
	
	
	
	
	public String FrequencyDesc
	{
		// The cast to String fails if the column holds another type.
		get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
		
		set { _c1DataRow.SetFieldValue(1, (object)value); }
	}	
	
	public Boolean IsFrequencyDescNull()
	{
		return _c1DataRow.IsFieldValueNull(1);
	}
	
	public void SetFrequencyDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameFrequencyDesc
	{
		get { return "FrequencyDesc"; }
	}
	
	
	
	
	
	
}

}
