/*
 * Gives typed access to a row of the ReadPlan_ReadingTypeUOM rowset, whose eight columns hold a
 * plan key, a reading-type-UOM key, a UOM class key and several description strings. Each column
 * has a getter/setter pair that addresses it by fixed position, an Is...Null/Set...Null pair for
 * its null state, and a static FieldName string. Obj checks a raw row before wrapping it, and
 * GetReadingPlansRow moves up to the owning ReadingPlans row.
 */
namespace dl_readingtypes.DataObjects {
using System;
using C1.Data;
 


public class ReadPlan_ReadingTypeUOMRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadPlan_ReadingTypeUOMRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	/// <summary>
	/// Returns null both for a null argument and for a row that fails the rowset name check. A
	/// caller cannot tell these two cases apart from the result.
	/// </summary>
	public static ReadPlan_ReadingTypeUOMRow Obj(C1DataRow c1DataRow) 
	{
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", TableName))
		{
			return(new ReadPlan_ReadingTypeUOMRow(c1DataRow));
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
			return("ReadPlan_ReadingTypeUOM");
		}
	}
	
	 public Int32 ReadingPlanKey
	{
		get
		{
			// The accessors address columns 0 to 7 in declaration order. They never use the
			// FieldName strings, which matter only to callers that look columns up by name.
			return (Int32)_c1DataRow.GetFieldValueNotNull(0);
		}
		set
		{
			_c1DataRow.SetFieldValue(0, value);
		}
	}
	
	/// <summary>
	/// Tests the same column 0 that ReadingPlanKey casts, so a caller can check for null before the
	/// Int32 cast is attempted.
	/// </summary>
	public bool IsReadingPlanKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingPlanKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingPlanKey
	{
		get
		{
			return("ReadingPlanKey");
		}
	}
	
	 public Int32 ReadingTypeUOMKey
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
	
	public bool IsReadingTypeUOMKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetReadingTypeUOMKeyNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingTypeUOMKey
	{
		get
		{
			return("ReadingTypeUOMKey");
		}
	}
	
	 public Int32 UOMClassKey
	{
		get
		{
			return (Int32)_c1DataRow.GetFieldValueNotNull(2);
		}
		set
		{
			_c1DataRow.SetFieldValue(2, value);
		}
	}
	
	public bool IsUOMClassKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetUOMClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameUOMClassKey
	{
		get
		{
			return("UOMClassKey");
		}
	}
	
	 public string ReadingTypeDesc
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
	
	public bool IsReadingTypeDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(3));
	}
	
	public void SetReadingTypeDescNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameReadingTypeDesc
	{
		get
		{
			return("ReadingTypeDesc");
		}
	}
	
	 public string UOMDesc
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(4);
		}
		set
		{
			_c1DataRow.SetFieldValue(4, value);
		}
	}
	
	public bool IsUOMDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(4));
	}
	
	public void SetUOMDescNull()
	{
		_c1DataRow.SetFieldValueNull(4);
	}
	
	public static string FieldNameUOMDesc
	{
		get
		{
			return("UOMDesc");
		}
	}
	
	 public string UOMClassDesc
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(5);
		}
		set
		{
			_c1DataRow.SetFieldValue(5, value);
		}
	}
	
	public bool IsUOMClassDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(5));
	}
	
	public void SetUOMClassDescNull()
	{
		_c1DataRow.SetFieldValueNull(5);
	}
	
	public static string FieldNameUOMClassDesc
	{
		get
		{
			return("UOMClassDesc");
		}
	}
	
	 public string ReadingClassDesc
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(6);
		}
		set
		{
			_c1DataRow.SetFieldValue(6, value);
		}
	}
	
	public bool IsReadingClassDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(6));
	}
	
	public void SetReadingClassDescNull()
	{
		_c1DataRow.SetFieldValueNull(6);
	}
	
	public static string FieldNameReadingClassDesc
	{
		get
		{
			return("ReadingClassDesc");
		}
	}
	
	 public string Reading_Type_UOM
	{
		get
		{
			return (string)_c1DataRow.GetFieldValueNotNull(7);
		}
		set
		{
			_c1DataRow.SetFieldValue(7, value);
		}
	}
	
	public bool IsReading_Type_UOMNull()
	{
		return(_c1DataRow.IsFieldValueNull(7));
	}
	
	public void SetReading_Type_UOMNull()
	{
		_c1DataRow.SetFieldValueNull(7);
	}
	
	public static string FieldNameReading_Type_UOM
	{
		get
		{
			// This field name contains spaces and differs from the property name Reading_Type_UOM,
			// unlike every other field name in the class. Code that builds column names from
			// property names would not find this column.
			return("Reading Type UOM");
		}
	}
				
	public ReadingPlansRow GetReadingPlansRow()
	{
		ReadingPlansRow retValue;
		C1DataRow parentRow;
		// The parent is found by this literal relation name. When there is no related row, the
		// method returns null instead of a wrapper around nothing.
		parentRow = _c1DataRow.GetParentRow("ReadingPlans - ReadPlan_ReadingTypeUOM");
		if (parentRow == null)
		{
			retValue = null;
		}
		else
		{
			retValue = new ReadingPlansRow(parentRow);
		}
		return(retValue);
	}
}

}
