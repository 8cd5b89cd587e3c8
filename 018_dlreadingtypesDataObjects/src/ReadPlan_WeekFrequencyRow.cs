/*
 * Exposes a ReadPlan_WeekFrequency row as an Int32 key at column 0 and a string description at
 * column 1, each with null test and null-setting helpers. There is no relation navigation, and Obj
 * is the only public way to get an instance.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_WeekFrequencyRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadPlan_WeekFrequencyRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadPlan_WeekFrequencyRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_WeekFrequencyRow(c1DataRow));
		}
		else
		{
			return(null);
		}
	}
	
	public C1DataRow Row
	{
		get
		{
			return(_c1DataRow);
		}
	}
	
	public static string TableName
	{
		get
		{
			return("ReadPlan_WeekFrequency");
		}
	}
	
	 public Int32 WeekFrequencyKey
	{
		get
		{
			return (Int32)_c1DataRow.GetFieldValueNotNull(0);
		}
		set
		{
			_c1DataRow.SetFieldValue(0, value);
		}
	}
	
	public bool IsWeekFrequencyKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetWeekFrequencyKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameWeekFrequencyKey
	{
		get
		{
			return("WeekFrequencyKey");
		}
	}
	
	 public string WeekFrequencyDesc
	{
		get
		{
			// A string cast throws InvalidCastException only when the stored object is not a
			// string. A null reference passes through the cast unchanged.
			return (string)_c1DataRow.GetFieldValueNotNull(1);
		}
		set
		{
			_c1DataRow.SetFieldValue(1, value);
		}
	}
	
	public bool IsWeekFrequencyDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetWeekFrequencyDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameWeekFrequencyDesc
	{
		get
		{
			return("WeekFrequencyDesc");
		}
	}
}

}
