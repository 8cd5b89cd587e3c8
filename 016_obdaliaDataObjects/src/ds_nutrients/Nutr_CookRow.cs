/*
 * Gives typed access to one row of the Nutr_Cook rowset in ds_nutrients. It wraps a C1DataRow and
 * exposes a key at ordinal 0 and a description at ordinal 1, each with null test and null setter.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class Nutr_CookRow {
   
    private C1.Data.C1DataRow _c1DataRow;
    
    internal Nutr_CookRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Null for a null row, or when CheckFullRowsetName rejects ds_nutrients / Nutr_Cook.
    /// </summary>
    public static Nutr_CookRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Nutr_Cook") == false)
              ? null
              : new Nutr_CookRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Nutr_Cook";}
    }
    
    public int CookMethodKey {
      // Column 0 must hold a boxed int for the unboxing cast to succeed; reordering the rowset's
      // columns would break these ordinals.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsCookMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetCookMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameCookMethodKey {
      get {return "CookMethodKey";}
    }
    
    public string CookMethodDesc {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsCookMethodDescNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetCookMethodDescNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameCookMethodDesc {
      get {return "CookMethodDesc";}
    }
  }
}
