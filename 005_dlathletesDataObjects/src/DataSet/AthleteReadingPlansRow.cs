using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteReadingPlans.</summary>
  public class AthleteReadingPlansRow
  {
    /// <summary>
    /// The row behind this wrapper; Row exposes the same object, so edits through either side are
    /// shared.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Unchecked constructor; outside callers use Obj to get null for a wrong or missing row.
    /// </summary>
    internal AthleteReadingPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteReadingPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteReadingPlans"))) ? null : new AthleteReadingPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteReadingPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteReadingPlanKey { 
      // Column indexes follow the AthleteReadingPlans order, which differs from the other plan
      // tables.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteReadingPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteReadingPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteReadingPlanKey { get { return "AthleteReadingPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int ReadingPlanKey { 
      // In this table ReadingPlanKey is at index 1, before AthleteKey, unlike the other plan
      // tables.
      get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsReadingPlanKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetReadingPlanKeyNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameReadingPlanKey { get { return "ReadingPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // AthleteKey is at index 2 here, not 1; GetAthletesRow finds the parent through the relation
      // name, not this index.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public bool ActiveFlag { 
      // Reading a null or non-boolean flag throws; call IsActiveFlagNull first when the flag may
      // be missing.
      get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
    /// <summary>Set field's value to null.</summary>
    public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string Notes { 
      // A null Notes throws on read; IsNotesNull tells whether the column is empty.
      get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
    /// <summary>Set field's value to null.</summary>
    public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameNotes { get { return "Notes"; } }
    
    /// <summary>Get linked row on other side of named relation.</summary>
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteReadingPlans"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteReadingPlansRow.cs
