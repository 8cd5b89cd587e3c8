using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_Severity.</summary>
  public class Ath_SeverityRow
  {
    /// <summary>
    /// Wrapped row of the Ath_Severity lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; outside callers use Obj, which returns null for a wrong rowset.
    /// </summary>
    internal Ath_SeverityRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_SeverityRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_Severity"))) ? null : new Ath_SeverityRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_Severity"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int SeverityKey { 
      // SeverityKey at index 0 is the value that AthleteAllergies rows store in their SeverityKey
      // column.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSeverityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetSeverityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSeverityKey { get { return "SeverityKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string SeverityDesc { 
      // A null description throws when read; call IsSeverityDescNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSeverityDescNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetSeverityDescNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSeverityDesc { get { return "SeverityDesc"; } }
  }
}
//----  End of Ath_SeverityRow.cs
