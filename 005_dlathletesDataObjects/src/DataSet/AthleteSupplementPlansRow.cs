using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteSupplementPlans.</summary>
  public class AthleteSupplementPlansRow
  {
    /// <summary>
    /// Each accessor below acts on this one row; the wrapper holds no values of its own.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Any row is accepted here; Obj checks that it belongs to AthleteSupplementPlans.
    /// </summary>
    internal AthleteSupplementPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteSupplementPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteSupplementPlans"))) ? null : new AthleteSupplementPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteSupplementPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteSupplementPlanKey { 
      // Fields are found by index, so index 0 must stay the plan key column in the view.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteSupplementPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteSupplementPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteSupplementPlanKey { get { return "AthleteSupplementPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // AthleteKey at index 1 is the child end of "Athletes - AthleteSupplementPlans".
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
    public int SupplementPlanKey { 
      // SupplementPlanKey matches the key of Ath_SuplPlans rows; no check here that the plan
      // exists.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSupplementPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetSupplementPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSupplementPlanKey { get { return "SupplementPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public bool ActiveFlag { 
      // The bool cast throws on a null or non-boolean value; check IsActiveFlagNull first.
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
      // Reading a null Notes throws instead of returning null; clear it with SetNotesNull, not by
      // assigning null.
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
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteSupplementPlans"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteSupplementPlansRow.cs
