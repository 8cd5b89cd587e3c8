using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteAllergies.</summary>
  public class AthleteAllergiesRow
  {
    /// <summary>
    /// The one row this wrapper reads and writes; a wrapper made over null fails on first field
    /// access, not here.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal so outside callers get a checked wrapper from Obj; GetAthletesRow style callers
    /// inside the assembly use this one directly.
    /// </summary>
    internal AthleteAllergiesRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteAllergiesRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteAllergies"))) ? null : new AthleteAllergiesRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteAllergies"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteAllergyKey { 
      // Column positions are fixed by index; reordering columns in the AthleteAllergies view would
      // silently shift every property.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteAllergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteAllergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteAllergyKey { get { return "AthleteAllergyKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // AthleteKey at index 1 is the child side of the relation that GetAthletesRow follows to
      // Athletes.
      get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int ElementKey { 
      // ElementKey and SeverityKey hold keys matching Ath_elements and Ath_Severity; the code does
      // not check that the keys exist.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsElementKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetElementKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameElementKey { get { return "ElementKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int SeverityKey { 
      get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSeverityKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
    /// <summary>Set field's value to null.</summary>
    public void SetSeverityKeyNull() { _c1DataRow.SetFieldValueNull(3); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSeverityKey { get { return "SeverityKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string Notes { 
      // A null Notes throws on read instead of returning null; test IsNotesNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
      // Assigning null through this setter is the case the summary warns throws; use SetNotesNull
      // to clear the field.
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
    /// <summary>Set field's value to null.</summary>
    public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameNotes { get { return "Notes"; } }
    
    /// <summary>Get linked row on other side of named relation.</summary>
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteAllergies"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteAllergiesRow.cs
