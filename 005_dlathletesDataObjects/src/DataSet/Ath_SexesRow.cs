using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_Sexes.</summary>
  public class Ath_SexesRow
  {
    /// <summary>
    /// Wrapped row of the Ath_Sexes lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj returns null for a null row or one from another rowset.
    /// </summary>
    internal Ath_SexesRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_SexesRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_Sexes"))) ? null : new Ath_SexesRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_Sexes"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int Sexkey { 
      // Sexkey keeps its lower-case k; FieldNameSexkey returns that exact spelling.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSexkeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetSexkeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSexkey { get { return "Sexkey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string SexDesc { 
      // A null description throws when read; call IsSexDescNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSexDescNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetSexDescNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSexDesc { get { return "SexDesc"; } }
  }
}
//----  End of Ath_SexesRow.cs
