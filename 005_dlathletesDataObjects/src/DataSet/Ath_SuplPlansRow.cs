using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view Ath_SuplPlans.</summary>
  public class Ath_SuplPlansRow
  {
    /// <summary>
    /// Wrapped row of the Ath_SuplPlans lookup list; the class name keeps the table's short
    /// spelling.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj checks the rowset name "Ath_SuplPlans" before wrapping.
    /// </summary>
    internal Ath_SuplPlansRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static Ath_SuplPlansRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "Ath_SuplPlans"))) ? null : new Ath_SuplPlansRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "Ath_SuplPlans"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int SupplementPlanKey { 
      // SupplementPlanKey at index 0 is the value that AthleteSupplementPlans rows store.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSupplementPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetSupplementPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSupplementPlanKey { get { return "SupplementPlanKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string SupplementPlanName { 
      // A null plan name throws when read; call IsSupplementPlanNameNull first.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsSupplementPlanNameNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetSupplementPlanNameNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameSupplementPlanName { get { return "SupplementPlanName"; } }
  }
}
//----  End of Ath_SuplPlansRow.cs
