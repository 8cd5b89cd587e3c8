/*
 * Gives typed access to one row of the Ingredients rowset in ds_nutrients by wrapping a C1DataRow.
 * Eight columns at ordinals 0 to 7 each get a getter, a setter, a null test and a null setter. The
 * row is the hub of the navigation: it reaches its Nutrients parent through "Nutrients -
 * Ingredients" and lists five kinds of child row. Among those children, FoodImagesRow and
 * IngredientCookMethodsRow point back to it through the same relation names. Each child list is a
 * new array of new wrappers over the child rows.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class IngredientsRow {
   
    /// <summary>
    /// Backing row for all properties. Row exposes it unchanged, so wrappers and direct C1DataRow
    /// access operate on the same record.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;
    
    internal IngredientsRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Returns null when the row is null or CheckFullRowsetName rejects ds_nutrients / Ingredients;
    /// otherwise it wraps without copying any values.
    /// </summary>
    public static IngredientsRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "Ingredients") == false)
              ? null
              : new IngredientsRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "Ingredients";}
    }
    
    public int IngredientKey {
      // Ordinal 0; every ordinal in this class must agree with the rowset's column order. The
      // (int) cast requires a boxed int.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsIngredientKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetIngredientKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameIngredientKey {
      get {return "IngredientKey";}
    }
    
    public bool ActiveFlag {
      // A null column cannot be unboxed to bool, and this getter does no check of its own, so test
      // IsActiveFlagNull when the value may be unset.
      get {return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsActiveFlagNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetActiveFlagNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameActiveFlag {
      get {return "ActiveFlag";}
    }
    
    public int NutrientKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));}
      set {this._c1DataRow.SetFieldValue(2, value);}
    }
    
    public bool IsNutrientKeyNull() {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetNutrientKeyNull() {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameNutrientKey {
      get {return "NutrientKey";}
    }
    
    public int ConserveMethodKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));}
      set {this._c1DataRow.SetFieldValue(3, value);}
    }
    
    public bool IsConserveMethodKeyNull() {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetConserveMethodKeyNull() {
      this._c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameConserveMethodKey {
      get {return "ConserveMethodKey";}
    }

    public string Notes {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));}
      set {this._c1DataRow.SetFieldValue(4, value);}
    }
    
    public bool IsNotesNull() {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetNotesNull() {
      this._c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameNotes {
      get {return "Notes";}
    }

    public int ManufacturerKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));}
      set {this._c1DataRow.SetFieldValue(5, value);}
    }
    
    public bool IsManufacturerKeyNull() {
      return this._c1DataRow.IsFieldValueNull(5);
    }
    
    public void SetManufacturerKeyNull() {
      this._c1DataRow.SetFieldValueNull(5);
    }
    
    public static string FieldNameManufacturerKey {
      get {return "ManufacturerKey";}
    }
    
    public int FoodItemTypeKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));}
      set {this._c1DataRow.SetFieldValue(6, value);}
    }
    
    public bool IsFoodItemTypeKeyNull() {
      return this._c1DataRow.IsFieldValueNull(6);
    }
    
    public void SetFoodItemTypeKeyNull() {
      this._c1DataRow.SetFieldValueNull(6);
    }
    
    public static string FieldNameFoodItemTypeKey {
      get {return "FoodItemTypeKey";}
    }
    
    public string IngredientName {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));}
      set {this._c1DataRow.SetFieldValue(7, value);}
    }
    
    public bool IsIngredientNameNull() {
      return this._c1DataRow.IsFieldValueNull(7);
    }
    
    public void SetIngredientNameNull() {
      this._c1DataRow.SetFieldValueNull(7);
    }
    
    public static string FieldNameIngredientName {
      get {return "IngredientName";}
    }
    
    public Nutr_Ingredient_infoRow[] GetNutr_Ingredient_infoRows() {
      // Each child is wrapped with the internal constructor, skipping the rowset check Obj
      // performs. The resulting wrappers share the child rows.
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Ingredients - Nutr_Ingredient_info");
      int num = childRows.Length;
      // num-1 + 1 equals num, so the array length is the child count: 2 children give indices 0
      // and 1, and 0 children give an empty array.
      Nutr_Ingredient_infoRow[] rowArray = new Nutr_Ingredient_infoRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new Nutr_Ingredient_infoRow(childRows[index]);
      }
      return rowArray;
    }
    
    /// <summary>
    /// These RelationName properties return the same literals the child getters pass to
    /// GetChildRows; a rename must update both.
    /// </summary>
    public static string RelationNameIngredients___Nutr_Ingredient_info {
      get {return "Ingredients - Nutr_Ingredient_info";}
    }
    
    public FoodElementsRow[] GetFoodElementsRows() {
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Ingredients - FoodElements");
      int num = childRows.Length;
      FoodElementsRow[] rowArray = new FoodElementsRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new FoodElementsRow(childRows[index]);
      }
      return rowArray;
    }
    
    public static string RelationNameIngredients___FoodElements {
      get {return "Ingredients - FoodElements";}
    }
    
    public FoodImagesRow[] GetFoodImagesRows() {
      // The same relation name is used by FoodImagesRow.GetIngredientsRow to navigate back to this
      // row.
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Ingredients - FoodImages");
      int num = childRows.Length;
      FoodImagesRow[] rowArray = new FoodImagesRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new FoodImagesRow(childRows[index]);
      }
      return rowArray;
    }
    
    public static string RelationNameIngredients___FoodImages {
      get {return "Ingredients - FoodImages";}
    }
    
    public Nutr_FoodItemInfoRow[] GetNutr_FoodItemInfoRows() {
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Ingredients - Nutr_FoodItemInfo");
      int num = childRows.Length;
      Nutr_FoodItemInfoRow[] rowArray = new Nutr_FoodItemInfoRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new Nutr_FoodItemInfoRow(childRows[index]);
      }
      return rowArray;
    }
    
    public static string RelationNameIngredients___Nutr_FoodItemInfo {
      get {return "Ingredients - Nutr_FoodItemInfo";}
    }

    public IngredientCookMethodsRow[] GetIngredientCookMethodsRows() {
      // Matches the relation in IngredientCookMethodsRow.GetIngredientsRow, so navigating down and
      // then up returns a wrapper over this same row.
      C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Ingredients - IngredientCookMethods");
      int num = childRows.Length;
      IngredientCookMethodsRow[] rowArray = new IngredientCookMethodsRow[num-1 + 1];
      for (int index = 0; index <= num-1; index++) {
        rowArray[index] = new IngredientCookMethodsRow(childRows[index]);
      }
      return rowArray;
    }
    
    public static string RelationNameIngredients___IngredientCookMethods {
      get {return "Ingredients - IngredientCookMethods";}
    }
    
    public NutrientsRow GetNutrientsRow() {
      // Gives null when no parent exists under "Nutrients - Ingredients".
      C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Nutrients - Ingredients");
      return (parentRow == null) ? null : new NutrientsRow(parentRow);
    }
    
  
}
}
