/*
 * Gives typed access to one row of the Nutr_Container rowset in ds_nutrients. It wraps a C1DataRow
 * and exposes a key at ordinal 0 and a description at ordinal 1, each with null test and null
 * setter.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class Nutr_ContainerRow {
   
    private C1.Data.C1DataRow _c1DataRow;
    
    internal Nutr_ContainerRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Gives null for a null row, or when CheckFullRowsetName rejects ds_nutrients /
    /// Nutr_Container.
    /// </summary>
    public static Nutr_ContainerRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Nutr_Container") == false)
              ? null
              : new Nutr_ContainerRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Nutr_Container";}
    }
    
    public int ContainerKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsContainerKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetContainerKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameContainerKey {
      get {return "ContainerKey";}
    }
    
    public string ContainerDesc {
      // Reads ordinal 1 as a string; check IsContainerDescNull first when the column may be empty.
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsContainerDescNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetContainerDescNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameContainerDesc {
      get {return "ContainerDesc";}
    }
    
  
}
}
