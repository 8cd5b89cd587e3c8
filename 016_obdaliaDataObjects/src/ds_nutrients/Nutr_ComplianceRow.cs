/*
 * Gives typed access to one row of the Nutr_Compliance rowset in ds_nutrients. It wraps a
 * C1DataRow and exposes three columns at ordinals 0 to 2, each with a getter, a setter, a null
 * test and a null setter. It has no relation navigation.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class Nutr_ComplianceRow {
   
    /// <summary>
    /// Every property reads and writes this row directly; nothing is cached.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;
    
    internal Nutr_ComplianceRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Null for a null row, or when CheckFullRowsetName refuses ds_nutrients / Nutr_Compliance.
    /// </summary>
    public static Nutr_ComplianceRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Nutr_Compliance") == false)
              ? null
              : new Nutr_ComplianceRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Nutr_Compliance";}
    }
    
    public int ComplianceKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsComplianceKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetComplianceKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameComplianceKey {
      get {return "ComplianceKey";}
    }
    
    public string ComplianceDesc {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsComplianceDescNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetComplianceDescNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameComplianceDesc {
      get {return "ComplianceDesc";}
    }
    
    public int ComplianceLevel {
      // Ordinal 2 unboxed as int; the stored value must be a boxed int, and a null should be
      // tested with IsComplianceLevelNull first.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));}
      set {this._c1DataRow.SetFieldValue(2, value);}
    }
    
    public bool IsComplianceLevelNull() {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetComplianceLevelNull() {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameComplianceLevel {
      get {return "ComplianceLevel";}
    }
    
  
}
}
