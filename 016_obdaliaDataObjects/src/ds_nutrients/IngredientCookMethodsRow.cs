/*
 * Gives typed access to one row of the IngredientCookMethods rowset in ds_nutrients by wrapping a
 * C1DataRow. Eleven columns are reached by fixed ordinals 0 to 10, each with a getter, a setter, a
 * null test and a null setter. The row sits between two levels of the data: it reads its parent
 * through "Ingredients - IngredientCookMethods", and it lists its IngredientFacts and
 * Nutr_DailyValue children through relations whose names are also exposed as static strings.
 * Wrappers are built either by Obj, with a rowset check, or by
 * IngredientsRow.GetIngredientCookMethodsRows, without one.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class IngredientCookMethodsRow {
   
    /// <summary>
    /// Shared with anyone holding Row, so changes made through either path land in the same record.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;
    
    internal IngredientCookMethodsRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Yields null for a null row, or when CheckFullRowsetName rejects ds_nutrients /
    /// IngredientCookMethods; any other row gets a new wrapper around the same C1DataRow.
    /// </summary>
    public static IngredientCookMethodsRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "IngredientCookMethods") == false)
              ? null
              : new IngredientCookMethodsRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "IngredientCookMethods";}
    }
    
    public int IngredientCookMethodKey {
      // Column 0. If the rowset's columns are reordered, every ordinal in this class must move
      // with them, or properties will read the wrong fields.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsIngredientCookMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetIngredientCookMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameIngredientCookMethodKey {
      get {return "IngredientCookMethodKey";}
    }
    
    public int IngredientKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsIngredientKeyNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetIngredientKeyNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameIngredientKey {
      get {return "IngredientKey";}
    }
    
    public int CookMethodKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));}
      set {this._c1DataRow.SetFieldValue(2, value);}
    }
    
    public bool IsCookMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetCookMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameCookMethodKey {
      get {return "CookMethodKey";}
    }
    
    public string Notes {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));}
      set {this._c1DataRow.SetFieldValue(3, value);}
    }
    
    public bool IsNotesNull() {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetNotesNull() {
      this._c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameNotes {
      get {return "Notes";}
    }
    
    public float SizeGrams {
      // The (float) cast unboxes, so column 4 must hold a boxed float; a boxed double would throw
      // InvalidCastException. The same applies to Size at ordinal 8.
      get {return ((float)(this._c1DataRow.GetFieldValueNotNull(4)));}
      set {this._c1DataRow.SetFieldValue(4, value);}
    }
    
    public bool IsSizeGramsNull() {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetSizeGramsNull() {
      this._c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameSizeGrams {
      get {return "SizeGrams";}
    }
    
    public int TempID {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));}
      set {this._c1DataRow.SetFieldValue(5, value);}
    }
    
    public bool IsTempIDNull() {
      return this._c1DataRow.IsFieldValueNull(5);
    }
    
    public void SetTempIDNull() {
      this._c1DataRow.SetFieldValueNull(5);
    }
    
    public static string FieldNameTempID {
      get {return "TempID";}
    }
    
    public int SizeUOMKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));}
      set {this._c1DataRow.SetFieldValue(6, value);}
    }
    
    public bool IsSizeUOMKeyNull() {
      return this._c1DataRow.IsFieldValueNull(6);
    }
    
    public void SetSizeUOMKeyNull() {
      this._c1DataRow.SetFieldValueNull(6);
    }
    
    public static string FieldNameSizeUOMKey {
      get {return "SizeUOMKey";}
    }
    
    public int FoodProcessingKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));}
      set {this._c1DataRow.SetFieldValue(7, value);}
    }
    
    public bool IsFoodProcessingKeyNull() {
      return this._c1DataRow.IsFieldValueNull(7);
    }
    
    public void SetFoodProcessingKeyNull() {
      this._c1DataRow.SetFieldValueNull(7);
    }
    
    public static string FieldNameFoodProcessingKey {
      get {return "FoodProcessingKey";}
    }
    
    public float Size {
      get {return ((float)(this._c1DataRow.GetFieldValueNotNull(8)));}
      set {this._c1DataRow.SetFieldValue(8, value);}
    }
    
    public bool IsSizeNull() {
      return this._c1DataRow.IsFieldValueNull(8);
    }
    
    public void SetSizeNull() {
      this._c1DataRow.SetFieldValueNull(8);
    }
    
    public static string FieldNameSize {
      get {return "Size";}
    }
    
    public bool PackageUOMFlag {
      // The getter has no null branch of its own; call IsPackageUOMFlagNull first when the column
      // may be unset, because a null cannot be unboxed to bool.
      get {return ((bool)(this._c1DataRow.GetFieldValueNotNull(9)));}
      set {this._c1DataRow.SetFieldValue(9, value);}
    }
    
    public bool IsPackageUOMFlagNull() {
      return this._c1DataRow.IsFieldValueNull(9);
    }
    
    public void SetPackageUOMFlagNull() {
      this._c1DataRow.SetFieldValueNull(9);
    }
    
    public static string FieldNamePackageUOMFlag {
      get {return "PackageUOMFlag";}
    }
    
    public bool ActiveFlag {
      get {return ((bool)(this._c1DataRow.GetFieldValueNotNull(10)));}
      set {this._c1DataRow.SetFieldValue(10, value);}
    }
    
    public bool IsActiveFlagNull() {
      return this._c1DataRow.IsFieldValueNull(10);
    }
    
    public void SetActiveFlagNull() {
      this._c1DataRow.SetFieldValueNull(10);
    }
    
    public static string FieldNameActiveFlag {
      get {return "ActiveFlag";}
    }
    
    public IngredientFactsRow[] GetIngredientFactsRows() {
      // Wraps each child row through the internal constructor, so no rowset check is made here.
      // The relation string must match RelationNameIngredientCookMethods___IngredientFacts and the
      // parent lookup in IngredientFactsRow.
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("IngredientCookMethods - IngredientFacts");
      int num = childRows.Length;
      // num-1 + 1 is simply num. For 3 children the array has length 3, filled at indices 0 to 2;
      // with no children it has length 0 and the loop body never runs.
      IngredientFactsRow[] rowArray = new IngredientFactsRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new IngredientFactsRow(childRows[index]);
      }
      return rowArray;
    }
    
    /// <summary>
    /// Kept equal to the literal passed to GetChildRows above; change both together.
    /// </summary>
    public static string RelationNameIngredientCookMethods___IngredientFacts {
      get {return "IngredientCookMethods - IngredientFacts";}
    }

    public Nutr_DailyValueRow[] GetNutr_DailyValueRows() {
      // Built the same way as GetIngredientFactsRows. The results share the underlying child rows,
      // so edits through them change the data directly.
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("IngredientCookMethods - Nutr_DailyValue");
      int num = childRows.Length;
      Nutr_DailyValueRow[] rowArray = new Nutr_DailyValueRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new Nutr_DailyValueRow(childRows[index]);
      }
      return rowArray;
    }
    
    public static string RelationNameIngredientCookMethods___Nutr_DailyValue {
      get {return "IngredientCookMethods - Nutr_DailyValue";}
    }
    
    public IngredientsRow GetIngredientsRow() {
      // Must match the relation used by IngredientsRow.GetIngredientCookMethodsRows. Returns null
      // when the row has no parent under that relation.
      C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Ingredients - IngredientCookMethods");
      return (parentRow == null) ? null : new IngredientsRow(parentRow);
    }
    
  
}
}
