using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteConditionPlans.</summary>
  public class AthleteConditionPlansRow
  {
    /// <summary>
    /// Every field and the parent lookup work on this one row; the wrapper keeps no copy of values.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Takes the row as given; Obj is the path that checks the rowset name and returns null for a
    /// mismatch.
    /// </summary>
    internal AthleteConditionPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteConditionPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteConditionPlans"))) ? null : new AthleteConditionPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteConditionPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteConditionPlanKey { 
      // Field indexes 0 to 4 follow the AthleteConditionPlans column order; a different order
      // breaks every accessor here.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteConditionPlanKey { get { return "AthleteConditionPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // AthleteKey at index 1 is the link used by GetAthletesRow to reach the athlete through
      // "Athletes - AthleteConditionPlans".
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
    public int ConditionPlanKey { 
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameConditionPlanKey { get { return "ConditionPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public bool ActiveFlag { 
      // Casting to bool throws if the column holds anything but a boolean, and reading a null
      // throws as well.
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
      // Notes may be null in the data; reading it then throws, so check IsNotesNull before
      // reading.
      get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
      // To clear Notes call SetNotesNull; passing null here is the case the summary says throws.
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
    /// <summary>Set field's value to null.</summary>
    public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameNotes { get { return "Notes"; } }
    
    /// <summary>Get linked row on other side of named relation.</summary>
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteConditionPlans"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteConditionPlansRow.cs
