/*
 * Maps a row of ReadPlan_Timing_Info onto four typed fields, an Int32 timing key and three
 * description strings, and resolves its parent ReadingPlanTiming row. Callers get instances
 * through Obj, which rejects null rows and rows that fail CheckFullRowsetName for this table name.
 * After that, every accessor goes straight to the wrapped C1DataRow by column position.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_Timing_InfoRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadPlan_Timing_InfoRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadPlan_Timing_InfoRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_Timing_InfoRow(c1DataRow));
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
			return("ReadPlan_Timing_Info");
		}
	}
	
	 public Int32 ReadingPlanTimingKey
	{
		get
		{
			// The Int32 cast unboxes the returned object, so it succeeds only if column 0 holds a
			// boxed Int32. A value stored as any other numeric type throws InvalidCastException.
			return (Int32)_c1DataRow.GetFieldValueNotNull(0);
		}
		set
		{
			_c1DataRow.SetFieldValue(0, value);
		}
	}
	
	public bool IsReadingPlanTimingKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingPlanTimingKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingPlanTimingKey
	{
		get
		{
			return("ReadingPlanTimingKey");
		}
	}
	
	 public string ReadingTimingDesc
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
	
	public bool IsReadingTimingDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetReadingTimingDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingTimingDesc
	{
		get
		{
			return("ReadingTimingDesc");
		}
	}
	
	 public string WeekDayDesc
	{
		get
		{
			// WeekDayDesc and WeekDayTiming sit at positions 2 and 3 here, but
			// ReadPlan_Day_InfoRow holds the same-named fields at 1 and 2. Index values cannot be
			// copied between the two classes.
			return (string)_c1DataRow.GetFieldValueNotNull(2);
		}
		set
		{
			_c1DataRow.SetFieldValue(2, value);
		}
	}
	
	public bool IsWeekDayDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetWeekDayDescNull()
	{
		_c1DataRow.SetFieldValueNull(2);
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
			return (string)_c1DataRow.GetFieldValueNotNull(3);
		}
		set
		{
			_c1DataRow.SetFieldValue(3, value);
		}
	}
	
	public bool IsWeekDayTimingNull()
	{
		return(_c1DataRow.IsFieldValueNull(3));
	}
	
	public void SetWeekDayTimingNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameWeekDayTiming
	{
		get
		{
			return("WeekDayTiming");
		}
	}
				
	public ReadingPlanTimingRow GetReadingPlanTimingRow()
	{
		ReadingPlanTimingRow retValue;
		C1DataRow parentRow;
		// A null parent from this relation lookup becomes a null return.
		parentRow = _c1DataRow.GetParentRow("ReadingPlanTiming - ReadPlan_Timing_Info");
		if (parentRow == null)
		{
			retValue = null;
		}
		else
		{
			retValue = new ReadingPlanTimingRow(parentRow);
		}
		return(retValue);
	}
}

}
