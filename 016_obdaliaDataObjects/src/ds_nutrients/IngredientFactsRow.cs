/*
 * Gives typed access to one row of the IngredientFacts rowset in ds_nutrients through a wrapped
 * C1DataRow. Five columns at ordinals 0 to 4 each get a getter, a setter, a null test and a null
 * setter. The row links up to its IngredientCookMethods parent through the relation that
 * IngredientCookMethodsRow uses to list these rows. Wrappers come from Obj, which checks the
 * rowset name, or directly from IngredientCookMethodsRow.GetIngredientFactsRows.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class IngredientFactsRow {
   
    /// <summary>
    /// All values live in this row; the wrapper caches nothing, so reads always reflect the current
    /// row contents.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;
    
    internal IngredientFactsRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Null for a null row, or for one that CheckFullRowsetName does not accept as ds_nutrients /
    /// IngredientFacts.
    /// </summary>
    public static IngredientFactsRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "IngredientFacts") == false)
              ? null
              : new IngredientFactsRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "IngredientFacts";}
    }
    
    public int IngredientFactKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsIngredientFactKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetIngredientFactKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameIngredientFactKey {
      get {return "IngredientFactKey";}
    }
    
    public float FactAmount {
      // The value is unboxed as float, so column 1 must store a float exactly. Check
      // IsFactAmountNull first when the value may be absent.
      get {return ((float)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsFactAmountNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetFactAmountNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameFactAmount {
      get {return "FactAmount";}
    }
    
    public int FactKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));}
      set {this._c1DataRow.SetFieldValue(2, value);}
    }
    
    public bool IsFactKeyNull() {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetFactKeyNull() {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameFactKey {
      get {return "FactKey";}
    }
    
    public string NutrientFactNotes {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));}
      set {this._c1DataRow.SetFieldValue(3, value);}
    }
    
    public bool IsNutrientFactNotesNull() {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetNutrientFactNotesNull() {
      this._c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameNutrientFactNotes {
      get {return "NutrientFactNotes";}
    }
    
    public int IngredientCookMethodKey {
      // Ordinal 4 holds the key, while the actual link to the parent is made by the relation name
      // in GetIngredientCookMethodsRow below.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));}
      set {this._c1DataRow.SetFieldValue(4, value);}
    }
    
    public bool IsIngredientCookMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetIngredientCookMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameIngredientCookMethodKey {
      get {return "IngredientCookMethodKey";}
    }
    
    public IngredientCookMethodsRow GetIngredientCookMethodsRow() {
      // This literal must equal the relation name IngredientCookMethodsRow passes to GetChildRows,
      // so that parent and child navigation stay symmetric. Null means no parent row was found.
      C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("IngredientCookMethods - IngredientFacts");
      return (parentRow == null) ? null : new IngredientCookMethodsRow(parentRow);
    }
    
  
}
}
