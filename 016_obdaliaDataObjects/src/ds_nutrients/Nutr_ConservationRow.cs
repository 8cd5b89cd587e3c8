/*
 * Gives typed access to one row of the Nutr_Conservation rowset in ds_nutrients. It wraps a
 * C1DataRow and exposes a key at ordinal 0 and a description at ordinal 1, each with null test and
 * null setter.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class Nutr_ConservationRow {
   
    private C1.Data.C1DataRow _c1DataRow;
    
    internal Nutr_ConservationRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Returns null for a null row, or for one that CheckFullRowsetName rejects as ds_nutrients /
    /// Nutr_Conservation.
    /// </summary>
    public static Nutr_ConservationRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Nutr_Conservation") == false)
              ? null
              : new Nutr_ConservationRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Nutr_Conservation";}
    }
    
    public int ConservationMethodKey {
      // The (int) cast unboxes, so column 0 must hold a boxed int. The ordinals must follow the
      // rowset's column order.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsConservationMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetConservationMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameConservationMethodKey {
      get {return "ConservationMethodKey";}
    }
    
    public string ConservationMethodDesc {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsConservationMethodDescNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetConservationMethodDescNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameConservationMethodDesc {
      get {return "ConservationMethodDesc";}
    }
    
  
}
}
