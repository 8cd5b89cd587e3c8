/*
 * Wraps one C1DataRow of the ReadPlan_Day_Info rowset in typed properties that read and write its
 * three fields by position, and links it to its parent ReadingPlanDays row. Obj is the checked
 * entry point: it returns a wrapper only for a non-null row that passes CheckFullRowsetName
 * against TableName, and null otherwise.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_Day_InfoRow
{
	private C1DataRow _c1DataRow;
	
	/// <summary>
	/// Stores the row without any check. Because the constructor is internal, code outside this
	/// assembly can only get an instance through Obj.
	/// </summary>
	internal ReadPlan_Day_InfoRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadPlan_Day_InfoRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_Day_InfoRow(c1DataRow));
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
			return("ReadPlan_Day_Info");
		}
	}
	
	 public Int32 ReadingPlanDayKey
	{
		get
		{
			// Reads column 0 by its position, not by the FieldName string. The cast therefore
			// assumes this rowset keeps ReadingPlanDayKey first and stores it as an Int32.
			return (Int32)_c1DataRow.GetFieldValueNotNull(0);
		}
		set
		{
			_c1DataRow.SetFieldValue(0, value);
		}
	}
	
	public bool IsReadingPlanDayKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingPlanDayKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingPlanDayKey
	{
		get
		{
			return("ReadingPlanDayKey");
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
	
	 public string WeekDayTiming
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(2);
		}
		set
		{
			_c1DataRow.SetFieldValue(2, value);
		}
	}
	
	public bool IsWeekDayTimingNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetWeekDayTimingNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameWeekDayTiming
	{
		get
		{
			return("WeekDayTiming");
		}
	}
				
	public ReadingPlanDaysRow GetReadingPlanDaysRow()
	{
		ReadingPlanDaysRow retValue;
		C1DataRow parentRow;
		// Looks up the parent through the named relation. A row with no parent yields null rather
		// than a wrapper.
		parentRow = _c1DataRow.GetParentRow("ReadingPlanDays - ReadPlan_Day_Info");
		if (parentRow == null)
		{
			retValue = null;
		}
		else
		{
			retValue = new ReadingPlanDaysRow(parentRow);
		}
		return(retValue);
	}
}

}
