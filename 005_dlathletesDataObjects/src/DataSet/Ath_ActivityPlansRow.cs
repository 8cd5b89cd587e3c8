using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_ActivityPlans.</summary>
  public class Ath_ActivityPlansRow
  {
    /// <summary>
    /// Wrapped row of the Ath_ActivityPlans lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj returns null for a null row or one from another rowset.
    /// </summary>
    internal Ath_ActivityPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_ActivityPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_ActivityPlans"))) ? null : new Ath_ActivityPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_ActivityPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int ActivityPlanKey { 
      // ActivityPlanKey at index 0 is the value plan rows store in their own ActivityPlanKey
      // column.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameActivityPlanKey { get { return "ActivityPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string ActivityPlanTitle { 
      // The title is read by index 1; a null title throws, so check IsActivityPlanTitleNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsActivityPlanTitleNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetActivityPlanTitleNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameActivityPlanTitle { get { return "ActivityPlanTitle"; } }
  }
}
//----  End of Ath_ActivityPlansRow.cs
