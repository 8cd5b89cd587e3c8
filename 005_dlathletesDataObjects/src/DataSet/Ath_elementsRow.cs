using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_elements.</summary>
  public class Ath_elementsRow
  {
    /// <summary>
    /// Wrapped row of the Ath_elements lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj checks the rowset name "Ath_elements", which differs in case
    /// from the other lists.
    /// </summary>
    internal Ath_elementsRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_elementsRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_elements"))) ? null : new Ath_elementsRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_elements"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int ElementKey { 
      // ElementKey at index 0 is the value that AthleteAllergies rows store in their ElementKey
      // column.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsElementKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetElementKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameElementKey { get { return "ElementKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string ElementDesc { 
      // A null description throws when read; call IsElementDescNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsElementDescNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetElementDescNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameElementDesc { get { return "ElementDesc"; } }
  }
}
//----  End of Ath_elementsRow.cs
