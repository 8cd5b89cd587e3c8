/*
 * Wraps a C1DataRow from the Read_UOM view of ds_ReadingTypes and exposes its four columns by
 * fixed ordinal as typed properties, each with a null test and a null setter. Static strings name
 * the view and its columns. Obj is the checked entry point, and the class has no relation methods.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingTypes
{
  /// <summary>
  /// Provides properties for accessing the data within the Read_UOM view row.
  /// </summary>
  public class Read_UOMRow
  {
    private C1.Data.C1DataRow _c1DataRow;

    internal Read_UOMRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Checks the dataset name "ds_ReadingTypes", not "ds_ReadingPlans", so the check matches only
    /// rows from the reading-types set. It returns null for a null row or a failed check.
    /// </summary>
    public static Read_UOMRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingTypes", "Read_UOM"))
        return null;
      return new Read_UOMRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // Read_UOM Data View Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "Read_UOM";
      }
    }

    //--------------------------------------

    public int UOMmetricKey
    {
      get
      {
        // Ordinal 0 is unboxed as int and throws InvalidCastException for a null or non-int value;
        // IsUOMmetricKeyNull tests first.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsUOMmetricKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetUOMmetricKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameUOMmetricKey
    {
      get
      {
        return "UOMmetricKey";
      }
    }

    //--------------------------------------

    public string UOMDesc
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsUOMDescNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetUOMDescNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameUOMDesc
    {
      get
      {
        return "UOMDesc";
      }
    }

    //--------------------------------------

    public string UOMClassDesc
    {
      get
      {
        // UOMClassDesc is at ordinal 2 here but at ordinal 1 in Read_UOMclassRow, so positions are
        // specific to each view.
        return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsUOMClassDescNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetUOMClassDescNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    //--------------------------------------

    public static string FieldNameUOMClassDesc
    {
      get
      {
        return "UOMClassDesc";
      }
    }

    //--------------------------------------

    public string Description
    {
      get
      {
        // Ordinal 3 is the last column. The string cast passes a null reference but throws for any
        // non-string object.
        return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsDescriptionNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetDescriptionNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    //--------------------------------------

    public static string FieldNameDescription
    {
      get
      {
        return "Description";
      }
    }

    //--------------------------------------
  }
}
