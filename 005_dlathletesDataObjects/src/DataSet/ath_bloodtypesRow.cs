using System;
using C1.Data;


namespace dl_athletes.DataObjects.DataSet
{
  /// <summary>Wrapper for table or view ath_bloodtypes.</summary>
  public class ath_bloodtypesRow
  {
    /// <summary>
    /// Wrapped row of the ath_bloodtypes lookup list.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal and unchecked; Obj checks the rowset name "ath_bloodtypes" before wrapping.
    /// </summary>
    internal ath_bloodtypesRow(C1DataRow row) { _c1DataRow = row; }
    /// <summary>Returns null argument or arg with incompatible rowset type.</summary>
    public static ath_bloodtypesRow Obj(C1DataRow row) 
      { return (row == null || (!row.CheckFullRowsetName("DataSet", "ath_bloodtypes"))) ? null : new ath_bloodtypesRow(row); }

    /// <summary>Get underlying C1DataRow object.</summary>
    public C1DataRow Row { get { return _c1DataRow; } }
    /// <summary>Get view name (table is also a dataview, tableless view).</summary>
    public static string TableViewName { get { return "ath_bloodtypes"; } }
    
    
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public int BloodTypeKey { 
      // Fields are found by index, so BloodTypeKey must stay the first column.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsBloodTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    /// <summary>Set field's value to null.</summary>
    public void SetBloodTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameBloodTypeKey { get { return "BloodTypeKey"; } }
    /// <summary>Getter and setter.  Throws exception if set null.</summary>
    public string Blood_Type { 
      // The column name contains a space, "Blood Type", as FieldNameBlood_Type returns; the
      // property swaps the space for an underscore.
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>True if underlying field is null.</summary>
    public bool IsBlood_TypeNull() { return _c1DataRow.IsFieldValueNull(1); }
    /// <summary>Set field's value to null.</summary>
    public void SetBlood_TypeNull() { _c1DataRow.SetFieldValueNull(1); }
    /// <summary>Returns field's name (can be changed w/ attribute).</summary>
    public static string FieldNameBlood_Type { get { return "Blood Type"; } }
  }
}
//----  End of ath_bloodtypesRow.cs
