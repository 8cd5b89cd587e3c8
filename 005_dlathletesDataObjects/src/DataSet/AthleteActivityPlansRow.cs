using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteActivityPlans.</summary>
  public class AthleteActivityPlansRow
  {
    /// <summary>
    /// Holds the wrapped row; every accessor below reads and writes through it, so changes made
    /// here and through Row are the same changes.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal so outside code goes through Obj, which checks the rowset; this constructor takes
    /// any row, including null, without checking.
    /// </summary>
    internal AthleteActivityPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteActivityPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteActivityPlans"))) ? null : new AthleteActivityPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteActivityPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteActivityPlanKey { 
      // Index 0 must match the column order of AthleteActivityPlans; the cast to int throws if the
      // stored value is of another type.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteActivityPlanKey { get { return "AthleteActivityPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // Column 1 is the athlete link; it is what GetAthletesRow follows through the relation to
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
    public int ActivityPlanKey { 
      // Reading a null column throws here, so call IsActivityPlanKeyNull first when the value may
      // be missing.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameActivityPlanKey { get { return "ActivityPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public bool ActiveFlag { 
      // The unboxing cast to bool needs the stored value to be a boolean; a numeric flag column
      // would throw here.
      get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
    /// <summary>Set field's value to null.</summary>
    public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
    
    /// <summary>Get linked row on other side of named relation.</summary>
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteActivityPlans"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteActivityPlansRow.cs
