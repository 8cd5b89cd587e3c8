/*
 * Wraps rows of the ReadingClasses view in the ds_ReadingTypes rowset: an Int32 key, a description
 * and five bool flags, plus navigation down to ReadingTypes children. Obj checks the row against
 * the ds_ReadingTypes name and TableViewName. The rest of the class reads and writes the wrapped
 * row by column position.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingTypes {
using System;
using C1.Data;
 


public class ReadingClassesRow
{
	private C1DataRow _c1DataRow;
	
	internal ReadingClassesRow(C1DataRow c1DataRow)
	{
		_c1DataRow = c1DataRow;
	}
	
	public static ReadingClassesRow Obj(C1DataRow c1DataRow) 
	{
		// The check passes both the ds_ReadingTypes name and TableViewName, while the ReadPlan_*
		// wrappers pass a TableName instead.
		if (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_ReadingTypes", TableViewName))
		{
			return(new ReadingClassesRow(c1DataRow));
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
			return("ReadingClasses");
		}
	}
	
	 public Int32 ReadingClassKey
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
	
	public bool IsReadingClassKeyNull()
	{
		return(_c1DataRow.IsFieldValueNull(0));
	}
	
	public void SetReadingClassKeyNull()
	{
		_c1DataRow.SetFieldValueNull(0);
	}
	
	public static string FieldNameReadingClassKey
	{
		get
		{
			return("ReadingClassKey");
		}
	}
	
	 public string ReadingClassDesc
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
	
	public bool IsReadingClassDescNull()
	{
		return(_c1DataRow.IsFieldValueNull(1));
	}
	
	public void SetReadingClassDescNull()
	{
		_c1DataRow.SetFieldValueNull(1);
	}
	
	public static string FieldNameReadingClassDesc
	{
		get
		{
			return("ReadingClassDesc");
		}
	}
	
	 public bool ReadingClassActiveFlag
	{
		get
		{
			// The flag getters use the row indexer instead of GetFieldValueNotNull and unbox
			// straight to bool. They succeed only while the stored value is a boxed bool.
			// IsReadingClassActiveFlagNull checks the same column 2 without any cast.
			return (bool)_c1DataRow[2];
		}
		set
		{
			_c1DataRow[2] = value;
		}
	}
	
	public bool IsReadingClassActiveFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(2));
	}
	
	public void SetReadingClassActiveFlagNull()
	{
		_c1DataRow.SetFieldValueNull(2);
	}
	
	public static string FieldNameReadingClassActiveFlag
	{
		get
		{
			return("ReadingClassActiveFlag");
		}
	}
	
	 public bool MeasurementsFlag
	{
		get
		{
			return (bool)_c1DataRow[3];
		}
		set
		{
			_c1DataRow[3] = value;
		}
	}
	
	public bool IsMeasurementsFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(3));
	}
	
	public void SetMeasurementsFlagNull()
	{
		_c1DataRow.SetFieldValueNull(3);
	}
	
	public static string FieldNameMeasurementsFlag
	{
		get
		{
			return("MeasurementsFlag");
		}
	}
	
	 public bool VitalSignsFlag
	{
		get
		{
			return (bool)_c1DataRow[4];
		}
		set
		{
			_c1DataRow[4] = value;
		}
	}
	
	public bool IsVitalSignsFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(4));
	}
	
	public void SetVitalSignsFlagNull()
	{
		_c1DataRow.SetFieldValueNull(4);
	}
	
	public static string FieldNameVitalSignsFlag
	{
		get
		{
			return("VitalSignsFlag");
		}
	}
	
	 public bool BloodAnalysisFlag
	{
		get
		{
			return (bool)_c1DataRow[5];
		}
		set
		{
			_c1DataRow[5] = value;
		}
	}
	
	public bool IsBloodAnalysisFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(5));
	}
	
	public void SetBloodAnalysisFlagNull()
	{
		_c1DataRow.SetFieldValueNull(5);
	}
	
	public static string FieldNameBloodAnalysisFlag
	{
		get
		{
			return("BloodAnalysisFlag");
		}
	}
	
	 public bool SkinfoldFlag
	{
		get
		{
			return (bool)_c1DataRow[6];
		}
		set
		{
			_c1DataRow[6] = value;
		}
	}
	
	public bool IsSkinfoldFlagNull()
	{
		return(_c1DataRow.IsFieldValueNull(6));
	}
	
	public void SetSkinfoldFlagNull()
	{
		_c1DataRow.SetFieldValueNull(6);
	}
	
	public static string FieldNameSkinfoldFlag
	{
		get
		{
			return("SkinfoldFlag");
		}
	}
			
	/// <summary>
	/// Wraps each child row of the ReadingClasses - ReadingTypes relation in order; zero children
	/// give an empty array. ReadingTypesRow.GetReadingClassesRow walks the same relation in the
	/// other direction.
	/// </summary>
	public ReadingTypesRow[] GetReadingTypesRows()
	{
		C1DataRow[] childRows;
		int childCount;
		ReadingTypesRow[] retArray;
		int arrayCount;
		childRows = _c1DataRow.GetChildRows("ReadingClasses - ReadingTypes");
		childCount = childRows.Length;
		retArray = new ReadingTypesRow[childCount];
		for (arrayCount=0;arrayCount < childCount;arrayCount++)
		{
			retArray[arrayCount] = new ReadingTypesRow(childRows[arrayCount]);
		}
		return(retArray);
	}
	
	/// <summary>
	/// The same literal is hard-coded here, in GetReadingTypesRows and in
	/// ReadingTypesRow.GetReadingClassesRow. All three must stay identical for the navigation in
	/// both directions to agree.
	/// </summary>
	public static string RelationNameReadingClasses___ReadingTypes
	{
		get
		{
			return("ReadingClasses - ReadingTypes");
		}
	}
}

}
