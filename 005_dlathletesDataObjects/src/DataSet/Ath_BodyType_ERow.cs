using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_BodyType_E.</summary>
  public class Ath_BodyType_ERow
  {
    /// <summary>
    /// Wrapped row of the Ath_BodyType_E lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj checks the rowset name "Ath_BodyType_E" before wrapping.
    /// </summary>
    internal Ath_BodyType_ERow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_BodyType_ERow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_BodyType_E"))) ? null : new Ath_BodyType_ERow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_BodyType_E"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int BodyTypeKey { 
      // BodyTypeKey is read by index 0; the view must keep that column first.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsBodyTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetBodyTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameBodyTypeKey { get { return "BodyTypeKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string BodyTypeDesc { 
      // A null description throws when read; call IsBodyTypeDescNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsBodyTypeDescNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetBodyTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameBodyTypeDesc { get { return "BodyTypeDesc"; } }
  }
}
//----  End of Ath_BodyType_ERow.cs
