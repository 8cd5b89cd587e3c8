using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_Recipe rowset.
///</summary>
public class MealEvent_RecipeRow {
C1DataRow _c1DataRow;

    internal MealEvent_RecipeRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_RecipeRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_RecipeRow Obj(C1DataRow row) {
        // Null for a null row or a row from another rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_Recipe")? null : new MealEvent_RecipeRow(row);
    }
    ///<summary>
    ///returns the C1DataRow column object.
    ///</summary>
    public C1DataRow Row {
        get {
            return _c1DataRow;
        }
    }
    ///<summary>
    ///the name of the dataset this typed row object represents.
    ///</summary>
    public static string TableName {
        get {
            return "MealEvent_Recipe";
        }
    }
    ///<summary>
    ///The value for the MealPlanRecipeKey field
    ///</summary>
    public int MealPlanRecipeKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealPlanRecipeKey is null. 
    ///</summary>
    public bool IsMealPlanRecipeKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets MealPlanRecipeKey to null. 
    ///</summary>
    public void SetMealPlanRecipeKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
    }
    ///<summary>
    ///accesses the MealPlanRecipeKey field meta information. 
    ///</summary>
    public static string FieldNameMealPlanRecipeKey {
        get {
            return "MealPlanRecipeKey";
        }
    }
    ///<summary>
    ///The value for the MealEventTimingKey field
    ///</summary>
    public int MealEventTimingKey {
        get {
            // MealEventTimingKey is the link used by GetMealEventTimingRow's relation.
            return (int)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealEventTimingKey is null. 
    ///</summary>
    public bool IsMealEventTimingKeyNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets MealEventTimingKey to null. 
    ///</summary>
    public void SetMealEventTimingKeyNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the MealEventTimingKey field meta information. 
    ///</summary>
    public static string FieldNameMealEventTimingKey {
        get {
            return "MealEventTimingKey";
        }
    }
    ///<summary>
    ///The value for the Food_Item_Name field
    ///</summary>
    public string Food_Item_Name {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(2);
        }
        set {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
    ///<summary>
    ///indicates whether or not Food_Item_Name is null. 
    ///</summary>
    public bool IsFood_Item_NameNull() {
        return _c1DataRow.IsFieldValueNull(2);
    }
    ///<summary>
    ///sets Food_Item_Name to null. 
    ///</summary>
    public void SetFood_Item_NameNull() {
        _c1DataRow.SetFieldValueNull(2);
    }
    ///<summary>
    ///accesses the Food_Item_Name field meta information. 
    ///</summary>
    public static string FieldNameFood_Item_Name {
        get {
            // The column name contains spaces, unlike the property name, so use this value for
            // name lookups.
            return "Food Item Name";
        }
    }
    ///<summary>
    ///The value for the PortionWeight field
    ///</summary>
    public double PortionWeight {
        get {
            // The stored value must be a double for the unboxing cast to succeed.
            return (double)_c1DataRow.GetFieldValueNotNull(3);
        }
        set {
            _c1DataRow.SetFieldValue(3, value);
        }
    }
    ///<summary>
    ///indicates whether or not PortionWeight is null. 
    ///</summary>
    public bool IsPortionWeightNull() {
        return _c1DataRow.IsFieldValueNull(3);
    }
    ///<summary>
    ///sets PortionWeight to null. 
    ///</summary>
    public void SetPortionWeightNull() {
        _c1DataRow.SetFieldValueNull(3);
    }
    ///<summary>
    ///accesses the PortionWeight field meta information. 
    ///</summary>
    public static string FieldNamePortionWeight {
        get {
            return "PortionWeight";
        }
    }
    
  /// <summary>
  /// Looks up the parent timing row through a named relation whose string must match the schema.
  /// </summary>
  public MealEventTimingRow GetMealEventTimingRow() {
      var __item = _c1DataRow.GetParentRow("MealEventTiming - MealEvent_Recipe");
      // No parent yields null, not an exception.
      return __item == null ? null : new MealEventTimingRow(__item);
  }

}
}
