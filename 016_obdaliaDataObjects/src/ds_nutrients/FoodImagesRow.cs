/*
 * Gives typed access to one row of the FoodImages rowset in ds_nutrients. It wraps a C1DataRow and
 * maps each column, by ordinal position, to a property, a null test and a null setter. It also
 * follows the "Ingredients - FoodImages" relation up to the owning ingredient row. Instances come
 * from Obj, which checks the rowset, or from IngredientsRow, which uses the internal constructor
 * directly.
 */
namespace obdalia.DataObjects.ds_nutrients {
 
 
public class FoodImagesRow {
   
    /// <summary>
    /// The only state. Every read and write goes straight to this row, so two wrappers over the
    /// same row always see the same values.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;
    
    internal FoodImagesRow(C1.Data.C1DataRow c1DataRow) {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Returns null for a null row, or when CheckFullRowsetName rejects the pair ds_nutrients /
    /// FoodImages, so callers must test the result before use; the internal constructor skips this
    /// check.
    /// </summary>
    public static FoodImagesRow Obj(C1.Data.C1DataRow c1DataRow) {
      return ((c1DataRow == null) 
              || (c1DataRow.CheckFullRowsetName("ds_nutrients", "FoodImages") == false)
              ? null
              : new FoodImagesRow(c1DataRow));
    }
    
    public C1.Data.C1DataRow Row {
      get {return this._c1DataRow;}
    }
    
    public static string TableViewName {
      get {return "FoodImages";}
    }
    
    public int FoodImageKey {
      // Ordinal 0; the ordinals here must follow the rowset's column order. The (int) cast
      // unboxes, so the stored value must be a boxed int, not another numeric type.
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));}
      set {this._c1DataRow.SetFieldValue(0, value);}
    }
    
    public bool IsFoodImageKeyNull() {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetFoodImageKeyNull() {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameFoodImageKey {
      get {return "FoodImageKey";}
    }
    
    public byte[] FoodImage {
      // The array returned is whatever the row stores at column 1; test IsFoodImageNull first when
      // the column may be empty.
      get {return ((byte[])(this._c1DataRow.GetFieldValueNotNull(1)));}
      set {this._c1DataRow.SetFieldValue(1, value);}
    }
    
    public bool IsFoodImageNull() {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetFoodImageNull() {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameFoodImage {
      get {return "FoodImage";}
    }
    
    public string FoodImageName {
      get {return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));}
      set {this._c1DataRow.SetFieldValue(2, value);}
    }
    
    public bool IsFoodImageNameNull() {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetFoodImageNameNull() {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameFoodImageName {
      get {return "FoodImageName";}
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
    
    public int IngredientKey {
      get {return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));}
      set {this._c1DataRow.SetFieldValue(4, value);}
    }
    
    public bool IsIngredientKeyNull() {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetIngredientKeyNull() {
      this._c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameIngredientKey {
      get {return "IngredientKey";}
    }
    
    public IngredientsRow GetIngredientsRow() {
      // This relation name must match the one IngredientsRow uses in GetFoodImagesRows. A missing
      // parent yields null rather than a wrapper.
      C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("Ingredients - FoodImages");
      return (parentRow == null) ? null : new IngredientsRow(parentRow);
    }
    
  
}
}
