/*
 * Exposes a ReadPlan_WeekDays row as an Int32 WeekDayKey at column 0 and a string WeekDayDesc at
 * column 1. Each field has a null test, a null setter and a field-name constant. The class offers
 * no parent or child navigation.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_WeekDaysRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadPlan_WeekDaysRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadPlan_WeekDaysRow Obj(C1DataRow c1DataRow) 
	{
		// Returns null for a null row or for one that fails the rowset name check, so a row from
		// another rowset is never wrapped.
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_WeekDaysRow(c1DataRow));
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
			return("ReadPlan_WeekDays");
		}
	}
	
	 public Int32 WeekDayKey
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
	
	public bool IsWeekDayKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetWeekDayKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameWeekDayKey
	{
		get
		{
			return("WeekDayKey");
		}
	}
	
	 public string WeekDayDesc
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(1);
		}
		set
		{
			_c1DataRow.SetFieldValue(1, value);
		}
	}
	
	public bool IsWeekDayDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetWeekDayDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameWeekDayDesc
	{
		get
		{
			return("WeekDayDesc");
		}
	}
}

}
