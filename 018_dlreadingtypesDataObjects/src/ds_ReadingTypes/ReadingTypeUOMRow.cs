/*
 * Gives typed access to ReadingTypeUOM rows of ds_ReadingTypes: two Int32 keys, an active flag, a
 * metric UOM key, and four float reading bounds at columns 4 to 7. Each column has a
 * getter/setter, a null test, a null setter and a FieldName constant. GetReadingTypesRow climbs to
 * the parent reading type through the relation that ReadingTypesRow.GetReadingTypeUOMRows walks
 * downward.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingTypes {
using System;
using C1.Data;
 


public class ReadingTypeUOMRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadingTypeUOMRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadingTypeUOMRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_ReadingTypes", TableViewName))
		{
			return(new ReadingTypeUOMRow(c1DataRow));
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
			return("ReadingTypeUOM");
		}
	}
	
	 /// <summary>
	 /// Column 0 holds this row's own key. ReadingTypeKey at column 1 shares its name with the
	 /// column 0 key of ReadingTypesRow.
	 /// </summary>
	 public Int32 ReadingTypeUOMKey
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
	
	public bool IsReadingTypeUOMKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingTypeUOMKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingTypeUOMKey
	{
		get
		{
			return("ReadingTypeUOMKey");
		}
	}
	
	 public Int32 ReadingTypeKey
	{
		get
		{
			return (Int32)_c1DataRow.GetFieldValueNotNull(1);
		}
		set
		{
			_c1DataRow.SetFieldValue(1, value);
		}
	}
	
	public bool IsReadingTypeKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetReadingTypeKeyNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingTypeKey
	{
		get
		{
			return("ReadingTypeKey");
		}
	}
	
	 public bool ActiveFlag
	{
		get
		{
			// Uses the same indexer-and-unbox pattern as the flags in ReadingClassesRow, so the
			// cast succeeds only for a boxed bool.
			return (bool)_c1DataRow[2];
		}
		set
		{
			_c1DataRow[2] = value;
		}
	}
	
	public bool IsActiveFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetActiveFlagNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameActiveFlag
	{
		get
		{
			return("ActiveFlag");
		}
	}
	
	 public Int32 UOMMetricKey
	{
		get
		{
			return (Int32)_c1DataRow.GetFieldValueNotNull(3);
		}
		set
		{
			_c1DataRow.SetFieldValue(3, value);
		}
	}
	
	public bool IsUOMMetricKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(3));
	}
	
	public void SetUOMMetricKeyNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameUOMMetricKey
	{
		get
		{
			return("UOMMetricKey");
		}
	}
	
	 /// <summary>
	 /// The four float columns run max, upper limit, lower limit and min at positions 4 to 7. The
	 /// setters store whatever they are given: nothing here checks that, for example, 50 max ≥ 40
	 /// upper ≥ 10 lower ≥ 0 min.
	 /// </summary>
	 public float ReadingMaxValue
	{
		get
		{
			// Unboxing to float needs a boxed Single. A value stored in column 4 as double or
			// decimal throws InvalidCastException instead of being converted.
			return (float)_c1DataRow.GetFieldValueNotNull(4);
		}
		set
		{
			_c1DataRow.SetFieldValue(4, value);
		}
	}
	
	public bool IsReadingMaxValueNull()
	{
		return(_c1DataRow.IsFieldValueNull(4));
	}
	
	public void SetReadingMaxValueNull()
	{
		_c1DataRow.SetFieldValueNull(4);
	}
	
	public static string FieldNameReadingMaxValue
	{
		get
		{
			return("ReadingMaxValue");
		}
	}
	
	 public float ReadingUpperLimit
	{
		get
		{
			return (float)_c1DataRow.GetFieldValueNotNull(5);
		}
		set
		{
			_c1DataRow.SetFieldValue(5, value);
		}
	}
	
	public bool IsReadingUpperLimitNull()
	{
		return(_c1DataRow.IsFieldValueNull(5));
	}
	
	public void SetReadingUpperLimitNull()
	{
		_c1DataRow.SetFieldValueNull(5);
	}
	
	public static string FieldNameReadingUpperLimit
	{
		get
		{
			return("ReadingUpperLimit");
		}
	}
	
	 public float ReadingLowerLimit
	{
		get
		{
			return (float)_c1DataRow.GetFieldValueNotNull(6);
		}
		set
		{
			_c1DataRow.SetFieldValue(6, value);
		}
	}
	
	public bool IsReadingLowerLimitNull()
	{
		return(_c1DataRow.IsFieldValueNull(6));
	}
	
	public void SetReadingLowerLimitNull()
	{
		_c1DataRow.SetFieldValueNull(6);
	}
	
	public static string FieldNameReadingLowerLimit
	{
		get
		{
			return("ReadingLowerLimit");
		}
	}
	
	 public float ReadingMinValue
	{
		get
		{
			return (float)_c1DataRow.GetFieldValueNotNull(7);
		}
		set
		{
			_c1DataRow.SetFieldValue(7, value);
		}
	}
	
	public bool IsReadingMinValueNull()
	{
		return(_c1DataRow.IsFieldValueNull(7));
	}
	
	public void SetReadingMinValueNull()
	{
		_c1DataRow.SetFieldValueNull(7);
	}
	
	public static string FieldNameReadingMinValue
	{
		get
		{
			return("ReadingMinValue");
		}
	}
				
	public ReadingTypesRow GetReadingTypesRow()
	{
		ReadingTypesRow retValue;
		C1DataRow parentRow;
		// Uses the same relation literal as
		// ReadingTypesRow.RelationNameReadingTypes___ReadingTypeUOM. With no parent row, the
		// method returns null.
		parentRow = _c1DataRow.GetParentRow("ReadingTypes - ReadingTypeUOM");
		if (parentRow == null)
		{
			retValue = null;
		}
		else
		{
			retValue = new ReadingTypesRow(parentRow);
		}
		return(retValue);
	}
}

}
