/*
 * Gives typed access to one row of the Nutr_bloodtypes rowset in ds_nutrients. It wraps a
 * C1DataRow and exposes a key at ordinal 0 and a description at ordinal 1, each with null test and
 * null setter.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class Nutr_bloodtypesRow {
   
    private C1.Data.C1DataRow _c1DataRow;
    
    internal Nutr_bloodtypesRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Returns null for a null row, or when CheckFullRowsetName refuses ds_nutrients /
    /// Nutr_bloodtypes.
    /// </summary>
    public static Nutr_bloodtypesRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Nutr_bloodtypes") == false)
              ? null
              : new Nutr_bloodtypesRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Nutr_bloodtypes";}
    }
    
    public int BloodTypeKey {
      // Unboxes column 0 as int, so the stored value must be a boxed int; the ordinal must match
      // the rowset's column order.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsBloodTypeKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetBloodTypeKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameBloodTypeKey {
      get {return "BloodTypeKey";}
    }
    
    public string BloodTypeDesc {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsBloodTypeDescNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetBloodTypeDescNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameBloodTypeDesc {
      get {return "BloodTypeDesc";}
    }
    
  
}
}
