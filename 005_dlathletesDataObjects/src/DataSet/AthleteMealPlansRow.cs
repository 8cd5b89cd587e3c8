using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view AthleteMealPlans.</summary>
  public class AthleteMealPlansRow
  {
    /// <summary>
    /// Wrapped row for AthleteMealPlans; all reads and writes go straight to it.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Does not check the row; Obj returns null for a null row or one from another rowset.
    /// </summary>
    internal AthleteMealPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static AthleteMealPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "AthleteMealPlans"))) ? null : new AthleteMealPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "AthleteMealPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteMealPlanKey { 
      // Index 0 fixes this key to the first column; the indexes must follow the view's column
      // order.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsAthleteMealPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetAthleteMealPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameAthleteMealPlanKey { get { return "AthleteMealPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int AthleteKey { 
      // AthleteKey at index 1 links the plan to its athlete; GetAthletesRow returns null when no
      // parent row is found.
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
    public int MealPlanKey { 
      // MealPlanKey sits at index 2 here; other plan tables keep their plan key at a different
      // index, so indexes cannot be copied between wrappers.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsMealPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    /// <summary>Set field's value to null.</summary>
    public void SetMealPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameMealPlanKey { get { return "MealPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public bool ActiveFlag { 
      // A null or non-boolean ActiveFlag throws when read; test IsActiveFlagNull when the column
      // may be empty.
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
      // Notes is read with a cast to string; a null in the column throws rather than returning
      // null.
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
    public AthletesRow GetAthletesRow() { C1DataRow r = _c1DataRow.GetParentRow("Athletes - AthleteMealPlans"); return (r == null) ? null : new AthletesRow(r); }
  }
}
//----  End of AthleteMealPlansRow.cs
