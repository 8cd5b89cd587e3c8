/*
 * Wraps ReadingTypes rows with a key, description, active flag and class key, and sits in the
 * middle of a three-level chain. GetReadingClassesRow climbs to the owning ReadingClasses row, and
 * GetReadingTypeUOMRows descends to its UOM rows. Both walks go through the wrapped C1DataRow by
 * relation name, and Obj is the public entry that screens raw rows.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingTypes {
using System;
using C1.Data;
 


public class ReadingTypesRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadingTypesRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadingTypesRow Obj(C1DataRow c1DataRow) 
	{
		// The wrapper keeps no state besides the row. Every property below reads or writes that
		// row at call time, and nothing is cached.
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_ReadingTypes", TableViewName))
		{
			return(new ReadingTypesRow(c1DataRow));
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
	
	public static string TableViewName
	{
		get
		{
			return("ReadingTypes");
		}
	}
	
	 public Int32 ReadingTypeKey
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
	
	public bool IsReadingTypeKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingTypeKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingTypeKey
	{
		get
		{
			return("ReadingTypeKey");
		}
	}
	
	 public string ReadingTypeDesc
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
	
	public bool IsReadingTypeDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetReadingTypeDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingTypeDesc
	{
		get
		{
			return("ReadingTypeDesc");
		}
	}
	
	 public bool ReadingTypeActiveFlag
	{
		get
		{
			return (bool)_c1DataRow[2];
		}
		set
		{
			_c1DataRow[2] = value;
		}
	}
	
	public bool IsReadingTypeActiveFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetReadingTypeActiveFlagNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameReadingTypeActiveFlag
	{
		get
		{
			return("ReadingTypeActiveFlag");
		}
	}
	
	 public Int32 ReadingClassKey
	{
		get
		{
			// ReadingClassKey sits at column 3 here but at column 0 in ReadingClassesRow. What the
			// two classes share is the FieldName string, not the index.
			return (Int32)_c1DataRow.GetFieldValueNotNull(3);
		}
		set
		{
			_c1DataRow.SetFieldValue(3, value);
		}
	}
	
	public bool IsReadingClassKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(3));
	}
	
	public void SetReadingClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameReadingClassKey
	{
		get
		{
			return("ReadingClassKey");
		}
	}
				
	public ReadingClassesRow GetReadingClassesRow()
	{
		ReadingClassesRow retValue;
		C1DataRow parentRow;
		// This is the relation that ReadingClassesRow.GetReadingTypesRows walks downward. A null
		// parent becomes a null return.
		parentRow = _c1DataRow.GetParentRow("ReadingClasses - ReadingTypes");
		if (parentRow == null)
		{
			retValue = null;
		}
		else
		{
			retValue = new ReadingClassesRow(parentRow);
		}
		return(retValue);
	}
	public ReadingTypeUOMRow[] GetReadingTypeUOMRows()
	{
		C1DataRow[] childRows;
		int childCount;
		ReadingTypeUOMRow[] retArray;
		int arrayCount;
		// Returns one wrapper per child row, in the order they are given; zero child rows produce
		// an empty array.
		childRows = _c1DataRow.GetChildRows("ReadingTypes - ReadingTypeUOM");
		childCount = childRows.Length;
		retArray = new ReadingTypeUOMRow[childCount];
		for (arrayCount=0;arrayCount < childCount;arrayCount++)
		{
			retArray[arrayCount] = new ReadingTypeUOMRow(childRows[arrayCount]);
		}
		return(retArray);
	}
	
	public static string RelationNameReadingTypes___ReadingTypeUOM
	{
		get
		{
			return("ReadingTypes - ReadingTypeUOM");
		}
	}
}

}
