/*
 * Wraps a ReadPlan_UOMclass row holding a UOM class key and description, and navigates down to the
 * rows that refer to it through two relations, ReadingPlans and ReadPlan_Athletes. Both navigation
 * methods ask the wrapped row for its child rows by relation name and wrap each one. The matching
 * RelationName properties give those names to other code.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_UOMclassRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadPlan_UOMclassRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadPlan_UOMclassRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_UOMclassRow(c1DataRow));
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
			return("ReadPlan_UOMclass");
		}
	}
	
	 public Int32 UOMClassKey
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
	
	public bool IsUOMClassKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetUOMClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameUOMClassKey
	{
		get
		{
			return("UOMClassKey");
		}
	}
	
	 public string UOMClassDesc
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
	
	public bool IsUOMClassDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetUOMClassDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameUOMClassDesc
	{
		get
		{
			return("UOMClassDesc");
		}
	}
			
	public ReadingPlansRow[] GetReadingPlansRows()
	{
		C1DataRow[] childRows;
		int childCount;
		ReadingPlansRow[] retArray;
		int arrayCount;
		// Builds an array with the same length and order as the rows from GetChildRows, wrapping
		// each child. When the relation yields zero rows, the result is an empty array rather than
		// null.
		childRows = _c1DataRow.GetChildRows("ReadPlan_UOMclass - ReadingPlans");
		childCount = childRows.Length;
		retArray = new ReadingPlansRow[childCount];
		for (arrayCount=0;arrayCount < childCount;arrayCount++)
		{
			retArray[arrayCount] = new ReadingPlansRow(childRows[arrayCount]);
		}
		return(retArray);
	}
	
	/// <summary>
	/// GetReadingPlansRows does not read this property; it repeats the literal. Renaming the
	/// relation therefore means editing both places.
	/// </summary>
	public static string RelationNameReadPlan_UOMclass___ReadingPlans
	{
		get
		{
			return("ReadPlan_UOMclass - ReadingPlans");
		}
	}
	
	public ReadPlan_AthletesRow[] GetReadPlan_AthletesRows()
	{
		C1DataRow[] childRows;
		int childCount;
		ReadPlan_AthletesRow[] retArray;
		int arrayCount;
		// Same shape as GetReadingPlansRows, but walks the ReadPlan_Athletes relation and wraps
		// each child in a ReadPlan_AthletesRow.
		childRows = _c1DataRow.GetChildRows("ReadPlan_UOMclass - ReadPlan_Athletes");
		childCount = childRows.Length;
		retArray = new ReadPlan_AthletesRow[childCount];
		for (arrayCount=0;arrayCount < childCount;arrayCount++)
		{
			retArray[arrayCount] = new ReadPlan_AthletesRow(childRows[arrayCount]);
		}
		return(retArray);
	}
	
	public static string RelationNameReadPlan_UOMclass___ReadPlan_Athletes
	{
		get
		{
			return("ReadPlan_UOMclass - ReadPlan_Athletes");
		}
	}
}

}
